Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_MasterQueryTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHours_AvailNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.Hours_AvailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHours_AvailNull()
            Me(Me.tabledbo_MasterQueryTable.Hours_AvailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFunds_AvailNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.Funds_AvailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFunds_AvailNull()
            Me(Me.tabledbo_MasterQueryTable.Funds_AvailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSort_ValueNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.Sort_ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSort_ValueNull()
            Me(Me.tabledbo_MasterQueryTable.Sort_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPushedNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.PushedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPushedNull()
            Me(Me.tabledbo_MasterQueryTable.PushedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAACNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.AACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAACNull()
            Me(Me.tabledbo_MasterQueryTable.AACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsERRCNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.ERRCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetERRCNull()
            Me(Me.tabledbo_MasterQueryTable.ERRCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSRCNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.SRCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSRCNull()
            Me(Me.tabledbo_MasterQueryTable.SRCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBDGT_CDNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.BDGT_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBDGT_CDNull()
            Me(Me.tabledbo_MasterQueryTable.BDGT_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMISTR_CNDMN_8Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.MISTR_CNDMN_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMISTR_CNDMN_8Null()
            Me(Me.tabledbo_MasterQueryTable.MISTR_CNDMN_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMISTR_CNDMN_4Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.MISTR_CNDMN_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMISTR_CNDMN_4Null()
            Me(Me.tabledbo_MasterQueryTable.MISTR_CNDMN_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEPOT_CNDMN_8Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.DEPOT_CNDMN_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEPOT_CNDMN_8Null()
            Me(Me.tabledbo_MasterQueryTable.DEPOT_CNDMN_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEPOT_CNDMN_4Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.DEPOT_CNDMN_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEPOT_CNDMN_4Null()
            Me(Me.tabledbo_MasterQueryTable.DEPOT_CNDMN_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPARE_CUR_QTRNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.SPARE_CUR_QTRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPARE_CUR_QTRNull()
            Me(Me.tabledbo_MasterQueryTable.SPARE_CUR_QTRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPARE_PAST_1_QTRNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.SPARE_PAST_1_QTRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPARE_PAST_1_QTRNull()
            Me(Me.tabledbo_MasterQueryTable.SPARE_PAST_1_QTRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPARE_PAST_2_QTRNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.SPARE_PAST_2_QTRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPARE_PAST_2_QTRNull()
            Me(Me.tabledbo_MasterQueryTable.SPARE_PAST_2_QTRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPARE_PAST_3_QTRNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.SPARE_PAST_3_QTRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPARE_PAST_3_QTRNull()
            Me(Me.tabledbo_MasterQueryTable.SPARE_PAST_3_QTRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBackorderCommentStatusNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.BackorderCommentStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBackorderCommentStatusNull()
            Me(Me.tabledbo_MasterQueryTable.BackorderCommentStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHAS_MRTNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.HAS_MRTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHAS_MRTNull()
            Me(Me.tabledbo_MasterQueryTable.HAS_MRTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBASE_CNDMN_8Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.BASE_CNDMN_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBASE_CNDMN_8Null()
            Me(Me.tabledbo_MasterQueryTable.BASE_CNDMN_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBASE_CNDMN_4Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.BASE_CNDMN_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBASE_CNDMN_4Null()
            Me(Me.tabledbo_MasterQueryTable.BASE_CNDMN_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLAST_PROCUR_DATENull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.LAST_PROCUR_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLAST_PROCUR_DATENull()
            Me(Me.tabledbo_MasterQueryTable.LAST_PROCUR_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSMA_TimeStampNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.SSMA_TimeStampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSMA_TimeStampNull()
            Me(Me.tabledbo_MasterQueryTable.SSMA_TimeStampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dbo_nsn_niin_id_xrefRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbo_nsn_niin_id_xref As dbo_nsn_niin_id_xrefDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledbo_nsn_niin_id_xref = CType(Me.Table,dbo_nsn_niin_id_xrefDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nsn() As String
            Get
                Return CType(Me(Me.tabledbo_nsn_niin_id_xref.nsnColumn),String)
            End Get
            Set
                Me(Me.tabledbo_nsn_niin_id_xref.nsnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property niin_id() As Integer
            Get
                Return CType(Me(Me.tabledbo_nsn_niin_id_xref.niin_idColumn),Integer)
            End Get
            Set
                Me(Me.tabledbo_nsn_niin_id_xref.niin_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property least_preferred_nsn() As String
            Get
                Return CType(Me(Me.tabledbo_nsn_niin_id_xref.least_preferred_nsnColumn),String)
            End Get
            Set
                Me(Me.tabledbo_nsn_niin_id_xref.least_preferred_nsnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property time_stamp() As Date
            Get
                Return CType(Me(Me.tabledbo_nsn_niin_id_xref.time_stampColumn),Date)
            End Get
            Set
                Me(Me.tabledbo_nsn_niin_id_xref.time_stampColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dbo_part_depotRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbo_part_depot As dbo_part_depotDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledbo_part_depot = CType(Me.Table,dbo_part_depotDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIIN() As String
            Get
                Return CType(Me(Me.tabledbo_part_depot.NIINColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_depot.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sor_alc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.sor_alcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sor_alc' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.sor_alcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property repair_cost() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.repair_costColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repair_cost' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.repair_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stock_09() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.stock_09Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stock_09' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.stock_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stock_0a() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.stock_0aColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stock_0a' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.stock_0aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property svc_due_in() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.svc_due_inColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'svc_due_in' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.svc_due_inColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property retro_due_in() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.retro_due_inColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'retro_due_in' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.retro_due_inColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cndmn_pct() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.cndmn_pctColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cndmn_pct' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.cndmn_pctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property carc_on_hand() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.carc_on_handColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'carc_on_hand' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.carc_on_handColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k_condition() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.k_conditionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k_condition' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.k_conditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property g_condition() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.g_conditionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'g_condition' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.g_conditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property y_condition() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.y_conditionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'y_condition' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.y_conditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property z_condition() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.z_conditionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'z_condition' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.z_conditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property owo_inducted() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.owo_inductedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'owo_inducted' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.owo_inductedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property awm_inducted() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.awm_inductedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'awm_inducted' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.awm_inductedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unsvc_due_in() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.unsvc_due_inColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unsvc_due_in' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.unsvc_due_inColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property repair_res_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.repair_res_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repair_res_code' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.repair_res_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property repair_hours() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.repair_hoursColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repair_hours' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.repair_hoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property working_level() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.working_levelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'working_level' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.working_levelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property w_level() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.w_levelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'w_level' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.w_levelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ais_rep_requirement() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.ais_rep_requirementColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ais_rep_requirement' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.ais_rep_requirementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property time_stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.time_stampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_stamp' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.time_stampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sos_alc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.sos_alcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sos_alc' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.sos_alcColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
