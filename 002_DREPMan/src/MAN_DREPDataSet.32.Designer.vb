Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_part_depotRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SSMA_TimeStamp() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_depot.SSMA_TimeStampColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSMA_TimeStamp' in table 'dbo_part_depot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_depot.SSMA_TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Issor_alcNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.sor_alcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsor_alcNull()
            Me(Me.tabledbo_part_depot.sor_alcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrepair_costNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.repair_costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrepair_costNull()
            Me(Me.tabledbo_part_depot.repair_costColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isstock_09Null() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.stock_09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setstock_09Null()
            Me(Me.tabledbo_part_depot.stock_09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isstock_0aNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.stock_0aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setstock_0aNull()
            Me(Me.tabledbo_part_depot.stock_0aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Issvc_due_inNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.svc_due_inColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsvc_due_inNull()
            Me(Me.tabledbo_part_depot.svc_due_inColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isretro_due_inNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.retro_due_inColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setretro_due_inNull()
            Me(Me.tabledbo_part_depot.retro_due_inColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscndmn_pctNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.cndmn_pctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcndmn_pctNull()
            Me(Me.tabledbo_part_depot.cndmn_pctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscarc_on_handNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.carc_on_handColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcarc_on_handNull()
            Me(Me.tabledbo_part_depot.carc_on_handColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isk_conditionNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.k_conditionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setk_conditionNull()
            Me(Me.tabledbo_part_depot.k_conditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isg_conditionNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.g_conditionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setg_conditionNull()
            Me(Me.tabledbo_part_depot.g_conditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isy_conditionNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.y_conditionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sety_conditionNull()
            Me(Me.tabledbo_part_depot.y_conditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isz_conditionNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.z_conditionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setz_conditionNull()
            Me(Me.tabledbo_part_depot.z_conditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isowo_inductedNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.owo_inductedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setowo_inductedNull()
            Me(Me.tabledbo_part_depot.owo_inductedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isawm_inductedNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.awm_inductedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setawm_inductedNull()
            Me(Me.tabledbo_part_depot.awm_inductedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isunsvc_due_inNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.unsvc_due_inColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setunsvc_due_inNull()
            Me(Me.tabledbo_part_depot.unsvc_due_inColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrepair_res_codeNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.repair_res_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrepair_res_codeNull()
            Me(Me.tabledbo_part_depot.repair_res_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrepair_hoursNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.repair_hoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrepair_hoursNull()
            Me(Me.tabledbo_part_depot.repair_hoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isworking_levelNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.working_levelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setworking_levelNull()
            Me(Me.tabledbo_part_depot.working_levelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isw_levelNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.w_levelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setw_levelNull()
            Me(Me.tabledbo_part_depot.w_levelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isais_rep_requirementNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.ais_rep_requirementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setais_rep_requirementNull()
            Me(Me.tabledbo_part_depot.ais_rep_requirementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Istime_stampNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.time_stampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Settime_stampNull()
            Me(Me.tabledbo_part_depot.time_stampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Issos_alcNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.sos_alcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsos_alcNull()
            Me(Me.tabledbo_part_depot.sos_alcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSSMA_TimeStampNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_depot.SSMA_TimeStampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSSMA_TimeStampNull()
            Me(Me.tabledbo_part_depot.SSMA_TimeStampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class dbo_part_descriptionRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbo_part_description As dbo_part_descriptionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledbo_part_description = CType(Me.Table,dbo_part_descriptionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property niin_id() As Integer
            Get
                Return CType(Me(Me.tabledbo_part_description.niin_idColumn),Integer)
            End Get
            Set
                Me(Me.tabledbo_part_description.niin_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property fsc() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.fscColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.fscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property niin() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.niinColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.niinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property mmc() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.mmcColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.mmcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property noun() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.nounColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.nounColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property part_number() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.part_numberColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.part_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property shop_control_num() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.shop_control_numColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.shop_control_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property item_manager_code() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.item_manager_codeColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.item_manager_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property equip_spec_code() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.equip_spec_codeColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.equip_spec_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pm_spec_code() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.pm_spec_codeColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.pm_spec_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pctm_mm_div() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.pctm_mm_divColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.pctm_mm_divColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property wrtm_mm_div() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.wrtm_mm_divColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.wrtm_mm_divColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property failed_sru_policy() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.failed_sru_policyColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.failed_sru_policyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property wuc() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.wucColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.wucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property depot_cyc_time() As Short
            Get
                Return CType(Me(Me.tabledbo_part_description.depot_cyc_timeColumn),Short)
            End Get
            Set
                Me(Me.tabledbo_part_description.depot_cyc_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property depot_rpr_limit() As Short
            Get
                Return CType(Me(Me.tabledbo_part_description.depot_rpr_limitColumn),Short)
            End Get
            Set
                Me(Me.tabledbo_part_description.depot_rpr_limitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dmnd_rt_multi() As Short
            Get
                Return CType(Me(Me.tabledbo_part_description.dmnd_rt_multiColumn),Short)
            End Get
            Set
                Me(Me.tabledbo_part_description.dmnd_rt_multiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property prepos_flag() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.prepos_flagColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.prepos_flagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pap() As Single
            Get
                Return CType(Me(Me.tabledbo_part_description.papColumn),Single)
            End Get
            Set
                Me(Me.tabledbo_part_description.papColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property slimm_pap() As Single
            Get
                Return CType(Me(Me.tabledbo_part_description.slimm_papColumn),Single)
            End Get
            Set
                Me(Me.tabledbo_part_description.slimm_papColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property spt_max_buffer() As Integer
            Get
                Return CType(Me(Me.tabledbo_part_description.spt_max_bufferColumn),Integer)
            End Get
            Set
                Me(Me.tabledbo_part_description.spt_max_bufferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pap_default_switch() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.pap_default_switchColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.pap_default_switchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property spt_k_factor() As Single
            Get
                Return CType(Me(Me.tabledbo_part_description.spt_k_factorColumn),Single)
            End Get
            Set
                Me(Me.tabledbo_part_description.spt_k_factorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property k_default_switch() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.k_default_switchColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.k_default_switchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property jon_default_ind() As String
            Get
                Return CType(Me(Me.tabledbo_part_description.jon_default_indColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_description.jon_default_indColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property spt_switches() As Integer
            Get
                Return CType(Me(Me.tabledbo_part_description.spt_switchesColumn),Integer)
            End Get
            Set
                Me(Me.tabledbo_part_description.spt_switchesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property time_stamp() As Date
            Get
                Return CType(Me(Me.tabledbo_part_description.time_stampColumn),Date)
            End Get
            Set
                Me(Me.tabledbo_part_description.time_stampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SSMA_TimeStamp() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledbo_part_description.SSMA_TimeStampColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSMA_TimeStamp' in table 'dbo_part_description' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_part_description.SSMA_TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSSMA_TimeStampNull() As Boolean
            Return Me.IsNull(Me.tabledbo_part_description.SSMA_TimeStampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSSMA_TimeStampNull()
            Me(Me.tabledbo_part_description.SSMA_TimeStampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class dbo_part_modelRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbo_part_model As dbo_part_modelDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledbo_part_model = CType(Me.Table,dbo_part_modelDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property niin_id() As Integer
            Get
                Return CType(Me(Me.tabledbo_part_model.niin_idColumn),Integer)
            End Get
            Set
                Me(Me.tabledbo_part_model.niin_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property non_aircft_ind() As String
            Get
                Return CType(Me(Me.tabledbo_part_model.non_aircft_indColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_model.non_aircft_indColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property other_non_paa_demands() As Short
            Get
                Return CType(Me(Me.tabledbo_part_model.other_non_paa_demandsColumn),Short)
            End Get
            Set
                Me(Me.tabledbo_part_model.other_non_paa_demandsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property fms_demands() As Short
            Get
                Return CType(Me(Me.tabledbo_part_model.fms_demandsColumn),Short)
            End Get
            Set
                Me(Me.tabledbo_part_model.fms_demandsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property njr_depot_demands() As Short
            Get
                Return CType(Me(Me.tabledbo_part_model.njr_depot_demandsColumn),Short)
            End Get
            Set
                Me(Me.tabledbo_part_model.njr_depot_demandsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property jr_cndnm_demands() As Short
            Get
                Return CType(Me(Me.tabledbo_part_model.jr_cndnm_demandsColumn),Short)
            End Get
            Set
                Me(Me.tabledbo_part_model.jr_cndnm_demandsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property owrm_demands() As Short
            Get
                Return CType(Me(Me.tabledbo_part_model.owrm_demandsColumn),Short)
            End Get
            Set
                Me(Me.tabledbo_part_model.owrm_demandsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ilm_flag() As String
            Get
                Return CType(Me(Me.tabledbo_part_model.ilm_flagColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_model.ilm_flagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property lru_sru_ind() As String
            Get
                Return CType(Me(Me.tabledbo_part_model.lru_sru_indColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_model.lru_sru_indColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property program_sel_code() As String
            Get
                Return CType(Me(Me.tabledbo_part_model.program_sel_codeColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_model.program_sel_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property common_sru_sw() As String
            Get
                Return CType(Me(Me.tabledbo_part_model.common_sru_swColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_model.common_sru_swColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property sos_alc() As String
            Get
                Return CType(Me(Me.tabledbo_part_model.sos_alcColumn),String)
            End Get
            Set
                Me(Me.tabledbo_part_model.sos_alcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property order_ship_time() As Short
            Get
                Return CType(Me(Me.tabledbo_part_model.order_ship_timeColumn),Short)
            End Get
            Set
                Me(Me.tabledbo_part_model.order_ship_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property depot_rpr_flow_days() As Short
            Get
                Return CType(Me(Me.tabledbo_part_model.depot_rpr_flow_daysColumn),Short)
            End Get
            Set
                Me(Me.tabledbo_part_model.depot_rpr_flow_daysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property d041_svc_assets() As Integer
            Get
                Return CType(Me(Me.tabledbo_part_model.d041_svc_assetsColumn),Integer)
            End Get
            Set
                Me(Me.tabledbo_part_model.d041_svc_assetsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property base_rpr_cyce_time() As Short
            Get
                Return CType(Me(Me.tabledbo_part_model.base_rpr_cyce_timeColumn),Short)
            End Get
            Set
                Me(Me.tabledbo_part_model.base_rpr_cyce_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property depot_daily_demands() As Single
            Get
                Return CType(Me(Me.tabledbo_part_model.depot_daily_demandsColumn),Single)
            End Get
            Set
                Me(Me.tabledbo_part_model.depot_daily_demandsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property depot_rep_gens() As Integer
            Get
                Return CType(Me(Me.tabledbo_part_model.depot_rep_gensColumn),Integer)
            End Get
            Set
                Me(Me.tabledbo_part_model.depot_rep_gensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property d041_num_users() As Integer
            Get
                Return CType(Me(Me.tabledbo_part_model.d041_num_usersColumn),Integer)
            End Get
            Set
                Me(Me.tabledbo_part_model.d041_num_usersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property mistr_qtr_1() As Integer
            Get
                Return CType(Me(Me.tabledbo_part_model.mistr_qtr_1Column),Integer)
            End Get
            Set
                Me(Me.tabledbo_part_model.mistr_qtr_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property mistr_qtr_2() As Integer
            Get
                Return CType(Me(Me.tabledbo_part_model.mistr_qtr_2Column),Integer)
            End Get
            Set
                Me(Me.tabledbo_part_model.mistr_qtr_2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
