Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class problems_tableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAwp_GNull()
            Me(Me.tableproblems_table.Awp_GColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAWP_DaysNull() As Boolean
            Return Me.IsNull(Me.tableproblems_table.AWP_DaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAWP_DaysNull()
            Me(Me.tableproblems_table.AWP_DaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSMA_TimeStampNull() As Boolean
            Return Me.IsNull(Me.tableproblems_table.SSMA_TimeStampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSMA_TimeStampNull()
            Me(Me.tableproblems_table.SSMA_TimeStampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class switchboard_itemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableswitchboard_items As switchboard_itemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableswitchboard_items = CType(Me.Table,switchboard_itemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SwitchboardID() As Integer
            Get
                Return CType(Me(Me.tableswitchboard_items.SwitchboardIDColumn),Integer)
            End Get
            Set
                Me(Me.tableswitchboard_items.SwitchboardIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNumber() As Short
            Get
                Return CType(Me(Me.tableswitchboard_items.ItemNumberColumn),Short)
            End Get
            Set
                Me(Me.tableswitchboard_items.ItemNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemText() As String
            Get
                Try 
                    Return CType(Me(Me.tableswitchboard_items.ItemTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemText' in table 'switchboard items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableswitchboard_items.ItemTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Command() As Short
            Get
                Try 
                    Return CType(Me(Me.tableswitchboard_items.CommandColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Command' in table 'switchboard items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableswitchboard_items.CommandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Argument() As String
            Get
                Try 
                    Return CType(Me(Me.tableswitchboard_items.ArgumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Argument' in table 'switchboard items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableswitchboard_items.ArgumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTextNull() As Boolean
            Return Me.IsNull(Me.tableswitchboard_items.ItemTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTextNull()
            Me(Me.tableswitchboard_items.ItemTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommandNull() As Boolean
            Return Me.IsNull(Me.tableswitchboard_items.CommandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommandNull()
            Me(Me.tableswitchboard_items.CommandColumn) = Global.System.Convert.DBNull
        End Sub
        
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mstr_NIIN' in table 'temp table subs in 2 column forma"& _ 
                            "t' is DBNull.", e)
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
    Partial Public Class working_levelRow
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
        
    End Class
    
End Class
