Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_part_descriptionDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_part_descriptionRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSMA_TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSMA_TimeStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dbo_part_descriptionRow
            Get
                Return CType(Me.Rows(index),dbo_part_descriptionRow)
            End Get
        End Property
        
        Public Event dbo_part_descriptionRowChanging As dbo_part_descriptionRowChangeEventHandler
        
        Public Event dbo_part_descriptionRowChanged As dbo_part_descriptionRowChangeEventHandler
        
        Public Event dbo_part_descriptionRowDeleting As dbo_part_descriptionRowChangeEventHandler
        
        Public Event dbo_part_descriptionRowDeleted As dbo_part_descriptionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddbo_part_descriptionRow(ByVal row As dbo_part_descriptionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddbo_part_descriptionRow( _
                    ByVal niin_id As Integer,  _
                    ByVal fsc As String,  _
                    ByVal niin As String,  _
                    ByVal mmc As String,  _
                    ByVal noun As String,  _
                    ByVal part_number As String,  _
                    ByVal shop_control_num As String,  _
                    ByVal item_manager_code As String,  _
                    ByVal equip_spec_code As String,  _
                    ByVal pm_spec_code As String,  _
                    ByVal pctm_mm_div As String,  _
                    ByVal wrtm_mm_div As String,  _
                    ByVal failed_sru_policy As String,  _
                    ByVal wuc As String,  _
                    ByVal depot_cyc_time As Short,  _
                    ByVal depot_rpr_limit As Short,  _
                    ByVal dmnd_rt_multi As Short,  _
                    ByVal prepos_flag As String,  _
                    ByVal pap As Single,  _
                    ByVal slimm_pap As Single,  _
                    ByVal spt_max_buffer As Integer,  _
                    ByVal pap_default_switch As String,  _
                    ByVal spt_k_factor As Single,  _
                    ByVal k_default_switch As String,  _
                    ByVal jon_default_ind As String,  _
                    ByVal spt_switches As Integer,  _
                    ByVal time_stamp As Date,  _
                    ByVal SSMA_TimeStamp() As Byte) As dbo_part_descriptionRow
            Dim row As dbo_part_descriptionRow = CType(Me.NewRow,dbo_part_descriptionRow)
            Dim dbo_part_descriptionRowWithValues((27)  ) As Object
            dbo_part_descriptionRowWithValues(0) = niin_id
            dbo_part_descriptionRowWithValues(1) = fsc
            dbo_part_descriptionRowWithValues(2) = niin
            dbo_part_descriptionRowWithValues(3) = mmc
            dbo_part_descriptionRowWithValues(4) = noun
            dbo_part_descriptionRowWithValues(5) = part_number
            dbo_part_descriptionRowWithValues(6) = shop_control_num
            dbo_part_descriptionRowWithValues(7) = item_manager_code
            dbo_part_descriptionRowWithValues(8) = equip_spec_code
            dbo_part_descriptionRowWithValues(9) = pm_spec_code
            dbo_part_descriptionRowWithValues(10) = pctm_mm_div
            dbo_part_descriptionRowWithValues(11) = wrtm_mm_div
            dbo_part_descriptionRowWithValues(12) = failed_sru_policy
            dbo_part_descriptionRowWithValues(13) = wuc
            dbo_part_descriptionRowWithValues(14) = depot_cyc_time
            dbo_part_descriptionRowWithValues(15) = depot_rpr_limit
            dbo_part_descriptionRowWithValues(16) = dmnd_rt_multi
            dbo_part_descriptionRowWithValues(17) = prepos_flag
            dbo_part_descriptionRowWithValues(18) = pap
            dbo_part_descriptionRowWithValues(19) = slimm_pap
            dbo_part_descriptionRowWithValues(20) = spt_max_buffer
            dbo_part_descriptionRowWithValues(21) = pap_default_switch
            dbo_part_descriptionRowWithValues(22) = spt_k_factor
            dbo_part_descriptionRowWithValues(23) = k_default_switch
            dbo_part_descriptionRowWithValues(24) = jon_default_ind
            dbo_part_descriptionRowWithValues(25) = spt_switches
            dbo_part_descriptionRowWithValues(26) = time_stamp
            dbo_part_descriptionRowWithValues(27) = SSMA_TimeStamp
            row.ItemArray = dbo_part_descriptionRowWithValues
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByniin_id(ByVal niin_id As Integer) As dbo_part_descriptionRow
            Return CType(Me.Rows.Find(New Object() {niin_id}),dbo_part_descriptionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dbo_part_descriptionDataTable = CType(MyBase.Clone,dbo_part_descriptionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dbo_part_descriptionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnniin_id = MyBase.Columns("niin_id")
            Me.columnfsc = MyBase.Columns("fsc")
            Me.columnniin = MyBase.Columns("niin")
            Me.columnmmc = MyBase.Columns("mmc")
            Me.columnnoun = MyBase.Columns("noun")
            Me.columnpart_number = MyBase.Columns("part_number")
            Me.columnshop_control_num = MyBase.Columns("shop_control_num")
            Me.columnitem_manager_code = MyBase.Columns("item_manager_code")
            Me.columnequip_spec_code = MyBase.Columns("equip_spec_code")
            Me.columnpm_spec_code = MyBase.Columns("pm_spec_code")
            Me.columnpctm_mm_div = MyBase.Columns("pctm_mm_div")
            Me.columnwrtm_mm_div = MyBase.Columns("wrtm_mm_div")
            Me.columnfailed_sru_policy = MyBase.Columns("failed_sru_policy")
            Me.columnwuc = MyBase.Columns("wuc")
            Me.columndepot_cyc_time = MyBase.Columns("depot_cyc_time")
            Me.columndepot_rpr_limit = MyBase.Columns("depot_rpr_limit")
            Me.columndmnd_rt_multi = MyBase.Columns("dmnd_rt_multi")
            Me.columnprepos_flag = MyBase.Columns("prepos_flag")
            Me.columnpap = MyBase.Columns("pap")
            Me.columnslimm_pap = MyBase.Columns("slimm_pap")
            Me.columnspt_max_buffer = MyBase.Columns("spt_max_buffer")
            Me.columnpap_default_switch = MyBase.Columns("pap_default_switch")
            Me.columnspt_k_factor = MyBase.Columns("spt_k_factor")
            Me.columnk_default_switch = MyBase.Columns("k_default_switch")
            Me.columnjon_default_ind = MyBase.Columns("jon_default_ind")
            Me.columnspt_switches = MyBase.Columns("spt_switches")
            Me.columntime_stamp = MyBase.Columns("time_stamp")
            Me.columnSSMA_TimeStamp = MyBase.Columns("SSMA_TimeStamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnniin_id = New Global.System.Data.DataColumn("niin_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnniin_id)
            Me.columnfsc = New Global.System.Data.DataColumn("fsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfsc)
            Me.columnniin = New Global.System.Data.DataColumn("niin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnniin)
            Me.columnmmc = New Global.System.Data.DataColumn("mmc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmmc)
            Me.columnnoun = New Global.System.Data.DataColumn("noun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnoun)
            Me.columnpart_number = New Global.System.Data.DataColumn("part_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart_number)
            Me.columnshop_control_num = New Global.System.Data.DataColumn("shop_control_num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshop_control_num)
            Me.columnitem_manager_code = New Global.System.Data.DataColumn("item_manager_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem_manager_code)
            Me.columnequip_spec_code = New Global.System.Data.DataColumn("equip_spec_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnequip_spec_code)
            Me.columnpm_spec_code = New Global.System.Data.DataColumn("pm_spec_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpm_spec_code)
            Me.columnpctm_mm_div = New Global.System.Data.DataColumn("pctm_mm_div", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpctm_mm_div)
            Me.columnwrtm_mm_div = New Global.System.Data.DataColumn("wrtm_mm_div", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwrtm_mm_div)
            Me.columnfailed_sru_policy = New Global.System.Data.DataColumn("failed_sru_policy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfailed_sru_policy)
            Me.columnwuc = New Global.System.Data.DataColumn("wuc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwuc)
            Me.columndepot_cyc_time = New Global.System.Data.DataColumn("depot_cyc_time", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepot_cyc_time)
            Me.columndepot_rpr_limit = New Global.System.Data.DataColumn("depot_rpr_limit", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepot_rpr_limit)
            Me.columndmnd_rt_multi = New Global.System.Data.DataColumn("dmnd_rt_multi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmnd_rt_multi)
            Me.columnprepos_flag = New Global.System.Data.DataColumn("prepos_flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprepos_flag)
            Me.columnpap = New Global.System.Data.DataColumn("pap", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpap)
            Me.columnslimm_pap = New Global.System.Data.DataColumn("slimm_pap", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslimm_pap)
            Me.columnspt_max_buffer = New Global.System.Data.DataColumn("spt_max_buffer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspt_max_buffer)
            Me.columnpap_default_switch = New Global.System.Data.DataColumn("pap_default_switch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpap_default_switch)
            Me.columnspt_k_factor = New Global.System.Data.DataColumn("spt_k_factor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspt_k_factor)
            Me.columnk_default_switch = New Global.System.Data.DataColumn("k_default_switch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk_default_switch)
            Me.columnjon_default_ind = New Global.System.Data.DataColumn("jon_default_ind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjon_default_ind)
            Me.columnspt_switches = New Global.System.Data.DataColumn("spt_switches", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspt_switches)
            Me.columntime_stamp = New Global.System.Data.DataColumn("time_stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_stamp)
            Me.columnSSMA_TimeStamp = New Global.System.Data.DataColumn("SSMA_TimeStamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSMA_TimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnniin_id}, true))
            Me.columnniin_id.AllowDBNull = false
            Me.columnniin_id.Unique = true
            Me.columnfsc.AllowDBNull = false
            Me.columnfsc.MaxLength = 4
            Me.columnniin.AllowDBNull = false
            Me.columnniin.MaxLength = 9
            Me.columnmmc.AllowDBNull = false
            Me.columnmmc.MaxLength = 2
            Me.columnnoun.AllowDBNull = false
            Me.columnnoun.MaxLength = 10
            Me.columnpart_number.AllowDBNull = false
            Me.columnpart_number.MaxLength = 15
            Me.columnshop_control_num.AllowDBNull = false
            Me.columnshop_control_num.MaxLength = 6
            Me.columnitem_manager_code.AllowDBNull = false
            Me.columnitem_manager_code.MaxLength = 3
            Me.columnequip_spec_code.AllowDBNull = false
            Me.columnequip_spec_code.MaxLength = 2
            Me.columnpm_spec_code.AllowDBNull = false
            Me.columnpm_spec_code.MaxLength = 3
            Me.columnpctm_mm_div.AllowDBNull = false
            Me.columnpctm_mm_div.MaxLength = 10
            Me.columnwrtm_mm_div.AllowDBNull = false
            Me.columnwrtm_mm_div.MaxLength = 10
            Me.columnfailed_sru_policy.AllowDBNull = false
            Me.columnfailed_sru_policy.MaxLength = 1
            Me.columnwuc.AllowDBNull = false
            Me.columnwuc.MaxLength = 6
            Me.columndepot_cyc_time.AllowDBNull = false
            Me.columndepot_rpr_limit.AllowDBNull = false
            Me.columndmnd_rt_multi.AllowDBNull = false
            Me.columnprepos_flag.AllowDBNull = false
            Me.columnprepos_flag.MaxLength = 1
            Me.columnpap.AllowDBNull = false
            Me.columnslimm_pap.AllowDBNull = false
            Me.columnspt_max_buffer.AllowDBNull = false
            Me.columnpap_default_switch.AllowDBNull = false
            Me.columnpap_default_switch.MaxLength = 1
            Me.columnspt_k_factor.AllowDBNull = false
            Me.columnk_default_switch.AllowDBNull = false
            Me.columnk_default_switch.MaxLength = 1
            Me.columnjon_default_ind.AllowDBNull = false
            Me.columnjon_default_ind.MaxLength = 1
            Me.columnspt_switches.AllowDBNull = false
            Me.columntime_stamp.AllowDBNull = false
            Me.columnSSMA_TimeStamp.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdbo_part_descriptionRow() As dbo_part_descriptionRow
            Return CType(Me.NewRow,dbo_part_descriptionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dbo_part_descriptionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dbo_part_descriptionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dbo_part_descriptionRowChangedEvent) Is Nothing) Then
                RaiseEvent dbo_part_descriptionRowChanged(Me, New dbo_part_descriptionRowChangeEvent(CType(e.Row,dbo_part_descriptionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dbo_part_descriptionRowChangingEvent) Is Nothing) Then
                RaiseEvent dbo_part_descriptionRowChanging(Me, New dbo_part_descriptionRowChangeEvent(CType(e.Row,dbo_part_descriptionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dbo_part_descriptionRowDeletedEvent) Is Nothing) Then
                RaiseEvent dbo_part_descriptionRowDeleted(Me, New dbo_part_descriptionRowChangeEvent(CType(e.Row,dbo_part_descriptionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dbo_part_descriptionRowDeletingEvent) Is Nothing) Then
                RaiseEvent dbo_part_descriptionRowDeleting(Me, New dbo_part_descriptionRowChangeEvent(CType(e.Row,dbo_part_descriptionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedbo_part_descriptionRow(ByVal row As dbo_part_descriptionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MAN_DREPDataSet = New MAN_DREPDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dbo_part_descriptionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dbo_part_modelDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_part_modelRow)
        
        Private columnniin_id As Global.System.Data.DataColumn
        
        Private columnnon_aircft_ind As Global.System.Data.DataColumn
        
        Private columnother_non_paa_demands As Global.System.Data.DataColumn
        
        Private columnfms_demands As Global.System.Data.DataColumn
        
        Private columnnjr_depot_demands As Global.System.Data.DataColumn
        
        Private columnjr_cndnm_demands As Global.System.Data.DataColumn
        
        Private columnowrm_demands As Global.System.Data.DataColumn
        
        Private columnilm_flag As Global.System.Data.DataColumn
        
        Private columnlru_sru_ind As Global.System.Data.DataColumn
        
        Private columnprogram_sel_code As Global.System.Data.DataColumn
        
        Private columncommon_sru_sw As Global.System.Data.DataColumn
        
        Private columnsos_alc As Global.System.Data.DataColumn
        
        Private columnorder_ship_time As Global.System.Data.DataColumn
        
        Private columndepot_rpr_flow_days As Global.System.Data.DataColumn
        
        Private columnd041_svc_assets As Global.System.Data.DataColumn
        
        Private columnbase_rpr_cyce_time As Global.System.Data.DataColumn
        
        Private columndepot_daily_demands As Global.System.Data.DataColumn
        
        Private columndepot_rep_gens As Global.System.Data.DataColumn
        
        Private columnd041_num_users As Global.System.Data.DataColumn
        
        Private columnmistr_qtr_1 As Global.System.Data.DataColumn
        
        Private columnmistr_qtr_2 As Global.System.Data.DataColumn
        
        Private columnmistr_qtr_3 As Global.System.Data.DataColumn
        
        Private columnmistr_qtr_4 As Global.System.Data.DataColumn
        
        Private columnprior_model_ind As Global.System.Data.DataColumn
        
        Private columnrepair_dist_ind As Global.System.Data.DataColumn
        
        Private columngfm_sw As Global.System.Data.DataColumn
        
        Private columnorganic_pct As Global.System.Data.DataColumn
        
        Private columncomputed_nrts As Global.System.Data.DataColumn
        
        Private columnexpected_needs As Global.System.Data.DataColumn
        
        Private columnlast_expected_needs As Global.System.Data.DataColumn
        
        Private columntime_stamp As Global.System.Data.DataColumn
        
        Private columnSSMA_TimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dbo_part_model"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property niin_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnniin_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property non_aircft_indColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnon_aircft_ind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property other_non_paa_demandsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnother_non_paa_demands
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fms_demandsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfms_demands
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property njr_depot_demandsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnjr_depot_demands
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jr_cndnm_demandsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjr_cndnm_demands
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property owrm_demandsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnowrm_demands
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ilm_flagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnilm_flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lru_sru_indColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlru_sru_ind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property program_sel_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogram_sel_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property common_sru_swColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncommon_sru_sw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sos_alcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsos_alc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property order_ship_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorder_ship_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property depot_rpr_flow_daysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepot_rpr_flow_days
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d041_svc_assetsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd041_svc_assets
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property base_rpr_cyce_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbase_rpr_cyce_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property depot_daily_demandsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepot_daily_demands
            End Get
        End Property
        
    End Class
    
End Class
