Namespace MAN_DREPDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class dbo_part_descriptionTableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "dbo_part_description"
            tableMapping.ColumnMappings.Add("niin_id", "niin_id")
            tableMapping.ColumnMappings.Add("fsc", "fsc")
            tableMapping.ColumnMappings.Add("niin", "niin")
            tableMapping.ColumnMappings.Add("mmc", "mmc")
            tableMapping.ColumnMappings.Add("noun", "noun")
            tableMapping.ColumnMappings.Add("part_number", "part_number")
            tableMapping.ColumnMappings.Add("shop_control_num", "shop_control_num")
            tableMapping.ColumnMappings.Add("item_manager_code", "item_manager_code")
            tableMapping.ColumnMappings.Add("equip_spec_code", "equip_spec_code")
            tableMapping.ColumnMappings.Add("pm_spec_code", "pm_spec_code")
            tableMapping.ColumnMappings.Add("pctm_mm_div", "pctm_mm_div")
            tableMapping.ColumnMappings.Add("wrtm_mm_div", "wrtm_mm_div")
            tableMapping.ColumnMappings.Add("failed_sru_policy", "failed_sru_policy")
            tableMapping.ColumnMappings.Add("wuc", "wuc")
            tableMapping.ColumnMappings.Add("depot_cyc_time", "depot_cyc_time")
            tableMapping.ColumnMappings.Add("depot_rpr_limit", "depot_rpr_limit")
            tableMapping.ColumnMappings.Add("dmnd_rt_multi", "dmnd_rt_multi")
            tableMapping.ColumnMappings.Add("prepos_flag", "prepos_flag")
            tableMapping.ColumnMappings.Add("pap", "pap")
            tableMapping.ColumnMappings.Add("slimm_pap", "slimm_pap")
            tableMapping.ColumnMappings.Add("spt_max_buffer", "spt_max_buffer")
            tableMapping.ColumnMappings.Add("pap_default_switch", "pap_default_switch")
            tableMapping.ColumnMappings.Add("spt_k_factor", "spt_k_factor")
            tableMapping.ColumnMappings.Add("k_default_switch", "k_default_switch")
            tableMapping.ColumnMappings.Add("jon_default_ind", "jon_default_ind")
            tableMapping.ColumnMappings.Add("spt_switches", "spt_switches")
            tableMapping.ColumnMappings.Add("time_stamp", "time_stamp")
            tableMapping.ColumnMappings.Add("SSMA_TimeStamp", "SSMA_TimeStamp")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[dbo_part_description] WHERE (([niin_id] = @Original_niin_id) AN"& _ 
                "D ([SSMA_TimeStamp] = @Original_SSMA_TimeStamp))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_niin_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "niin_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SSMA_TimeStamp", Global.System.Data.SqlDbType.Timestamp, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SSMA_TimeStamp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[dbo_part_description] ([niin_id], [fsc], [niin], [mmc], [noun]"& _ 
                ", [part_number], [shop_control_num], [item_manager_code], [equip_spec_code], [pm"& _ 
                "_spec_code], [pctm_mm_div], [wrtm_mm_div], [failed_sru_policy], [wuc], [depot_cy"& _ 
                "c_time], [depot_rpr_limit], [dmnd_rt_multi], [prepos_flag], [pap], [slimm_pap], "& _ 
                "[spt_max_buffer], [pap_default_switch], [spt_k_factor], [k_default_switch], [jon"& _ 
                "_default_ind], [spt_switches], [time_stamp]) VALUES (@niin_id, @fsc, @niin, @mmc"& _ 
                ", @noun, @part_number, @shop_control_num, @item_manager_code, @equip_spec_code, "& _ 
                "@pm_spec_code, @pctm_mm_div, @wrtm_mm_div, @failed_sru_policy, @wuc, @depot_cyc_t"& _ 
                "ime, @depot_rpr_limit, @dmnd_rt_multi, @prepos_flag, @pap, @slimm_pap, @spt_max_b"& _ 
                "uffer, @pap_default_switch, @spt_k_factor, @k_default_switch, @jon_default_ind, "& _ 
                "@spt_switches, @time_stamp);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT niin_id, fsc, niin, m"& _ 
                "mc, noun, part_number, shop_control_num, item_manager_code, equip_spec_code, pm_"& _ 
                "spec_code, pctm_mm_div, wrtm_mm_div, failed_sru_policy, wuc, depot_cyc_time, depo"& _ 
                "t_rpr_limit, dmnd_rt_multi, prepos_flag, pap, slimm_pap, spt_max_buffer, pap_defa"& _ 
                "ult_switch, spt_k_factor, k_default_switch, jon_default_ind, spt_switches, time_"& _ 
                "stamp, SSMA_TimeStamp FROM dbo_part_description WHERE (niin_id = @niin_id)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@niin_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "niin_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fsc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fsc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@niin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "niin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mmc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mmc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@noun", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "noun", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@part_number", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "part_number", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@shop_control_num", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "shop_control_num", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@item_manager_code", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "item_manager_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@equip_spec_code", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "equip_spec_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pm_spec_code", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pm_spec_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pctm_mm_div", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pctm_mm_div", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@wrtm_mm_div", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "wrtm_mm_div", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@failed_sru_policy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "failed_sru_policy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@wuc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "wuc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depot_cyc_time", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depot_cyc_time", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depot_rpr_limit", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depot_rpr_limit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dmnd_rt_multi", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dmnd_rt_multi", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@prepos_flag", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "prepos_flag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pap", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pap", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@slimm_pap", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "slimm_pap", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@spt_max_buffer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "spt_max_buffer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pap_default_switch", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pap_default_switch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@spt_k_factor", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "spt_k_factor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@k_default_switch", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "k_default_switch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@jon_default_ind", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "jon_default_ind", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@spt_switches", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "spt_switches", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@time_stamp", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "time_stamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[dbo_part_description] SET [niin_id] = @niin_id, [fsc] = @fsc, [nii"& _ 
                "n] = @niin, [mmc] = @mmc, [noun] = @noun, [part_number] = @part_number, [shop_co"& _ 
                "ntrol_num] = @shop_control_num, [item_manager_code] = @item_manager_code, [equip"& _ 
                "_spec_code] = @equip_spec_code, [pm_spec_code] = @pm_spec_code, [pctm_mm_div] = "& _ 
                "@pctm_mm_div, [wrtm_mm_div] = @wrtm_mm_div, [failed_sru_policy] = @failed_sru_po"& _ 
                "licy, [wuc] = @wuc, [depot_cyc_time] = @depot_cyc_time, [depot_rpr_limit] = @dep"& _ 
                "ot_rpr_limit, [dmnd_rt_multi] = @dmnd_rt_multi, [prepos_flag] = @prepos_flag, [p"& _ 
                "ap] = @pap, [slimm_pap] = @slimm_pap, [spt_max_buffer] = @spt_max_buffer, [pap_de"& _ 
                "fault_switch] = @pap_default_switch, [spt_k_factor] = @spt_k_factor, [k_default_"& _ 
                "switch] = @k_default_switch, [jon_default_ind] = @jon_default_ind, [spt_switches"& _ 
                "] = @spt_switches, [time_stamp] = @time_stamp WHERE (([niin_id] = @Original_niin"& _ 
                "_id) AND ([SSMA_TimeStamp] = @Original_SSMA_TimeStamp));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"S"& _ 
                "ELECT niin_id, fsc, niin, mmc, noun, part_number, shop_control_num, item_manager"& _ 
                "_code, equip_spec_code, pm_spec_code, pctm_mm_div, wrtm_mm_div, failed_sru_policy"& _ 
                ", wuc, depot_cyc_time, depot_rpr_limit, dmnd_rt_multi, prepos_flag, pap, slimm_pa"& _ 
                "p, spt_max_buffer, pap_default_switch, spt_k_factor, k_default_switch, jon_defau"& _ 
                "lt_ind, spt_switches, time_stamp, SSMA_TimeStamp FROM dbo_part_description WHERE"& _ 
                " (niin_id = @niin_id)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@niin_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "niin_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fsc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fsc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@niin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "niin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mmc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mmc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@noun", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "noun", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@part_number", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "part_number", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@shop_control_num", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "shop_control_num", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@item_manager_code", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "item_manager_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@equip_spec_code", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "equip_spec_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pm_spec_code", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pm_spec_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pctm_mm_div", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pctm_mm_div", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@wrtm_mm_div", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "wrtm_mm_div", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@failed_sru_policy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "failed_sru_policy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@wuc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "wuc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depot_cyc_time", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depot_cyc_time", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@depot_rpr_limit", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "depot_rpr_limit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dmnd_rt_multi", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dmnd_rt_multi", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@prepos_flag", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "prepos_flag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pap", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pap", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@slimm_pap", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "slimm_pap", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@spt_max_buffer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "spt_max_buffer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pap_default_switch", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pap_default_switch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@spt_k_factor", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "spt_k_factor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@k_default_switch", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "k_default_switch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@jon_default_ind", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "jon_default_ind", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@spt_switches", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "spt_switches", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@time_stamp", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "time_stamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_niin_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "niin_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SSMA_TimeStamp", Global.System.Data.SqlDbType.Timestamp, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SSMA_TimeStamp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.DREP_Man.My.MySettings.Default.MAN_DREPConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT niin_id, fsc, niin, mmc, noun, part_number, shop_control_num, item_manager"& _ 
                "_code, equip_spec_code, pm_spec_code, pctm_mm_div, wrtm_mm_div, failed_sru_polic"& _ 
                "y, wuc, depot_cyc_time, depot_rpr_limit, dmnd_rt_multi, prepos_flag, pap, slimm_p"& _ 
                "ap, spt_max_buffer, pap_default_switch, spt_k_factor, k_default_switch, jon_defa"& _ 
                "ult_ind, spt_switches, time_stamp, SSMA_TimeStamp FROM dbo.dbo_part_description"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As MAN_DREPDataSet.dbo_part_descriptionDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As MAN_DREPDataSet.dbo_part_descriptionDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As MAN_DREPDataSet.dbo_part_descriptionDataTable = New MAN_DREPDataSet.dbo_part_descriptionDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As MAN_DREPDataSet.dbo_part_descriptionDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As MAN_DREPDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "dbo_part_description")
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
        Public Overloads Overridable Function Insert(ByVal niin_id As Integer, ByVal fsc As String, ByVal niin As String, ByVal mmc As String, ByVal noun As String, ByVal part_number As String, ByVal shop_control_num As String, ByVal item_manager_code As String, ByVal equip_spec_code As String, ByVal pm_spec_code As String, ByVal pctm_mm_div As String, ByVal wrtm_mm_div As String, ByVal failed_sru_policy As String, ByVal wuc As String, ByVal depot_cyc_time As Short, ByVal depot_rpr_limit As Short, ByVal dmnd_rt_multi As Short, ByVal prepos_flag As String, ByVal pap As Single, ByVal slimm_pap As Single, ByVal spt_max_buffer As Integer, ByVal pap_default_switch As String, ByVal spt_k_factor As Single, ByVal k_default_switch As String, ByVal jon_default_ind As String, ByVal spt_switches As Integer, ByVal time_stamp As Date) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(niin_id,Integer)
            If (fsc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fsc")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(fsc,String)
            End If
            If (niin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("niin")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(niin,String)
            End If
            If (mmc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mmc")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(mmc,String)
            End If
            If (noun Is Nothing) Then
                Throw New Global.System.ArgumentNullException("noun")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(noun,String)
            End If
            If (part_number Is Nothing) Then
                Throw New Global.System.ArgumentNullException("part_number")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(part_number,String)
            End If
            If (shop_control_num Is Nothing) Then
                Throw New Global.System.ArgumentNullException("shop_control_num")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(shop_control_num,String)
            End If
            If (item_manager_code Is Nothing) Then
                Throw New Global.System.ArgumentNullException("item_manager_code")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(item_manager_code,String)
            End If
            If (equip_spec_code Is Nothing) Then
                Throw New Global.System.ArgumentNullException("equip_spec_code")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(equip_spec_code,String)
            End If
            If (pm_spec_code Is Nothing) Then
                Throw New Global.System.ArgumentNullException("pm_spec_code")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(pm_spec_code,String)
            End If
            If (pctm_mm_div Is Nothing) Then
                Throw New Global.System.ArgumentNullException("pctm_mm_div")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(pctm_mm_div,String)
            End If
            If (wrtm_mm_div Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wrtm_mm_div")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(wrtm_mm_div,String)
            End If
            If (failed_sru_policy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("failed_sru_policy")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(failed_sru_policy,String)
            End If
            If (wuc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wuc")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(wuc,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(depot_cyc_time,Short)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(depot_rpr_limit,Short)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(dmnd_rt_multi,Short)
            If (prepos_flag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("prepos_flag")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(prepos_flag,String)
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(pap,Single)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(slimm_pap,Single)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(spt_max_buffer,Integer)
            If (pap_default_switch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("pap_default_switch")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(pap_default_switch,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(spt_k_factor,Single)
            If (k_default_switch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("k_default_switch")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(k_default_switch,String)
            End If
            If (jon_default_ind Is Nothing) Then
                Throw New Global.System.ArgumentNullException("jon_default_ind")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(jon_default_ind,String)
            End If
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(spt_switches,Integer)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(time_stamp,Date)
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
        Public Overloads Overridable Function Update(ByVal niin_id As Integer, ByVal fsc As String, ByVal niin As String, ByVal mmc As String, ByVal noun As String, ByVal part_number As String, ByVal shop_control_num As String, ByVal item_manager_code As String, ByVal equip_spec_code As String, ByVal pm_spec_code As String, ByVal pctm_mm_div As String, ByVal wrtm_mm_div As String, ByVal failed_sru_policy As String, ByVal wuc As String, ByVal depot_cyc_time As Short, ByVal depot_rpr_limit As Short, ByVal dmnd_rt_multi As Short, ByVal prepos_flag As String, ByVal pap As Single, ByVal slimm_pap As Single, ByVal spt_max_buffer As Integer, ByVal pap_default_switch As String, ByVal spt_k_factor As Single, ByVal k_default_switch As String, ByVal jon_default_ind As String, ByVal spt_switches As Integer, ByVal time_stamp As Date, ByVal Original_niin_id As Integer, ByVal Original_SSMA_TimeStamp() As Byte) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(niin_id,Integer)
            If (fsc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fsc")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(fsc,String)
            End If
            If (niin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("niin")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(niin,String)
            End If
            If (mmc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mmc")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(mmc,String)
            End If
            If (noun Is Nothing) Then
                Throw New Global.System.ArgumentNullException("noun")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(noun,String)
            End If
            If (part_number Is Nothing) Then
                Throw New Global.System.ArgumentNullException("part_number")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(part_number,String)
            End If
            If (shop_control_num Is Nothing) Then
                Throw New Global.System.ArgumentNullException("shop_control_num")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(shop_control_num,String)
            End If
            If (item_manager_code Is Nothing) Then
                Throw New Global.System.ArgumentNullException("item_manager_code")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(item_manager_code,String)
            End If
            If (equip_spec_code Is Nothing) Then
                Throw New Global.System.ArgumentNullException("equip_spec_code")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(equip_spec_code,String)
            End If
            If (pm_spec_code Is Nothing) Then
                Throw New Global.System.ArgumentNullException("pm_spec_code")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(pm_spec_code,String)
            End If
            If (pctm_mm_div Is Nothing) Then
                Throw New Global.System.ArgumentNullException("pctm_mm_div")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(pctm_mm_div,String)
            End If
            If (wrtm_mm_div Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wrtm_mm_div")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(wrtm_mm_div,String)
            End If
            If (failed_sru_policy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("failed_sru_policy")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(failed_sru_policy,String)
            End If
            If (wuc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wuc")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(wuc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(depot_cyc_time,Short)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(depot_rpr_limit,Short)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(dmnd_rt_multi,Short)
            If (prepos_flag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("prepos_flag")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(prepos_flag,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(pap,Single)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(slimm_pap,Single)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(spt_max_buffer,Integer)
            If (pap_default_switch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("pap_default_switch")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(pap_default_switch,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(spt_k_factor,Single)
            If (k_default_switch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("k_default_switch")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(k_default_switch,String)
            End If
            If (jon_default_ind Is Nothing) Then
                Throw New Global.System.ArgumentNullException("jon_default_ind")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(jon_default_ind,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(spt_switches,Integer)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(time_stamp,Date)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_niin_id,Integer)
            If (Original_SSMA_TimeStamp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SSMA_TimeStamp")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_SSMA_TimeStamp,Byte())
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
        Public Overloads Overridable Function Update(ByVal fsc As String, ByVal niin As String, ByVal mmc As String, ByVal noun As String, ByVal part_number As String, ByVal shop_control_num As String, ByVal item_manager_code As String, ByVal equip_spec_code As String, ByVal pm_spec_code As String, ByVal pctm_mm_div As String, ByVal wrtm_mm_div As String, ByVal failed_sru_policy As String, ByVal wuc As String, ByVal depot_cyc_time As Short, ByVal depot_rpr_limit As Short, ByVal dmnd_rt_multi As Short, ByVal prepos_flag As String, ByVal pap As Single, ByVal slimm_pap As Single, ByVal spt_max_buffer As Integer, ByVal pap_default_switch As String, ByVal spt_k_factor As Single, ByVal k_default_switch As String, ByVal jon_default_ind As String, ByVal spt_switches As Integer, ByVal time_stamp As Date, ByVal Original_niin_id As Integer, ByVal Original_SSMA_TimeStamp() As Byte) As Integer
            Return Me.Update(Original_niin_id, fsc, niin, mmc, noun, part_number, shop_control_num, item_manager_code, equip_spec_code, pm_spec_code, pctm_mm_div, wrtm_mm_div, failed_sru_policy, wuc, depot_cyc_time, depot_rpr_limit, dmnd_rt_multi, prepos_flag, pap, slimm_pap, spt_max_buffer, pap_default_switch, spt_k_factor, k_default_switch, jon_default_ind, spt_switches, time_stamp, Original_niin_id, Original_SSMA_TimeStamp)
        End Function
    End Class
    
End Namespace
