Namespace MAN_DREPDataSetTableAdapters
	
	'''<summary>
	'''Represents the connection and commands used to retrieve and save data.
	'''</summary>
	<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
	 Global.System.ComponentModel.ToolboxItem(true),  _
	 Global.System.ComponentModel.DataObjectAttribute(true),  _
	 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
	    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
	 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
	Public Class dbo_part_modelTableAdapter
		Inherits Global.System.ComponentModel.Component
		
		Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
		
		Private _connection As Global.System.Data.SqlClient.SqlConnection
		
		Private _transaction As Global.System.Data.SqlClient.SqlTransaction
		
		Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
		
		Private _clearBeforeFill As Boolean
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
			Me.ClearBeforeFill = true
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
			Get
				If (Me._adapter Is Nothing) Then
					Me.InitAdapter
				End If
				Return Me._adapter
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
			Get
				If (Me._connection Is Nothing) Then
					Me.InitConnection
				End If
				Return Me._connection
			End Get
			Set
				Me._connection = value
				If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
					Me.Adapter.InsertCommand.Connection = value
				End If
				If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
					Me.Adapter.DeleteCommand.Connection = value
				End If
				If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
					Me.Adapter.UpdateCommand.Connection = value
				End If
				Dim i As Integer = 0
				Do While (i < Me.CommandCollection.Length)
					If (Not (Me.CommandCollection(i)) Is Nothing) Then
						CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
					End If
					i = (i + 1)
				Loop
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
			Get
				Return Me._transaction
			End Get
			Set
				Me._transaction = value
				Dim i As Integer = 0
				Do While (i < Me.CommandCollection.Length)
					Me.CommandCollection(i).Transaction = Me._transaction
					i = (i + 1)
				Loop
				If ((Not (Me.Adapter) Is Nothing)  _
							AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
					Me.Adapter.DeleteCommand.Transaction = Me._transaction
				End If
				If ((Not (Me.Adapter) Is Nothing)  _
							AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
					Me.Adapter.InsertCommand.Transaction = Me._transaction
				End If
				If ((Not (Me.Adapter) Is Nothing)  _
							AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
					Me.Adapter.UpdateCommand.Transaction = Me._transaction
				End If
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
			Get
				If (Me._commandCollection Is Nothing) Then
					Me.InitCommandCollection
				End If
				Return Me._commandCollection
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property ClearBeforeFill() As Boolean
			Get
				Return Me._clearBeforeFill
			End Get
			Set
				Me._clearBeforeFill = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitAdapter()
			Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
			Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
			tableMapping.SourceTable = "Table"
			tableMapping.DataSetTable = "dbo_part_model"
			tableMapping.ColumnMappings.Add("niin_id", "niin_id")
			tableMapping.ColumnMappings.Add("non_aircft_ind", "non_aircft_ind")
			tableMapping.ColumnMappings.Add("other_non_paa_demands", "other_non_paa_demands")
			tableMapping.ColumnMappings.Add("fms_demands", "fms_demands")
			tableMapping.ColumnMappings.Add("njr_depot_demands", "njr_depot_demands")
			tableMapping.ColumnMappings.Add("jr_cndnm_demands", "jr_cndnm_demands")
			tableMapping.ColumnMappings.Add("owrm_demands", "owrm_demands")
			tableMapping.ColumnMappings.Add("ilm_flag", "ilm_flag")
			tableMapping.ColumnMappings.Add("lru_sru_ind", "lru_sru_ind")
			tableMapping.ColumnMappings.Add("program_sel_code", "program_sel_code")
			tableMapping.ColumnMappings.Add("common_sru_sw", "common_sru_sw")
			tableMapping.ColumnMappings.Add("sos_alc", "sos_alc")
			tableMapping.ColumnMappings.Add("order_ship_time", "order_ship_time")
			tableMapping.ColumnMappings.Add("depot_rpr_flow_days", "depot_rpr_flow_days")
			tableMapping.ColumnMappings.Add("d041_svc_assets", "d041_svc_assets")
			tableMapping.ColumnMappings.Add("base_rpr_cyce_time", "base_rpr_cyce_time")
			tableMapping.ColumnMappings.Add("depot_daily_demands", "depot_daily_demands")
			tableMapping.ColumnMappings.Add("depot_rep_gens", "depot_rep_gens")
			tableMapping.ColumnMappings.Add("d041_num_users", "d041_num_users")
			tableMapping.ColumnMappings.Add("mistr_qtr_1", "mistr_qtr_1")
			tableMapping.ColumnMappings.Add("mistr_qtr_2", "mistr_qtr_2")
			tableMapping.ColumnMappings.Add("mistr_qtr_3", "mistr_qtr_3")
			tableMapping.ColumnMappings.Add("mistr_qtr_4", "mistr_qtr_4")
			tableMapping.ColumnMappings.Add("prior_model_ind", "prior_model_ind")
			tableMapping.ColumnMappings.Add("repair_dist_ind", "repair_dist_ind")
			tableMapping.ColumnMappings.Add("gfm_sw", "gfm_sw")
			tableMapping.ColumnMappings.Add("organic_pct", "organic_pct")
			tableMapping.ColumnMappings.Add("computed_nrts", "computed_nrts")
			tableMapping.ColumnMappings.Add("expected_needs", "expected_needs")
			tableMapping.ColumnMappings.Add("last_expected_needs", "last_expected_needs")
			tableMapping.ColumnMappings.Add("time_stamp", "time_stamp")
			tableMapping.ColumnMappings.Add("SSMA_TimeStamp", "SSMA_TimeStamp")
			Me._adapter.TableMappings.Add(tableMapping)
			Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
			Me._adapter.DeleteCommand.Connection = Me.Connection
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[dbo_part_model] WHERE (([niin_id] = @Original_niin_id) AND (["& _ 
			    "SSMA_TimeStamp] = @Original_SSMA_TimeStamp))"
			Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_niin_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "niin_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SSMA_TimeStamp", Global.System.Data.SqlDbType.Timestamp, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SSMA_TimeStamp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
			Me._adapter.InsertCommand.Connection = Me.Connection
			Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[dbo_part_model] ([niin_id], [non_aircft_ind], [other_non_paa_"& _ 
			    "demands], [fms_demands], [njr_depot_demands], [jr_cndnm_demands], [owrm_demands]"& _ 
			    ", [ilm_flag], [lru_sru_ind], [program_sel_code], [common_sru_sw], [sos_alc], [or"& _ 
			    "der_ship_time], [depot_rpr_flow_days], [d041_svc_assets], [base_rpr_cyce_time], ["& _ 
			    "depot_daily_demands], [depot_rep_gens], [d041_num_users], [mistr_qtr_1], [mistr_q"& _ 
			    "tr_2], [mistr_qtr_3], [mistr_qtr_4], [prior_model_ind], [repair_dist_ind], [gfm_s"& _ 
			    "w], [organic_pct], [computed_nrts], [expected_needs], [last_expected_needs], [ti"& _ 
			    "me_stamp]) VALUES (@niin_id, @non_aircft_ind, @other_non_paa_demands, @fms_deman"& _ 
			    "ds, @njr_depot_demands, @jr_cndnm_demands, @owrm_demands, @ilm_flag, @lru_sru_in"& _ 
			    "d, @program_sel_code, @common_sru_sw, @sos_alc, @order_ship_time, @depot_rpr_flo"& _ 
			    "w_days, @d041_svc_assets, @base_rpr_cyce_time, @depot_daily_demands, @depot_rep_g"& _ 
			    "ens, @d041_num_users, @mistr_qtr_1, @mistr_qtr_2, @mistr_qtr_3, @mistr_qtr_4, @pr"& _ 
			    "ior_model_ind, @repair_dist_ind, @gfm_sw, @organic_pct, @computed_nrts, @expected"& _ 
			    "_needs, @last_expected_needs, @time_stamp);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT niin_id, non_aircft_ind, other_non_paa_demands, fms_demands, njr_depot_demands,"& _ 
			    " jr_cndnm_demands, owrm_demands, ilm_flag, lru_sru_ind, program_sel_code, common"& _ 
			    "_sru_sw, sos_alc, order_ship_time, depot_rpr_flow_days, d041_svc_assets, base_rpr"& _ 
			    "_cyce_time, depot_daily_demands, depot_rep_gens, d041_num_users, mistr_qtr_1, mis"& _ 
			    "tr_qtr_2, mistr_qtr_3, mistr_qtr_4, prior_model_ind, repair_dist_ind, gfm_sw, org"& _ 
			    "anic_pct, computed_nrts, expected_needs, last_expected_needs, time_stamp, SSMA_T"& _ 
			    "imeStamp FROM dbo_part_model WHERE (niin_id = @niin_id)"
			Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@niin_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "niin_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@non_aircft_ind", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "non_aircft_ind", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@other_non_paa_demands", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "other_non_paa_demands", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fms_demands", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fms_demands", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@njr_depot_demands", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "njr_depot_demands", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@jr_cndnm_demands", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "jr_cndnm_demands", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@owrm_demands", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "owrm_demands", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ilm_flag", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ilm_flag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lru_sru_ind", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lru_sru_ind", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@program_sel_code", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "program_sel_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@common_sru_sw", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "common_sru_sw", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sos_alc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sos_alc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@order_ship_time", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "order_ship_time", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depot_rpr_flow_days", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depot_rpr_flow_days", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@d041_svc_assets", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "d041_svc_assets", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@base_rpr_cyce_time", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "base_rpr_cyce_time", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depot_daily_demands", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depot_daily_demands", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depot_rep_gens", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depot_rep_gens", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@d041_num_users", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "d041_num_users", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mistr_qtr_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mistr_qtr_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mistr_qtr_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mistr_qtr_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mistr_qtr_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mistr_qtr_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mistr_qtr_4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mistr_qtr_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@prior_model_ind", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "prior_model_ind", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@repair_dist_ind", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "repair_dist_ind", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@gfm_sw", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "gfm_sw", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@organic_pct", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "organic_pct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@computed_nrts", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "computed_nrts", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@expected_needs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "expected_needs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@last_expected_needs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "last_expected_needs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@time_stamp", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "time_stamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
			Me._adapter.UpdateCommand.Connection = Me.Connection
			Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[dbo_part_model] SET [niin_id] = @niin_id, [non_aircft_ind] = @non_a"& _ 
			    "ircft_ind, [other_non_paa_demands] = @other_non_paa_demands, [fms_demands] = @fm"& _ 
			    "s_demands, [njr_depot_demands] = @njr_depot_demands, [jr_cndnm_demands] = @jr_cnd"& _ 
			    "nm_demands, [owrm_demands] = @owrm_demands, [ilm_flag] = @ilm_flag, [lru_sru_ind"& _ 
			    "] = @lru_sru_ind, [program_sel_code] = @program_sel_code, [common_sru_sw] = @com"& _ 
			    "mon_sru_sw, [sos_alc] = @sos_alc, [order_ship_time] = @order_ship_time, [depot_rp"& _ 
			    "r_flow_days] = @depot_rpr_flow_days, [d041_svc_assets] = @d041_svc_assets, [base_"& _ 
			    "rpr_cyce_time] = @base_rpr_cyce_time, [depot_daily_demands] = @depot_daily_demand"& _ 
			    "s, [depot_rep_gens] = @depot_rep_gens, [d041_num_users] = @d041_num_users, [mistr"& _ 
			    "_qtr_1] = @mistr_qtr_1, [mistr_qtr_2] = @mistr_qtr_2, [mistr_qtr_3] = @mistr_qtr_"& _ 
			    "3, [mistr_qtr_4] = @mistr_qtr_4, [prior_model_ind] = @prior_model_ind, [repair_di"& _ 
			    "st_ind] = @repair_dist_ind, [gfm_sw] = @gfm_sw, [organic_pct] = @organic_pct, [co"& _ 
			    "mputed_nrts] = @computed_nrts, [expected_needs] = @expected_needs, [last_expected"& _ 
			    "_needs] = @last_expected_needs, [time_stamp] = @time_stamp WHERE (([niin_id] = @"& _ 
			    "Original_niin_id) AND ([SSMA_TimeStamp] = @Original_SSMA_TimeStamp));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT niin_id, non_a"& _ 
			    "ircft_ind, other_non_paa_demands, fms_demands, njr_depot_demands, jr_cndnm_deman"& _ 
			    "ds, owrm_demands, ilm_flag, lru_sru_ind, program_sel_code, common_sru_sw, sos_al"& _ 
			    "c, order_ship_time, depot_rpr_flow_days, d041_svc_assets, base_rpr_cyce_time, dep"& _ 
			    "ot_daily_demands, depot_rep_gens, d041_num_users, mistr_qtr_1, mistr_qtr_2, mistr"& _ 
			    "_qtr_3, mistr_qtr_4, prior_model_ind, repair_dist_ind, gfm_sw, organic_pct, compu"& _ 
			    "ted_nrts, expected_needs, last_expected_needs, time_stamp, SSMA_TimeStamp FROM db"& _ 
			    "o_part_model WHERE (niin_id = @niin_id)"
			Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@niin_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "niin_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@non_aircft_ind", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "non_aircft_ind", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@other_non_paa_demands", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "other_non_paa_demands", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fms_demands", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fms_demands", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@njr_depot_demands", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "njr_depot_demands", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@jr_cndnm_demands", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "jr_cndnm_demands", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@owrm_demands", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "owrm_demands", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ilm_flag", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ilm_flag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lru_sru_ind", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lru_sru_ind", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@program_sel_code", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "program_sel_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@common_sru_sw", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "common_sru_sw", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sos_alc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sos_alc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@order_ship_time", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "order_ship_time", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depot_rpr_flow_days", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depot_rpr_flow_days", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@d041_svc_assets", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "d041_svc_assets", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@base_rpr_cyce_time", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "base_rpr_cyce_time", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depot_daily_demands", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depot_daily_demands", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depot_rep_gens", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depot_rep_gens", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@d041_num_users", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "d041_num_users", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mistr_qtr_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mistr_qtr_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mistr_qtr_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mistr_qtr_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mistr_qtr_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mistr_qtr_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mistr_qtr_4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mistr_qtr_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@prior_model_ind", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "prior_model_ind", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@repair_dist_ind", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "repair_dist_ind", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@gfm_sw", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "gfm_sw", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@organic_pct", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "organic_pct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@computed_nrts", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "computed_nrts", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@expected_needs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "expected_needs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@last_expected_needs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "last_expected_needs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@time_stamp", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "time_stamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_niin_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "niin_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SSMA_TimeStamp", Global.System.Data.SqlDbType.Timestamp, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SSMA_TimeStamp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitConnection()
			Me._connection = New Global.System.Data.SqlClient.SqlConnection
			Me._connection.ConnectionString = My.MySettings.Default.MAN_DREPConnectionString
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitCommandCollection()
			Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
			Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
			Me._commandCollection(0).Connection = Me.Connection
			Me._commandCollection(0).CommandText = "SELECT niin_id, non_aircft_ind, other_non_paa_demands, fms_demands, njr_depot_dem"& _ 
			    "ands, jr_cndnm_demands, owrm_demands, ilm_flag, lru_sru_ind, program_sel_code, co"& _ 
			    "mmon_sru_sw, sos_alc, order_ship_time, depot_rpr_flow_days, d041_svc_assets, base"& _ 
			    "_rpr_cyce_time, depot_daily_demands, depot_rep_gens, d041_num_users, mistr_qtr_1,"& _ 
			    " mistr_qtr_2, mistr_qtr_3, mistr_qtr_4, prior_model_ind, repair_dist_ind, gfm_sw,"& _ 
			    " organic_pct, computed_nrts, expected_needs, last_expected_needs, time_stamp, SS"& _ 
			    "MA_TimeStamp FROM dbo.dbo_part_model"
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overloads Overridable Function Fill(ByVal dataTable As MAN_DREPDataSet.dbo_part_modelDataTable) As Integer
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			If (Me.ClearBeforeFill = true) Then
				dataTable.Clear
			End If
			Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
			Return returnValue
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
		Public Overloads Overridable Function GetData() As MAN_DREPDataSet.dbo_part_modelDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Dim dataTable As MAN_DREPDataSet.dbo_part_modelDataTable = New MAN_DREPDataSet.dbo_part_modelDataTable
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataTable As MAN_DREPDataSet.dbo_part_modelDataTable) As Integer
			Return Me.Adapter.Update(dataTable)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataSet As MAN_DREPDataSet) As Integer
			Return Me.Adapter.Update(dataSet, "dbo_part_model")
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
			Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
			Return Me.Adapter.Update(dataRows)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
		Public Overloads Overridable Function Delete(ByVal Original_niin_id As Integer, ByVal Original_SSMA_TimeStamp() As Byte) As Integer
			Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_niin_id,Integer)
			If (Original_SSMA_TimeStamp Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_SSMA_TimeStamp")
			Else
				Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_SSMA_TimeStamp,Byte())
			End If
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
			If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.DeleteCommand.Connection.Open
			End If
			Try 
				Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.DeleteCommand.Connection.Close
				End If
			End Try
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
		Public Overloads Overridable Function Insert(ByVal niin_id As Integer, ByVal non_aircft_ind As String, ByVal other_non_paa_demands As Short, ByVal fms_demands As Short, ByVal njr_depot_demands As Short, ByVal jr_cndnm_demands As Short, ByVal owrm_demands As Short, ByVal ilm_flag As String, ByVal lru_sru_ind As String, ByVal program_sel_code As String, ByVal common_sru_sw As String, ByVal sos_alc As String, ByVal order_ship_time As Short, ByVal depot_rpr_flow_days As Short, ByVal d041_svc_assets As Integer, ByVal base_rpr_cyce_time As Short, ByVal depot_daily_demands As Single, ByVal depot_rep_gens As Integer, ByVal d041_num_users As Integer, ByVal mistr_qtr_1 As Integer, ByVal mistr_qtr_2 As Integer, ByVal mistr_qtr_3 As Integer, ByVal mistr_qtr_4 As Integer, ByVal prior_model_ind As String, ByVal repair_dist_ind As String, ByVal gfm_sw As String, ByVal organic_pct As Short, ByVal computed_nrts As Single, ByVal expected_needs As Integer, ByVal last_expected_needs As Integer, ByVal time_stamp As Date) As Integer
			Me.Adapter.InsertCommand.Parameters(0).Value = CType(niin_id,Integer)
			If (non_aircft_ind Is Nothing) Then
				Throw New Global.System.ArgumentNullException("non_aircft_ind")
			Else
				Me.Adapter.InsertCommand.Parameters(1).Value = CType(non_aircft_ind,String)
			End If
			Me.Adapter.InsertCommand.Parameters(2).Value = CType(other_non_paa_demands,Short)
			Me.Adapter.InsertCommand.Parameters(3).Value = CType(fms_demands,Short)
			Me.Adapter.InsertCommand.Parameters(4).Value = CType(njr_depot_demands,Short)
			Me.Adapter.InsertCommand.Parameters(5).Value = CType(jr_cndnm_demands,Short)
			Me.Adapter.InsertCommand.Parameters(6).Value = CType(owrm_demands,Short)
			If (ilm_flag Is Nothing) Then
				Throw New Global.System.ArgumentNullException("ilm_flag")
			Else
				Me.Adapter.InsertCommand.Parameters(7).Value = CType(ilm_flag,String)
			End If
			If (lru_sru_ind Is Nothing) Then
				Throw New Global.System.ArgumentNullException("lru_sru_ind")
			Else
				Me.Adapter.InsertCommand.Parameters(8).Value = CType(lru_sru_ind,String)
			End If
			If (program_sel_code Is Nothing) Then
				Throw New Global.System.ArgumentNullException("program_sel_code")
			Else
				Me.Adapter.InsertCommand.Parameters(9).Value = CType(program_sel_code,String)
			End If
			If (common_sru_sw Is Nothing) Then
				Throw New Global.System.ArgumentNullException("common_sru_sw")
			Else
				Me.Adapter.InsertCommand.Parameters(10).Value = CType(common_sru_sw,String)
			End If
			If (sos_alc Is Nothing) Then
				Throw New Global.System.ArgumentNullException("sos_alc")
			Else
				Me.Adapter.InsertCommand.Parameters(11).Value = CType(sos_alc,String)
			End If
			Me.Adapter.InsertCommand.Parameters(12).Value = CType(order_ship_time,Short)
			Me.Adapter.InsertCommand.Parameters(13).Value = CType(depot_rpr_flow_days,Short)
			Me.Adapter.InsertCommand.Parameters(14).Value = CType(d041_svc_assets,Integer)
			Me.Adapter.InsertCommand.Parameters(15).Value = CType(base_rpr_cyce_time,Short)
			Me.Adapter.InsertCommand.Parameters(16).Value = CType(depot_daily_demands,Single)
			Me.Adapter.InsertCommand.Parameters(17).Value = CType(depot_rep_gens,Integer)
			Me.Adapter.InsertCommand.Parameters(18).Value = CType(d041_num_users,Integer)
			Me.Adapter.InsertCommand.Parameters(19).Value = CType(mistr_qtr_1,Integer)
			Me.Adapter.InsertCommand.Parameters(20).Value = CType(mistr_qtr_2,Integer)
			Me.Adapter.InsertCommand.Parameters(21).Value = CType(mistr_qtr_3,Integer)
			Me.Adapter.InsertCommand.Parameters(22).Value = CType(mistr_qtr_4,Integer)
			If (prior_model_ind Is Nothing) Then
				Throw New Global.System.ArgumentNullException("prior_model_ind")
			Else
				Me.Adapter.InsertCommand.Parameters(23).Value = CType(prior_model_ind,String)
			End If
			If (repair_dist_ind Is Nothing) Then
				Throw New Global.System.ArgumentNullException("repair_dist_ind")
			Else
				Me.Adapter.InsertCommand.Parameters(24).Value = CType(repair_dist_ind,String)
			End If
			If (gfm_sw Is Nothing) Then
				Throw New Global.System.ArgumentNullException("gfm_sw")
			Else
				Me.Adapter.InsertCommand.Parameters(25).Value = CType(gfm_sw,String)
			End If
			Me.Adapter.InsertCommand.Parameters(26).Value = CType(organic_pct,Short)
			Me.Adapter.InsertCommand.Parameters(27).Value = CType(computed_nrts,Single)
			Me.Adapter.InsertCommand.Parameters(28).Value = CType(expected_needs,Integer)
			Me.Adapter.InsertCommand.Parameters(29).Value = CType(last_expected_needs,Integer)
			Me.Adapter.InsertCommand.Parameters(30).Value = CType(time_stamp,Date)
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
			If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.InsertCommand.Connection.Open
			End If
			Try 
				Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.InsertCommand.Connection.Close
				End If
			End Try
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
		Public Overloads Overridable Function Update(ByVal niin_id As Integer, ByVal non_aircft_ind As String, ByVal other_non_paa_demands As Short, ByVal fms_demands As Short, ByVal njr_depot_demands As Short, ByVal jr_cndnm_demands As Short, ByVal owrm_demands As Short, ByVal ilm_flag As String, ByVal lru_sru_ind As String, ByVal program_sel_code As String, ByVal common_sru_sw As String, ByVal sos_alc As String, ByVal order_ship_time As Short, ByVal depot_rpr_flow_days As Short, ByVal d041_svc_assets As Integer, ByVal base_rpr_cyce_time As Short, ByVal depot_daily_demands As Single, ByVal depot_rep_gens As Integer, ByVal d041_num_users As Integer, ByVal mistr_qtr_1 As Integer, ByVal mistr_qtr_2 As Integer, ByVal mistr_qtr_3 As Integer, ByVal mistr_qtr_4 As Integer, ByVal prior_model_ind As String, ByVal repair_dist_ind As String, ByVal gfm_sw As String, ByVal organic_pct As Short, ByVal computed_nrts As Single, ByVal expected_needs As Integer, ByVal last_expected_needs As Integer, ByVal time_stamp As Date, ByVal Original_niin_id As Integer, ByVal Original_SSMA_TimeStamp() As Byte) As Integer
			Me.Adapter.UpdateCommand.Parameters(0).Value = CType(niin_id,Integer)
			If (non_aircft_ind Is Nothing) Then
				Throw New Global.System.ArgumentNullException("non_aircft_ind")
			Else
				Me.Adapter.UpdateCommand.Parameters(1).Value = CType(non_aircft_ind,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(2).Value = CType(other_non_paa_demands,Short)
			Me.Adapter.UpdateCommand.Parameters(3).Value = CType(fms_demands,Short)
			Me.Adapter.UpdateCommand.Parameters(4).Value = CType(njr_depot_demands,Short)
			Me.Adapter.UpdateCommand.Parameters(5).Value = CType(jr_cndnm_demands,Short)
			Me.Adapter.UpdateCommand.Parameters(6).Value = CType(owrm_demands,Short)
			If (ilm_flag Is Nothing) Then
				Throw New Global.System.ArgumentNullException("ilm_flag")
			Else
				Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ilm_flag,String)
			End If
			If (lru_sru_ind Is Nothing) Then
				Throw New Global.System.ArgumentNullException("lru_sru_ind")
			Else
				Me.Adapter.UpdateCommand.Parameters(8).Value = CType(lru_sru_ind,String)
			End If
			If (program_sel_code Is Nothing) Then
				Throw New Global.System.ArgumentNullException("program_sel_code")
			Else
				Me.Adapter.UpdateCommand.Parameters(9).Value = CType(program_sel_code,String)
			End If
			If (common_sru_sw Is Nothing) Then
				Throw New Global.System.ArgumentNullException("common_sru_sw")
			Else
				Me.Adapter.UpdateCommand.Parameters(10).Value = CType(common_sru_sw,String)
			End If
			If (sos_alc Is Nothing) Then
				Throw New Global.System.ArgumentNullException("sos_alc")
			Else
				Me.Adapter.UpdateCommand.Parameters(11).Value = CType(sos_alc,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(12).Value = CType(order_ship_time,Short)
			Me.Adapter.UpdateCommand.Parameters(13).Value = CType(depot_rpr_flow_days,Short)
			Me.Adapter.UpdateCommand.Parameters(14).Value = CType(d041_svc_assets,Integer)
			Me.Adapter.UpdateCommand.Parameters(15).Value = CType(base_rpr_cyce_time,Short)
			Me.Adapter.UpdateCommand.Parameters(16).Value = CType(depot_daily_demands,Single)
			Me.Adapter.UpdateCommand.Parameters(17).Value = CType(depot_rep_gens,Integer)
			Me.Adapter.UpdateCommand.Parameters(18).Value = CType(d041_num_users,Integer)
			Me.Adapter.UpdateCommand.Parameters(19).Value = CType(mistr_qtr_1,Integer)
			Me.Adapter.UpdateCommand.Parameters(20).Value = CType(mistr_qtr_2,Integer)
			Me.Adapter.UpdateCommand.Parameters(21).Value = CType(mistr_qtr_3,Integer)
			Me.Adapter.UpdateCommand.Parameters(22).Value = CType(mistr_qtr_4,Integer)
			If (prior_model_ind Is Nothing) Then
				Throw New Global.System.ArgumentNullException("prior_model_ind")
			Else
				Me.Adapter.UpdateCommand.Parameters(23).Value = CType(prior_model_ind,String)
			End If
			If (repair_dist_ind Is Nothing) Then
				Throw New Global.System.ArgumentNullException("repair_dist_ind")
			Else
				Me.Adapter.UpdateCommand.Parameters(24).Value = CType(repair_dist_ind,String)
			End If
			If (gfm_sw Is Nothing) Then
				Throw New Global.System.ArgumentNullException("gfm_sw")
			Else
				Me.Adapter.UpdateCommand.Parameters(25).Value = CType(gfm_sw,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(26).Value = CType(organic_pct,Short)
			Me.Adapter.UpdateCommand.Parameters(27).Value = CType(computed_nrts,Single)
			Me.Adapter.UpdateCommand.Parameters(28).Value = CType(expected_needs,Integer)
			Me.Adapter.UpdateCommand.Parameters(29).Value = CType(last_expected_needs,Integer)
			Me.Adapter.UpdateCommand.Parameters(30).Value = CType(time_stamp,Date)
			Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_niin_id,Integer)
			If (Original_SSMA_TimeStamp Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_SSMA_TimeStamp")
			Else
				Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_SSMA_TimeStamp,Byte())
			End If
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
			If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.UpdateCommand.Connection.Open
			End If
			Try 
				Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.UpdateCommand.Connection.Close
				End If
			End Try
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
		Public Overloads Overridable Function Update(ByVal non_aircft_ind As String, ByVal other_non_paa_demands As Short, ByVal fms_demands As Short, ByVal njr_depot_demands As Short, ByVal jr_cndnm_demands As Short, ByVal owrm_demands As Short, ByVal ilm_flag As String, ByVal lru_sru_ind As String, ByVal program_sel_code As String, ByVal common_sru_sw As String, ByVal sos_alc As String, ByVal order_ship_time As Short, ByVal depot_rpr_flow_days As Short, ByVal d041_svc_assets As Integer, ByVal base_rpr_cyce_time As Short, ByVal depot_daily_demands As Single, ByVal depot_rep_gens As Integer, ByVal d041_num_users As Integer, ByVal mistr_qtr_1 As Integer, ByVal mistr_qtr_2 As Integer, ByVal mistr_qtr_3 As Integer, ByVal mistr_qtr_4 As Integer, ByVal prior_model_ind As String, ByVal repair_dist_ind As String, ByVal gfm_sw As String, ByVal organic_pct As Short, ByVal computed_nrts As Single, ByVal expected_needs As Integer, ByVal last_expected_needs As Integer, ByVal time_stamp As Date, ByVal Original_niin_id As Integer, ByVal Original_SSMA_TimeStamp() As Byte) As Integer
			Return Me.Update(Original_niin_id, non_aircft_ind, other_non_paa_demands, fms_demands, njr_depot_demands, jr_cndnm_demands, owrm_demands, ilm_flag, lru_sru_ind, program_sel_code, common_sru_sw, sos_alc, order_ship_time, depot_rpr_flow_days, d041_svc_assets, base_rpr_cyce_time, depot_daily_demands, depot_rep_gens, d041_num_users, mistr_qtr_1, mistr_qtr_2, mistr_qtr_3, mistr_qtr_4, prior_model_ind, repair_dist_ind, gfm_sw, organic_pct, computed_nrts, expected_needs, last_expected_needs, time_stamp, Original_niin_id, Original_SSMA_TimeStamp)
		End Function
	End Class
	
End Namespace
