Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class switchboard_itemsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArgumentNull() As Boolean
            Return Me.IsNull(Me.tableswitchboard_items.ArgumentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArgumentNull()
            Me(Me.tableswitchboard_items.ArgumentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class targetsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletargets As targetsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletargets = CType(Me.Table,targetsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shop() As String
            Get
                Try 
                    Return CType(Me(Me.tabletargets.ShopColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shop' in table 'targets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletargets.ShopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSSDs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletargets.PSSDsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSSDs' in table 'targets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletargets.PSSDsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _CNTL_NR() As String
            Get
                Try 
                    Return CType(Me(Me.tabletargets._CNTL_NRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNTL-NR' in table 'targets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletargets._CNTL_NRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FSC() As String
            Get
                Try 
                    Return CType(Me(Me.tabletargets.FSCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FSC' in table 'targets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletargets.FSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tabletargets.NIINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIIN' in table 'targets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletargets.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MMAC() As String
            Get
                Try 
                    Return CType(Me(Me.tabletargets.MMACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MMAC' in table 'targets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletargets.MMACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noun() As String
            Get
                Try 
                    Return CType(Me(Me.tabletargets.NounColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Noun' in table 'targets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletargets.NounColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BO_Tot() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletargets.BO_TotColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BO_Tot' in table 'targets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletargets.BO_TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G019C() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletargets.G019CColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G019C' in table 'targets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletargets.G019CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QDR() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletargets.QDRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QDR' in table 'targets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletargets.QDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _BO_5_QDR() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletargets._BO_5_QDRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BO/5+QDR' in table 'targets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletargets._BO_5_QDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXP_Goal() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletargets.EXP_GoalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXP_Goal' in table 'targets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletargets.EXP_GoalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Target() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletargets.TargetColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Target' in table 'targets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletargets.TargetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSMA_TimeStamp() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletargets.SSMA_TimeStampColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSMA_TimeStamp' in table 'targets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletargets.SSMA_TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShopNull() As Boolean
            Return Me.IsNull(Me.tabletargets.ShopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShopNull()
            Me(Me.tabletargets.ShopColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSSDsNull() As Boolean
            Return Me.IsNull(Me.tabletargets.PSSDsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSSDsNull()
            Me(Me.tabletargets.PSSDsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_CNTL_NRNull() As Boolean
            Return Me.IsNull(Me.tabletargets._CNTL_NRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_CNTL_NRNull()
            Me(Me.tabletargets._CNTL_NRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFSCNull() As Boolean
            Return Me.IsNull(Me.tabletargets.FSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFSCNull()
            Me(Me.tabletargets.FSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIINNull() As Boolean
            Return Me.IsNull(Me.tabletargets.NIINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIINNull()
            Me(Me.tabletargets.NIINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMMACNull() As Boolean
            Return Me.IsNull(Me.tabletargets.MMACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMMACNull()
            Me(Me.tabletargets.MMACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNounNull() As Boolean
            Return Me.IsNull(Me.tabletargets.NounColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNounNull()
            Me(Me.tabletargets.NounColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBO_TotNull() As Boolean
            Return Me.IsNull(Me.tabletargets.BO_TotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBO_TotNull()
            Me(Me.tabletargets.BO_TotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG019CNull() As Boolean
            Return Me.IsNull(Me.tabletargets.G019CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG019CNull()
            Me(Me.tabletargets.G019CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQDRNull() As Boolean
            Return Me.IsNull(Me.tabletargets.QDRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQDRNull()
            Me(Me.tabletargets.QDRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_BO_5_QDRNull() As Boolean
            Return Me.IsNull(Me.tabletargets._BO_5_QDRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_BO_5_QDRNull()
            Me(Me.tabletargets._BO_5_QDRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXP_GoalNull() As Boolean
            Return Me.IsNull(Me.tabletargets.EXP_GoalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXP_GoalNull()
            Me(Me.tabletargets.EXP_GoalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTargetNull() As Boolean
            Return Me.IsNull(Me.tabletargets.TargetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTargetNull()
            Me(Me.tabletargets.TargetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSMA_TimeStampNull() As Boolean
            Return Me.IsNull(Me.tabletargets.SSMA_TimeStampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSMA_TimeStampNull()
            Me(Me.tabletargets.SSMA_TimeStampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class temp_table_subs_in_2_column_formatRow
        Inherits Global.System.Data.DataRow
        
        Private tabletemp_table_subs_in_2_column_format As temp_table_subs_in_2_column_formatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletemp_table_subs_in_2_column_format = CType(Me.Table,temp_table_subs_in_2_column_formatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mstr_NIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tabletemp_table_subs_in_2_column_format.Mstr_NIINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mstr_NIIN' in table 'temp table subs in 2 column format'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletemp_table_subs_in_2_column_format.Mstr_NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Actl_NIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tabletemp_table_subs_in_2_column_format.Actl_NIINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Actl_NIIN' in table 'temp table subs in 2 column format'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletemp_table_subs_in_2_column_format.Actl_NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMstr_NIINNull() As Boolean
            Return Me.IsNull(Me.tabletemp_table_subs_in_2_column_format.Mstr_NIINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMstr_NIINNull()
            Me(Me.tabletemp_table_subs_in_2_column_format.Mstr_NIINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActl_NIINNull() As Boolean
            Return Me.IsNull(Me.tabletemp_table_subs_in_2_column_format.Actl_NIINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActl_NIINNull()
            Me(Me.tabletemp_table_subs_in_2_column_format.Actl_NIINColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class versionRow
        Inherits Global.System.Data.DataRow
        
        Private tableversion As versionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableversion = CType(Me.Table,versionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableversion.NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Number' in table 'version' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableversion.NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Inactive() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableversion.InactiveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'version' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableversion.InactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumberNull() As Boolean
            Return Me.IsNull(Me.tableversion.NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumberNull()
            Me(Me.tableversion.NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInactiveNull() As Boolean
            Return Me.IsNull(Me.tableversion.InactiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInactiveNull()
            Me(Me.tableversion.InactiveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class working_levelRow
        Inherits Global.System.Data.DataRow
        
        Private tableworking_level As working_levelDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableworking_level = CType(Me.Table,working_levelDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableworking_level.NIINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIIN' in table 'working_level' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableworking_level.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sor_alc() As String
            Get
                Try 
                    Return CType(Me(Me.tableworking_level.sor_alcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sor_alc' in table 'working_level' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableworking_level.sor_alcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property repair_res_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableworking_level.repair_res_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repair_res_code' in table 'working_level' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableworking_level.repair_res_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property w_level() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableworking_level.w_levelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'w_level' in table 'working_level' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableworking_level.w_levelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIINNull() As Boolean
            Return Me.IsNull(Me.tableworking_level.NIINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIINNull()
            Me(Me.tableworking_level.NIINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issor_alcNull() As Boolean
            Return Me.IsNull(Me.tableworking_level.sor_alcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsor_alcNull()
            Me(Me.tableworking_level.sor_alcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrepair_res_codeNull() As Boolean
            Return Me.IsNull(Me.tableworking_level.repair_res_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrepair_res_codeNull()
            Me(Me.tableworking_level.repair_res_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isw_levelNull() As Boolean
            Return Me.IsNull(Me.tableworking_level.w_levelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setw_levelNull()
            Me(Me.tableworking_level.w_levelColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _1a_MTP_masterRow
        Inherits Global.System.Data.DataRow
        
        Private table1a_MTP_master As _1a_MTP_masterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table1a_MTP_master = CType(Me.Table,_1a_MTP_masterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIIN() As String
            Get
                Return CType(Me(Me.table1a_MTP_master.NIINColumn),String)
            End Get
            Set
                Me(Me.table1a_MTP_master.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prod() As Integer
            Get
                Try 
                    Return CType(Me(Me.table1a_MTP_master.ProdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prod' in table '1a_MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table1a_MTP_master.ProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quarter() As String
            Get
                Return CType(Me(Me.table1a_MTP_master.QuarterColumn),String)
            End Get
            Set
                Me(Me.table1a_MTP_master.QuarterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProdNull() As Boolean
            Return Me.IsNull(Me.table1a_MTP_master.ProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProdNull()
            Me(Me.table1a_MTP_master.ProdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _4_NRORow
        Inherits Global.System.Data.DataRow
        
        Private table4_NRO As _4_NRODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table4_NRO = CType(Me.Table,_4_NRODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIIN() As String
            Get
                Return CType(Me(Me.table4_NRO.NIINColumn),String)
            End Get
            Set
                Me(Me.table4_NRO.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountOfNIIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.table4_NRO.CountOfNIINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountOfNIIN' in table '4_NRO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table4_NRO.CountOfNIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountOfNIINNull() As Boolean
            Return Me.IsNull(Me.table4_NRO.CountOfNIINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountOfNIINNull()
            Me(Me.table4_NRO.CountOfNIINColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class count_subsRow
        Inherits Global.System.Data.DataRow
        
        Private tablecount_subs As count_subsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecount_subs = CType(Me.Table,count_subsDataTable)
        End Sub
        
    End Class
    
End Class
