Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_part_modelRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mistr_qtr_3() As Integer
            Get
                Return CType(Me(Me.tabledbo_part_model.mistr_qtr_3Column),Integer)
            End Get
            Set
                Me(Me.tabledbo_part_model.mistr_qtr_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mistr_qtr_4() As Integer
            Get
                Return CType(Me(Me.tabledbo_part_model.mistr_qtr_4Column),Integer)
            End Get
            Set
                Me(Me.tabledbo_part_model.mistr_qtr_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prior_model_ind() As String
            Get
                Return CType(Me(Me.tabledbo_part_model.prior_model_indColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_model.prior_model_indColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property repair_dist_ind() As String
            Get
                Return CType(Me(Me.tabledbo_part_model.repair_dist_indColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_model.repair_dist_indColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gfm_sw() As String
            Get
                Return CType(Me(Me.tabledbo_part_model.gfm_swColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_model.gfm_swColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property organic_pct() As Short
            Get
                Return CType(Me(Me.tabledbo_part_model.organic_pctColumn),Short)
            End Get
            Set
                Me(Me.tabledbo_part_model.organic_pctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property computed_nrts() As Single
            Get
                Return CType(Me(Me.tabledbo_part_model.computed_nrtsColumn),Single)
            End Get
            Set
                Me(Me.tabledbo_part_model.computed_nrtsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property expected_needs() As Integer
            Get
                Return CType(Me(Me.tabledbo_part_model.expected_needsColumn),Integer)
            End Get
            Set
                Me(Me.tabledbo_part_model.expected_needsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property last_expected_needs() As Integer
            Get
                Return CType(Me(Me.tabledbo_part_model.last_expected_needsColumn),Integer)
            End Get
            Set
                Me(Me.tabledbo_part_model.last_expected_needsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property time_stamp() As Date
            Get
                Return CType(Me(Me.tabledbo_part_model.time_stampColumn),Date)
            End Get
            Set
                Me(Me.tabledbo_part_model.time_stampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSMA_TimeStamp() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_model.SSMA_TimeStampColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSMA_TimeStamp' in table 'dbo_part_model' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_model.SSMA_TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSMA_TimeStampNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_model.SSMA_TimeStampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSMA_TimeStampNull()
            Me(Me.tabledbo_part_model.SSMA_TimeStampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dbo_RepairDataRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbo_RepairData As dbo_RepairDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledbo_RepairData = CType(Me.Table,dbo_RepairDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Return CType(Me(Me.tabledbo_RepairData.DateColumn),Date)
            End Get
            Set
                Me(Me.tabledbo_RepairData.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIIN() As String
            Get
                Return CType(Me(Me.tabledbo_RepairData.NIINColumn),String)
            End Get
            Set
                Me(Me.tabledbo_RepairData.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Repaired() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_RepairData.RepairedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repaired' in table 'dbo_RepairData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_RepairData.RepairedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdditionalRepairQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_RepairData.AdditionalRepairQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalRepairQty' in table 'dbo_RepairData' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_RepairData.AdditionalRepairQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quarter() As String
            Get
                Return CType(Me(Me.tabledbo_RepairData.QuarterColumn),String)
            End Get
            Set
                Me(Me.tabledbo_RepairData.QuarterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRepairedNull() As Boolean
            Return Me.IsNull(Me.tabledbo_RepairData.RepairedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRepairedNull()
            Me(Me.tabledbo_RepairData.RepairedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdditionalRepairQtyNull() As Boolean
            Return Me.IsNull(Me.tabledbo_RepairData.AdditionalRepairQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdditionalRepairQtyNull()
            Me(Me.tabledbo_RepairData.AdditionalRepairQtyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dbo_requisitionRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbo_requisition As dbo_requisitionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledbo_requisition = CType(Me.Table,dbo_requisitionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sran() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_requisition.sranColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sran' in table 'dbo_requisition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_requisition.sranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property document_num() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_requisition.document_numColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'document_num' in table 'dbo_requisition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_requisition.document_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property priority_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_requisition.priority_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'priority_code' in table 'dbo_requisition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_requisition.priority_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property document_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledbo_requisition.document_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'document_date' in table 'dbo_requisition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_requisition.document_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIIN() As String
            Get
                Return CType(Me(Me.tabledbo_requisition.NIINColumn),String)
            End Get
            Set
                Me(Me.tabledbo_requisition.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property project_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_requisition.project_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'project_code' in table 'dbo_requisition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_requisition.project_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rdd() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_requisition.rddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rdd' in table 'dbo_requisition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_requisition.rddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quantity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_requisition.quantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quantity' in table 'dbo_requisition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_requisition.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property advice_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_requisition.advice_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'advice_code' in table 'dbo_requisition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_requisition.advice_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property time_stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledbo_requisition.time_stampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_stamp' in table 'dbo_requisition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_requisition.time_stampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sos_alc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_requisition.sos_alcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sos_alc' in table 'dbo_requisition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_requisition.sos_alcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property actl_nsn() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_requisition.actl_nsnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'actl_nsn' in table 'dbo_requisition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_requisition.actl_nsnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stack() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledbo_requisition.StackColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stack' in table 'dbo_requisition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_requisition.StackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stack_Cat() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_requisition.Stack_CatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stack_Cat' in table 'dbo_requisition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_requisition.Stack_CatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_requisition.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'dbo_requisition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_requisition.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Supp_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_requisition.Supp_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Supp_Address' in table 'dbo_requisition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_requisition.Supp_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Preposition_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_requisition.Preposition_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Preposition_Code' in table 'dbo_requisition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_requisition.Preposition_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssranNull() As Boolean
            Return Me.IsNull(Me.tabledbo_requisition.sranColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsranNull()
            Me(Me.tabledbo_requisition.sranColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdocument_numNull() As Boolean
            Return Me.IsNull(Me.tabledbo_requisition.document_numColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdocument_numNull()
            Me(Me.tabledbo_requisition.document_numColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispriority_codeNull() As Boolean
            Return Me.IsNull(Me.tabledbo_requisition.priority_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpriority_codeNull()
            Me(Me.tabledbo_requisition.priority_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdocument_dateNull() As Boolean
            Return Me.IsNull(Me.tabledbo_requisition.document_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdocument_dateNull()
            Me(Me.tabledbo_requisition.document_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isproject_codeNull() As Boolean
            Return Me.IsNull(Me.tabledbo_requisition.project_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setproject_codeNull()
            Me(Me.tabledbo_requisition.project_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrddNull() As Boolean
            Return Me.IsNull(Me.tabledbo_requisition.rddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrddNull()
            Me(Me.tabledbo_requisition.rddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquantityNull() As Boolean
            Return Me.IsNull(Me.tabledbo_requisition.quantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquantityNull()
            Me(Me.tabledbo_requisition.quantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadvice_codeNull() As Boolean
            Return Me.IsNull(Me.tabledbo_requisition.advice_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadvice_codeNull()
            Me(Me.tabledbo_requisition.advice_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istime_stampNull() As Boolean
            Return Me.IsNull(Me.tabledbo_requisition.time_stampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settime_stampNull()
            Me(Me.tabledbo_requisition.time_stampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issos_alcNull() As Boolean
            Return Me.IsNull(Me.tabledbo_requisition.sos_alcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsos_alcNull()
            Me(Me.tabledbo_requisition.sos_alcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isactl_nsnNull() As Boolean
            Return Me.IsNull(Me.tabledbo_requisition.actl_nsnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setactl_nsnNull()
            Me(Me.tabledbo_requisition.actl_nsnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStackNull() As Boolean
            Return Me.IsNull(Me.tabledbo_requisition.StackColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStackNull()
            Me(Me.tabledbo_requisition.StackColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStack_CatNull() As Boolean
            Return Me.IsNull(Me.tabledbo_requisition.Stack_CatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStack_CatNull()
            Me(Me.tabledbo_requisition.Stack_CatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tabledbo_requisition.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tabledbo_requisition.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSupp_AddressNull() As Boolean
            Return Me.IsNull(Me.tabledbo_requisition.Supp_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSupp_AddressNull()
            Me(Me.tabledbo_requisition.Supp_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPreposition_CodeNull() As Boolean
            Return Me.IsNull(Me.tabledbo_requisition.Preposition_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPreposition_CodeNull()
            Me(Me.tabledbo_requisition.Preposition_CodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dbo_spt_resultsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbo_spt_results As dbo_spt_resultsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledbo_spt_results = CType(Me.Table,dbo_spt_resultsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIIN() As String
            Get
                Return CType(Me(Me.tabledbo_spt_results.NIINColumn),String)
            End Get
            Set
                Me(Me.tabledbo_spt_results.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property row_index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.row_indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'row_index' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.row_indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pdn() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.pdnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pdn' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.pdnColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
