Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MTP_masterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pushed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.PushedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pushed' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.PushedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HotPjt() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.HotPjtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HotPjt' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.HotPjtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HP_Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.HP_TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HP_Total' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.HP_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _BACKORDERS_JCS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master._BACKORDERS_JCSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BACKORDERS-JCS' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master._BACKORDERS_JCSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ORG() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.ORGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORG' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.ORGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.ROColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RO' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.ROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property POS_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.POS_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POS_A' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.POS_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RSP_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.RSP_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSP_A' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.RSP_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Base_Assets() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.Base_AssetsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base Assets' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.Base_AssetsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SSMA_TimeStamp() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableMTP_master.SSMA_TimeStampColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSMA_TimeStamp' in table 'MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTP_master.SSMA_TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNIINNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.NIINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNIINNull()
            Me(Me.tableMTP_master.NIINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFSCNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.FSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFSCNull()
            Me(Me.tableMTP_master.FSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNounNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.NounColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNounNull()
            Me(Me.tableMTP_master.NounColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMMACNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.MMACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMMACNull()
            Me(Me.tableMTP_master.MMACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSORNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.SORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSORNull()
            Me(Me.tableMTP_master.SORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsShopNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.ShopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetShopNull()
            Me(Me.tableMTP_master.ShopColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsQDRNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.QDRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetQDRNull()
            Me(Me.tableMTP_master.QDRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProdNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.ProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProdNull()
            Me(Me.tableMTP_master.ProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMICAPNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.MICAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMICAPNull()
            Me(Me.tableMTP_master.MICAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsYBQNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.YBQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetYBQNull()
            Me(Me.tableMTP_master.YBQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBO_TotNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.BO_TotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBO_TotNull()
            Me(Me.tableMTP_master.BO_TotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsF_daysNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.F_daysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetF_daysNull()
            Me(Me.tableMTP_master.F_daysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAIS_WLNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.AIS_WLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAIS_WLNull()
            Me(Me.tableMTP_master.AIS_WLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsG019CNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.G019CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetG019CNull()
            Me(Me.tableMTP_master.G019CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOWONull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.OWOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOWONull()
            Me(Me.tableMTP_master.OWOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_CNTL_NRNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master._CNTL_NRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_CNTL_NRNull()
            Me(Me.tableMTP_master._CNTL_NRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCSI_OHNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.CSI_OHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCSI_OHNull()
            Me(Me.tableMTP_master.CSI_OHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMaster_NSNNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.Master_NSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMaster_NSNNull()
            Me(Me.tableMTP_master.Master_NSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCRINull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.CRIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCRINull()
            Me(Me.tableMTP_master.CRIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAWP_GNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.AWP_GColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAWP_GNull()
            Me(Me.tableMTP_master.AWP_GColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSOSNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.SOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSOSNull()
            Me(Me.tableMTP_master.SOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsItem_CountNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.Item_CountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetItem_CountNull()
            Me(Me.tableMTP_master.Item_CountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCarc_AvailNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.Carc_AvailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCarc_AvailNull()
            Me(Me.tableMTP_master.Carc_AvailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParts_availNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.Parts_availColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParts_availNull()
            Me(Me.tableMTP_master.Parts_availColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHours_AvailNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.Hours_AvailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHours_AvailNull()
            Me(Me.tableMTP_master.Hours_AvailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFunds_AvailNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.Funds_AvailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFunds_AvailNull()
            Me(Me.tableMTP_master.Funds_AvailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSort_ValueNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.Sort_ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSort_ValueNull()
            Me(Me.tableMTP_master.Sort_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPushedNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.PushedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPushedNull()
            Me(Me.tableMTP_master.PushedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHotPjtNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.HotPjtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHotPjtNull()
            Me(Me.tableMTP_master.HotPjtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHP_TotalNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.HP_TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHP_TotalNull()
            Me(Me.tableMTP_master.HP_TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_BACKORDERS_JCSNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master._BACKORDERS_JCSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_BACKORDERS_JCSNull()
            Me(Me.tableMTP_master._BACKORDERS_JCSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNAMENull()
            Me(Me.tableMTP_master.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsORGNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.ORGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetORGNull()
            Me(Me.tableMTP_master.ORGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPHONENull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPHONENull()
            Me(Me.tableMTP_master.PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRONull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.ROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRONull()
            Me(Me.tableMTP_master.ROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPOS_ANull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.POS_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPOS_ANull()
            Me(Me.tableMTP_master.POS_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRSP_ANull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.RSP_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRSP_ANull()
            Me(Me.tableMTP_master.RSP_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBase_AssetsNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.Base_AssetsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBase_AssetsNull()
            Me(Me.tableMTP_master.Base_AssetsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSSMA_TimeStampNull() As Boolean
            Return Me.IsNull(Me.tableMTP_master.SSMA_TimeStampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSSMA_TimeStampNull()
            Me(Me.tableMTP_master.SSMA_TimeStampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class past_repairRow
        Inherits Global.System.Data.DataRow
        
        Private tablepast_repair As past_repairDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepast_repair = CType(Me.Table,past_repairDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NIIN() As String
            Get
                Return CType(Me(Me.tablepast_repair.NIINColumn),String)
            End Get
            Set
                Me(Me.tablepast_repair.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FirstQuarterPastRepair() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepast_repair.FirstQuarterPastRepairColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstQuarterPastRepair' in table 'past_repair' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepast_repair.FirstQuarterPastRepairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SecondQuarterPastRepair() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepast_repair.SecondQuarterPastRepairColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecondQuarterPastRepair' in table 'past_repair' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepast_repair.SecondQuarterPastRepairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ThirdQuarterPastRepair() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepast_repair.ThirdQuarterPastRepairColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThirdQuarterPastRepair' in table 'past_repair' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepast_repair.ThirdQuarterPastRepairColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
