Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class past_repairRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstQuarterPastAddlRepairNull() As Boolean
            Return Me.IsNull(Me.tablepast_repair.FirstQuarterPastAddlRepairColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstQuarterPastAddlRepairNull()
            Me(Me.tablepast_repair.FirstQuarterPastAddlRepairColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSecondQuarterPastAddlRepairNull() As Boolean
            Return Me.IsNull(Me.tablepast_repair.SecondQuarterPastAddlRepairColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSecondQuarterPastAddlRepairNull()
            Me(Me.tablepast_repair.SecondQuarterPastAddlRepairColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThirdQuarterPastAddlRepairNull() As Boolean
            Return Me.IsNull(Me.tablepast_repair.ThirdQuarterPastAddlRepairColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThirdQuarterPastAddlRepairNull()
            Me(Me.tablepast_repair.ThirdQuarterPastAddlRepairColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class problems_tableRow
        Inherits Global.System.Data.DataRow
        
        Private tableproblems_table As problems_tableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproblems_table = CType(Me.Table,problems_tableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property niin() As String
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.niinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'niin' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.niinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_N() As String
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.P_NColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_N' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.P_NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.TMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TMS' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.TMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Forecast() As String
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.ForecastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forecast' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.ForecastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cont_forecast() As String
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.Cont_forecastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cont_forecast' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.Cont_forecastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Act_FD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.Act_FDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Act_FD' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.Act_FDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AWP_F() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.AWP_FColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWP_F' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.AWP_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contract_OWO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.Contract_OWOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contract_OWO' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.Contract_OWOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parts_Problem() As String
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.Parts_ProblemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parts Problem' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.Parts_ProblemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Other() As String
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.OtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Other' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.OtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cont_Prod() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.Cont_ProdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cont_Prod' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.Cont_ProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Equip_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.Equip_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Equip 1' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.Equip_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Equip_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.Equip_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Equip 2' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.Equip_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Equip_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.Equip_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Equip 3' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.Equip_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Equip_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.Equip_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Equip 4' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.Equip_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Equip_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.Equip_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Equip 5' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.Equip_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Equip_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.Equip_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Equip 6' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.Equip_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Personnel() As String
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.PersonnelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Personnel' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.PersonnelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contract_cri() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.contract_criColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contract_cri' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.contract_criColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _I_S() As String
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table._I_SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I&S' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table._I_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Awp_G() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.Awp_GColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Awp_G' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.Awp_GColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AWP_Days() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.AWP_DaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWP Days' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.AWP_DaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSMA_TimeStamp() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableproblems_table.SSMA_TimeStampColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSMA_TimeStamp' in table 'problems_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproblems_table.SSMA_TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsniinNull() As Boolean
            Return Me.IsNull(Me.tableproblems_table.niinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetniinNull()
            Me(Me.tableproblems_table.niinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_NNull() As Boolean
            Return Me.IsNull(Me.tableproblems_table.P_NColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_NNull()
            Me(Me.tableproblems_table.P_NColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMSNull() As Boolean
            Return Me.IsNull(Me.tableproblems_table.TMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMSNull()
            Me(Me.tableproblems_table.TMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForecastNull() As Boolean
            Return Me.IsNull(Me.tableproblems_table.ForecastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForecastNull()
            Me(Me.tableproblems_table.ForecastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCont_forecastNull() As Boolean
            Return Me.IsNull(Me.tableproblems_table.Cont_forecastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCont_forecastNull()
            Me(Me.tableproblems_table.Cont_forecastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAct_FDNull() As Boolean
            Return Me.IsNull(Me.tableproblems_table.Act_FDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAct_FDNull()
            Me(Me.tableproblems_table.Act_FDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAWP_FNull() As Boolean
            Return Me.IsNull(Me.tableproblems_table.AWP_FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAWP_FNull()
            Me(Me.tableproblems_table.AWP_FColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContract_OWONull() As Boolean
            Return Me.IsNull(Me.tableproblems_table.Contract_OWOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContract_OWONull()
            Me(Me.tableproblems_table.Contract_OWOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParts_ProblemNull() As Boolean
            Return Me.IsNull(Me.tableproblems_table.Parts_ProblemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParts_ProblemNull()
            Me(Me.tableproblems_table.Parts_ProblemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherNull() As Boolean
            Return Me.IsNull(Me.tableproblems_table.OtherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherNull()
            Me(Me.tableproblems_table.OtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCont_ProdNull() As Boolean
            Return Me.IsNull(Me.tableproblems_table.Cont_ProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCont_ProdNull()
            Me(Me.tableproblems_table.Cont_ProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEquip_1Null() As Boolean
            Return Me.IsNull(Me.tableproblems_table.Equip_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEquip_1Null()
            Me(Me.tableproblems_table.Equip_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEquip_2Null() As Boolean
            Return Me.IsNull(Me.tableproblems_table.Equip_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEquip_2Null()
            Me(Me.tableproblems_table.Equip_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEquip_3Null() As Boolean
            Return Me.IsNull(Me.tableproblems_table.Equip_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEquip_3Null()
            Me(Me.tableproblems_table.Equip_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEquip_4Null() As Boolean
            Return Me.IsNull(Me.tableproblems_table.Equip_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEquip_4Null()
            Me(Me.tableproblems_table.Equip_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEquip_5Null() As Boolean
            Return Me.IsNull(Me.tableproblems_table.Equip_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEquip_5Null()
            Me(Me.tableproblems_table.Equip_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEquip_6Null() As Boolean
            Return Me.IsNull(Me.tableproblems_table.Equip_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEquip_6Null()
            Me(Me.tableproblems_table.Equip_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPersonnelNull() As Boolean
            Return Me.IsNull(Me.tableproblems_table.PersonnelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPersonnelNull()
            Me(Me.tableproblems_table.PersonnelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscontract_criNull() As Boolean
            Return Me.IsNull(Me.tableproblems_table.contract_criColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcontract_criNull()
            Me(Me.tableproblems_table.contract_criColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_I_SNull() As Boolean
            Return Me.IsNull(Me.tableproblems_table._I_SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_I_SNull()
            Me(Me.tableproblems_table._I_SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAwp_GNull() As Boolean
            Return Me.IsNull(Me.tableproblems_table.Awp_GColumn)
        End Function
        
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
    Partial Public Class switchboard_itemsRow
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
    End Class
    
End Class
