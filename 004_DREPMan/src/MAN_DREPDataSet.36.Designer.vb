Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_tblDataDatesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HelpMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_tblDataDates.HelpMsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HelpMsg' in table 'dbo_tblDataDates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.HelpMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlagDefinition() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_tblDataDates.FlagDefinitionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlagDefinition' in table 'dbo_tblDataDates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.FlagDefinitionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NewGetOff() As Boolean
            Get
                Return CType(Me(Me.tabledbo_tblDataDates.NewGetOffColumn),Boolean)
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.NewGetOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property msgFlag() As Boolean
            Get
                Return CType(Me(Me.tabledbo_tblDataDates.msgFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.msgFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlagMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_tblDataDates.FlagMsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlagMsg' in table 'dbo_tblDataDates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.FlagMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledbo_tblDataDates.PasswordColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'dbo_tblDataDates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WWW() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_tblDataDates.WWWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WWW' in table 'dbo_tblDataDates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.WWWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSMA_TimeStamp() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledbo_tblDataDates.SSMA_TimeStampColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSMA_TimeStamp' in table 'dbo_tblDataDates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.SSMA_TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOC_DateNull() As Boolean
            Return Me.IsNull(Me.tabledbo_tblDataDates.OC_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOC_DateNull()
            Me(Me.tabledbo_tblDataDates.OC_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOO_DateNull() As Boolean
            Return Me.IsNull(Me.tabledbo_tblDataDates.OO_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOO_DateNull()
            Me(Me.tabledbo_tblDataDates.OO_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_DateNull() As Boolean
            Return Me.IsNull(Me.tabledbo_tblDataDates.SA_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_DateNull()
            Me(Me.tabledbo_tblDataDates.SA_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWR_DateNull() As Boolean
            Return Me.IsNull(Me.tabledbo_tblDataDates.WR_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWR_DateNull()
            Me(Me.tabledbo_tblDataDates.WR_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxMICAPDateNull() As Boolean
            Return Me.IsNull(Me.tabledbo_tblDataDates.MaxMICAPDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxMICAPDateNull()
            Me(Me.tabledbo_tblDataDates.MaxMICAPDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrentQTRNull() As Boolean
            Return Me.IsNull(Me.tabledbo_tblDataDates.CurrentQTRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrentQTRNull()
            Me(Me.tabledbo_tblDataDates.CurrentQTRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsgNull() As Boolean
            Return Me.IsNull(Me.tabledbo_tblDataDates.MsgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsgNull()
            Me(Me.tabledbo_tblDataDates.MsgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHelpMsgNull() As Boolean
            Return Me.IsNull(Me.tabledbo_tblDataDates.HelpMsgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHelpMsgNull()
            Me(Me.tabledbo_tblDataDates.HelpMsgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagDefinitionNull() As Boolean
            Return Me.IsNull(Me.tabledbo_tblDataDates.FlagDefinitionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagDefinitionNull()
            Me(Me.tabledbo_tblDataDates.FlagDefinitionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagMsgNull() As Boolean
            Return Me.IsNull(Me.tabledbo_tblDataDates.FlagMsgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagMsgNull()
            Me(Me.tabledbo_tblDataDates.FlagMsgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tabledbo_tblDataDates.PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPasswordNull()
            Me(Me.tabledbo_tblDataDates.PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWWWNull() As Boolean
            Return Me.IsNull(Me.tabledbo_tblDataDates.WWWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWWWNull()
            Me(Me.tabledbo_tblDataDates.WWWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSMA_TimeStampNull() As Boolean
            Return Me.IsNull(Me.tabledbo_tblDataDates.SSMA_TimeStampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSMA_TimeStampNull()
            Me(Me.tabledbo_tblDataDates.SSMA_TimeStampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LocalRow
        Inherits Global.System.Data.DataRow
        
        Private tableLocal As LocalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLocal = CType(Me.Table,LocalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shop_Select() As String
            Get
                Try 
                    Return CType(Me(Me.tableLocal.Shop_SelectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shop Select' in table 'Local' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocal.Shop_SelectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShop_SelectNull() As Boolean
            Return Me.IsNull(Me.tableLocal.Shop_SelectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShop_SelectNull()
            Me(Me.tableLocal.Shop_SelectColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MTP_masterRow
        Inherits Global.System.Data.DataRow
        
        Private tableMTP_master As MTP_masterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMTP_master = CType(Me.Table,MTP_masterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.NIINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIIN' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FSC() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.FSCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FSC' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.FSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noun() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.NounColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Noun' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.NounColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MMAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.MMACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MMAC' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.MMACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.SORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOR' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.SORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shop() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.ShopColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shop' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.ShopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QDR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.QDRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QDR' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.QDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.ProdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prod' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.ProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MICAP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.MICAPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MICAP' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.MICAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YBQ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.YBQColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YBQ' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.YBQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BO_Tot() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.BO_TotColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BO_Tot' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.BO_TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_days() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.F_daysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F_days' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.F_daysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AIS_WL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.AIS_WLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AIS_WL' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.AIS_WLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G019C() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.G019CColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G019C' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.G019CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OWO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.OWOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OWO' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.OWOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _CNTL_NR() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master._CNTL_NRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNTL-NR' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master._CNTL_NRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSI_OH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.CSI_OHColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSI_OH' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.CSI_OHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Master_NSN() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.Master_NSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Master_NSN' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.Master_NSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.CRIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRI' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.CRIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AWP_G() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.AWP_GColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWP_G' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.AWP_GColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.SOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOS' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.SOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Item_Count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.Item_CountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item_Count' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.Item_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Carc_Avail() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.Carc_AvailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Carc_Avail' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.Carc_AvailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parts_avail() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.Parts_availColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parts_avail' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.Parts_availColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hours_Avail() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.Hours_AvailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hours_Avail' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.Hours_AvailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Funds_Avail() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.Funds_AvailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Funds_Avail' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.Funds_AvailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sort_Value() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.Sort_ValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sort_Value' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.Sort_ValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
