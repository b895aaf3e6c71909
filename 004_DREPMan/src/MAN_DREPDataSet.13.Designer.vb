Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_part_modelDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_part_modelRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property depot_rep_gensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepot_rep_gens
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d041_num_usersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd041_num_users
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mistr_qtr_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmistr_qtr_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mistr_qtr_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmistr_qtr_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mistr_qtr_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmistr_qtr_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mistr_qtr_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmistr_qtr_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prior_model_indColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprior_model_ind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property repair_dist_indColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepair_dist_ind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gfm_swColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngfm_sw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property organic_pctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorganic_pct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property computed_nrtsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomputed_nrts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property expected_needsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexpected_needs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property last_expected_needsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlast_expected_needs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property time_stampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_stamp
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dbo_part_modelRow
            Get
                Return CType(Me.Rows(index),dbo_part_modelRow)
            End Get
        End Property
        
        Public Event dbo_part_modelRowChanging As dbo_part_modelRowChangeEventHandler
        
        Public Event dbo_part_modelRowChanged As dbo_part_modelRowChangeEventHandler
        
        Public Event dbo_part_modelRowDeleting As dbo_part_modelRowChangeEventHandler
        
        Public Event dbo_part_modelRowDeleted As dbo_part_modelRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddbo_part_modelRow(ByVal row As dbo_part_modelRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddbo_part_modelRow( _
                    ByVal niin_id As Integer,  _
                    ByVal non_aircft_ind As String,  _
                    ByVal other_non_paa_demands As Short,  _
                    ByVal fms_demands As Short,  _
                    ByVal njr_depot_demands As Short,  _
                    ByVal jr_cndnm_demands As Short,  _
                    ByVal owrm_demands As Short,  _
                    ByVal ilm_flag As String,  _
                    ByVal lru_sru_ind As String,  _
                    ByVal program_sel_code As String,  _
                    ByVal common_sru_sw As String,  _
                    ByVal sos_alc As String,  _
                    ByVal order_ship_time As Short,  _
                    ByVal depot_rpr_flow_days As Short,  _
                    ByVal d041_svc_assets As Integer,  _
                    ByVal base_rpr_cyce_time As Short,  _
                    ByVal depot_daily_demands As Single,  _
                    ByVal depot_rep_gens As Integer,  _
                    ByVal d041_num_users As Integer,  _
                    ByVal mistr_qtr_1 As Integer,  _
                    ByVal mistr_qtr_2 As Integer,  _
                    ByVal mistr_qtr_3 As Integer,  _
                    ByVal mistr_qtr_4 As Integer,  _
                    ByVal prior_model_ind As String,  _
                    ByVal repair_dist_ind As String,  _
                    ByVal gfm_sw As String,  _
                    ByVal organic_pct As Short,  _
                    ByVal computed_nrts As Single,  _
                    ByVal expected_needs As Integer,  _
                    ByVal last_expected_needs As Integer,  _
                    ByVal time_stamp As Date,  _
                    ByVal SSMA_TimeStamp() As Byte) As dbo_part_modelRow
            Dim rowdbo_part_modelRow As dbo_part_modelRow = CType(Me.NewRow,dbo_part_modelRow)
            Dim columnValuesArray() As Object = New Object() {niin_id, non_aircft_ind, other_non_paa_demands, fms_demands, njr_depot_demands, jr_cndnm_demands, owrm_demands, ilm_flag, lru_sru_ind, program_sel_code, common_sru_sw, sos_alc, order_ship_time, depot_rpr_flow_days, d041_svc_assets, base_rpr_cyce_time, depot_daily_demands, depot_rep_gens, d041_num_users, mistr_qtr_1, mistr_qtr_2, mistr_qtr_3, mistr_qtr_4, prior_model_ind, repair_dist_ind, gfm_sw, organic_pct, computed_nrts, expected_needs, last_expected_needs, time_stamp, SSMA_TimeStamp}
            rowdbo_part_modelRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdbo_part_modelRow)
            Return rowdbo_part_modelRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByniin_id(ByVal niin_id As Integer) As dbo_part_modelRow
            Return CType(Me.Rows.Find(New Object() {niin_id}),dbo_part_modelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dbo_part_modelDataTable = CType(MyBase.Clone,dbo_part_modelDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dbo_part_modelDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnniin_id = MyBase.Columns("niin_id")
            Me.columnnon_aircft_ind = MyBase.Columns("non_aircft_ind")
            Me.columnother_non_paa_demands = MyBase.Columns("other_non_paa_demands")
            Me.columnfms_demands = MyBase.Columns("fms_demands")
            Me.columnnjr_depot_demands = MyBase.Columns("njr_depot_demands")
            Me.columnjr_cndnm_demands = MyBase.Columns("jr_cndnm_demands")
            Me.columnowrm_demands = MyBase.Columns("owrm_demands")
            Me.columnilm_flag = MyBase.Columns("ilm_flag")
            Me.columnlru_sru_ind = MyBase.Columns("lru_sru_ind")
            Me.columnprogram_sel_code = MyBase.Columns("program_sel_code")
            Me.columncommon_sru_sw = MyBase.Columns("common_sru_sw")
            Me.columnsos_alc = MyBase.Columns("sos_alc")
            Me.columnorder_ship_time = MyBase.Columns("order_ship_time")
            Me.columndepot_rpr_flow_days = MyBase.Columns("depot_rpr_flow_days")
            Me.columnd041_svc_assets = MyBase.Columns("d041_svc_assets")
            Me.columnbase_rpr_cyce_time = MyBase.Columns("base_rpr_cyce_time")
            Me.columndepot_daily_demands = MyBase.Columns("depot_daily_demands")
            Me.columndepot_rep_gens = MyBase.Columns("depot_rep_gens")
            Me.columnd041_num_users = MyBase.Columns("d041_num_users")
            Me.columnmistr_qtr_1 = MyBase.Columns("mistr_qtr_1")
            Me.columnmistr_qtr_2 = MyBase.Columns("mistr_qtr_2")
            Me.columnmistr_qtr_3 = MyBase.Columns("mistr_qtr_3")
            Me.columnmistr_qtr_4 = MyBase.Columns("mistr_qtr_4")
            Me.columnprior_model_ind = MyBase.Columns("prior_model_ind")
            Me.columnrepair_dist_ind = MyBase.Columns("repair_dist_ind")
            Me.columngfm_sw = MyBase.Columns("gfm_sw")
            Me.columnorganic_pct = MyBase.Columns("organic_pct")
            Me.columncomputed_nrts = MyBase.Columns("computed_nrts")
            Me.columnexpected_needs = MyBase.Columns("expected_needs")
            Me.columnlast_expected_needs = MyBase.Columns("last_expected_needs")
            Me.columntime_stamp = MyBase.Columns("time_stamp")
            Me.columnSSMA_TimeStamp = MyBase.Columns("SSMA_TimeStamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnniin_id = New Global.System.Data.DataColumn("niin_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnniin_id)
            Me.columnnon_aircft_ind = New Global.System.Data.DataColumn("non_aircft_ind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnon_aircft_ind)
            Me.columnother_non_paa_demands = New Global.System.Data.DataColumn("other_non_paa_demands", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnother_non_paa_demands)
            Me.columnfms_demands = New Global.System.Data.DataColumn("fms_demands", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfms_demands)
            Me.columnnjr_depot_demands = New Global.System.Data.DataColumn("njr_depot_demands", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnjr_depot_demands)
            Me.columnjr_cndnm_demands = New Global.System.Data.DataColumn("jr_cndnm_demands", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjr_cndnm_demands)
            Me.columnowrm_demands = New Global.System.Data.DataColumn("owrm_demands", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnowrm_demands)
            Me.columnilm_flag = New Global.System.Data.DataColumn("ilm_flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnilm_flag)
            Me.columnlru_sru_ind = New Global.System.Data.DataColumn("lru_sru_ind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlru_sru_ind)
            Me.columnprogram_sel_code = New Global.System.Data.DataColumn("program_sel_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogram_sel_code)
            Me.columncommon_sru_sw = New Global.System.Data.DataColumn("common_sru_sw", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncommon_sru_sw)
            Me.columnsos_alc = New Global.System.Data.DataColumn("sos_alc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsos_alc)
            Me.columnorder_ship_time = New Global.System.Data.DataColumn("order_ship_time", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorder_ship_time)
            Me.columndepot_rpr_flow_days = New Global.System.Data.DataColumn("depot_rpr_flow_days", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepot_rpr_flow_days)
            Me.columnd041_svc_assets = New Global.System.Data.DataColumn("d041_svc_assets", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd041_svc_assets)
            Me.columnbase_rpr_cyce_time = New Global.System.Data.DataColumn("base_rpr_cyce_time", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbase_rpr_cyce_time)
            Me.columndepot_daily_demands = New Global.System.Data.DataColumn("depot_daily_demands", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepot_daily_demands)
            Me.columndepot_rep_gens = New Global.System.Data.DataColumn("depot_rep_gens", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepot_rep_gens)
            Me.columnd041_num_users = New Global.System.Data.DataColumn("d041_num_users", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd041_num_users)
            Me.columnmistr_qtr_1 = New Global.System.Data.DataColumn("mistr_qtr_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmistr_qtr_1)
            Me.columnmistr_qtr_2 = New Global.System.Data.DataColumn("mistr_qtr_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmistr_qtr_2)
            Me.columnmistr_qtr_3 = New Global.System.Data.DataColumn("mistr_qtr_3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmistr_qtr_3)
            Me.columnmistr_qtr_4 = New Global.System.Data.DataColumn("mistr_qtr_4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmistr_qtr_4)
            Me.columnprior_model_ind = New Global.System.Data.DataColumn("prior_model_ind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprior_model_ind)
            Me.columnrepair_dist_ind = New Global.System.Data.DataColumn("repair_dist_ind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepair_dist_ind)
            Me.columngfm_sw = New Global.System.Data.DataColumn("gfm_sw", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngfm_sw)
            Me.columnorganic_pct = New Global.System.Data.DataColumn("organic_pct", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorganic_pct)
            Me.columncomputed_nrts = New Global.System.Data.DataColumn("computed_nrts", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomputed_nrts)
            Me.columnexpected_needs = New Global.System.Data.DataColumn("expected_needs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexpected_needs)
            Me.columnlast_expected_needs = New Global.System.Data.DataColumn("last_expected_needs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlast_expected_needs)
            Me.columntime_stamp = New Global.System.Data.DataColumn("time_stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_stamp)
            Me.columnSSMA_TimeStamp = New Global.System.Data.DataColumn("SSMA_TimeStamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSMA_TimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnniin_id}, true))
            Me.columnniin_id.AllowDBNull = false
            Me.columnniin_id.Unique = true
            Me.columnnon_aircft_ind.AllowDBNull = false
            Me.columnnon_aircft_ind.MaxLength = 1
            Me.columnother_non_paa_demands.AllowDBNull = false
            Me.columnfms_demands.AllowDBNull = false
            Me.columnnjr_depot_demands.AllowDBNull = false
            Me.columnjr_cndnm_demands.AllowDBNull = false
            Me.columnowrm_demands.AllowDBNull = false
            Me.columnilm_flag.AllowDBNull = false
            Me.columnilm_flag.MaxLength = 1
            Me.columnlru_sru_ind.AllowDBNull = false
            Me.columnlru_sru_ind.MaxLength = 1
            Me.columnprogram_sel_code.AllowDBNull = false
            Me.columnprogram_sel_code.MaxLength = 4
            Me.columncommon_sru_sw.AllowDBNull = false
            Me.columncommon_sru_sw.MaxLength = 1
            Me.columnsos_alc.AllowDBNull = false
            Me.columnsos_alc.MaxLength = 2
            Me.columnorder_ship_time.AllowDBNull = false
            Me.columndepot_rpr_flow_days.AllowDBNull = false
            Me.columnd041_svc_assets.AllowDBNull = false
            Me.columnbase_rpr_cyce_time.AllowDBNull = false
            Me.columndepot_daily_demands.AllowDBNull = false
            Me.columndepot_rep_gens.AllowDBNull = false
            Me.columnd041_num_users.AllowDBNull = false
            Me.columnmistr_qtr_1.AllowDBNull = false
            Me.columnmistr_qtr_2.AllowDBNull = false
            Me.columnmistr_qtr_3.AllowDBNull = false
            Me.columnmistr_qtr_4.AllowDBNull = false
            Me.columnprior_model_ind.AllowDBNull = false
            Me.columnprior_model_ind.MaxLength = 1
            Me.columnrepair_dist_ind.AllowDBNull = false
            Me.columnrepair_dist_ind.MaxLength = 1
            Me.columngfm_sw.AllowDBNull = false
            Me.columngfm_sw.MaxLength = 1
            Me.columnorganic_pct.AllowDBNull = false
            Me.columncomputed_nrts.AllowDBNull = false
            Me.columnexpected_needs.AllowDBNull = false
            Me.columnlast_expected_needs.AllowDBNull = false
            Me.columntime_stamp.AllowDBNull = false
            Me.columnSSMA_TimeStamp.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdbo_part_modelRow() As dbo_part_modelRow
            Return CType(Me.NewRow,dbo_part_modelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dbo_part_modelRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dbo_part_modelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dbo_part_modelRowChanged(Me, New dbo_part_modelRowChangeEvent(CType(e.Row,dbo_part_modelRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dbo_part_modelRowChanging(Me, New dbo_part_modelRowChangeEvent(CType(e.Row,dbo_part_modelRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dbo_part_modelRowDeleted(Me, New dbo_part_modelRowChangeEvent(CType(e.Row,dbo_part_modelRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dbo_part_modelRowDeleting(Me, New dbo_part_modelRowChangeEvent(CType(e.Row,dbo_part_modelRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedbo_part_modelRow(ByVal row As dbo_part_modelRow)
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
            attribute2.FixedValue = "dbo_part_modelDataTable"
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
    Partial Public Class dbo_RepairDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_RepairDataRow)
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnNIIN As Global.System.Data.DataColumn
        
        Private columnRepaired As Global.System.Data.DataColumn
        
        Private columnAdditionalRepairQty As Global.System.Data.DataColumn
        
        Private columnQuarter As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dbo_RepairData"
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
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RepairedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepaired
            End Get
        End Property
        
    End Class
    
End Class
