Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_part_depotDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_part_depotRow)
        
        Public Event dbo_part_depotRowChanging As dbo_part_depotRowChangeEventHandler
        
        Public Event dbo_part_depotRowChanged As dbo_part_depotRowChangeEventHandler
        
        Public Event dbo_part_depotRowDeleting As dbo_part_depotRowChangeEventHandler
        
        Public Event dbo_part_depotRowDeleted As dbo_part_depotRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property awm_inductedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnawm_inducted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property unsvc_due_inColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunsvc_due_in
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property repair_res_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepair_res_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property repair_hoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepair_hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property working_levelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnworking_level
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property w_levelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnw_level
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ais_rep_requirementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnais_rep_requirement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property time_stampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_stamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sos_alcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsos_alc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dbo_part_depotRow
            Get
                Return CType(Me.Rows(index),dbo_part_depotRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddbo_part_depotRow(ByVal row As dbo_part_depotRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddbo_part_depotRow( _
                    ByVal NIIN As String,  _
                    ByVal sor_alc As String,  _
                    ByVal repair_cost As Single,  _
                    ByVal stock_09 As Integer,  _
                    ByVal stock_0a As Integer,  _
                    ByVal svc_due_in As Integer,  _
                    ByVal retro_due_in As Integer,  _
                    ByVal cndmn_pct As Integer,  _
                    ByVal carc_on_hand As Integer,  _
                    ByVal k_condition As Integer,  _
                    ByVal g_condition As Integer,  _
                    ByVal y_condition As Integer,  _
                    ByVal z_condition As Integer,  _
                    ByVal owo_inducted As Integer,  _
                    ByVal awm_inducted As Integer,  _
                    ByVal unsvc_due_in As Integer,  _
                    ByVal repair_res_code As String,  _
                    ByVal repair_hours As Single,  _
                    ByVal working_level As Integer,  _
                    ByVal w_level As Integer,  _
                    ByVal ais_rep_requirement As Integer,  _
                    ByVal time_stamp As Date,  _
                    ByVal sos_alc As String,  _
                    ByVal SSMA_TimeStamp() As Byte) As dbo_part_depotRow
            Dim rowdbo_part_depotRow As dbo_part_depotRow = CType(Me.NewRow,dbo_part_depotRow)
            Dim columnValuesArray() As Object = New Object() {NIIN, sor_alc, repair_cost, stock_09, stock_0a, svc_due_in, retro_due_in, cndmn_pct, carc_on_hand, k_condition, g_condition, y_condition, z_condition, owo_inducted, awm_inducted, unsvc_due_in, repair_res_code, repair_hours, working_level, w_level, ais_rep_requirement, time_stamp, sos_alc, SSMA_TimeStamp}
            rowdbo_part_depotRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdbo_part_depotRow)
            Return rowdbo_part_depotRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dbo_part_depotDataTable = CType(MyBase.Clone,dbo_part_depotDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dbo_part_depotDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIIN = MyBase.Columns("NIIN")
            Me.columnsor_alc = MyBase.Columns("sor_alc")
            Me.columnrepair_cost = MyBase.Columns("repair_cost")
            Me.columnstock_09 = MyBase.Columns("stock_09")
            Me.columnstock_0a = MyBase.Columns("stock_0a")
            Me.columnsvc_due_in = MyBase.Columns("svc_due_in")
            Me.columnretro_due_in = MyBase.Columns("retro_due_in")
            Me.columncndmn_pct = MyBase.Columns("cndmn_pct")
            Me.columncarc_on_hand = MyBase.Columns("carc_on_hand")
            Me.columnk_condition = MyBase.Columns("k_condition")
            Me.columng_condition = MyBase.Columns("g_condition")
            Me.columny_condition = MyBase.Columns("y_condition")
            Me.columnz_condition = MyBase.Columns("z_condition")
            Me.columnowo_inducted = MyBase.Columns("owo_inducted")
            Me.columnawm_inducted = MyBase.Columns("awm_inducted")
            Me.columnunsvc_due_in = MyBase.Columns("unsvc_due_in")
            Me.columnrepair_res_code = MyBase.Columns("repair_res_code")
            Me.columnrepair_hours = MyBase.Columns("repair_hours")
            Me.columnworking_level = MyBase.Columns("working_level")
            Me.columnw_level = MyBase.Columns("w_level")
            Me.columnais_rep_requirement = MyBase.Columns("ais_rep_requirement")
            Me.columntime_stamp = MyBase.Columns("time_stamp")
            Me.columnsos_alc = MyBase.Columns("sos_alc")
            Me.columnSSMA_TimeStamp = MyBase.Columns("SSMA_TimeStamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIIN = New Global.System.Data.DataColumn("NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIIN)
            Me.columnsor_alc = New Global.System.Data.DataColumn("sor_alc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsor_alc)
            Me.columnrepair_cost = New Global.System.Data.DataColumn("repair_cost", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepair_cost)
            Me.columnstock_09 = New Global.System.Data.DataColumn("stock_09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_09)
            Me.columnstock_0a = New Global.System.Data.DataColumn("stock_0a", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_0a)
            Me.columnsvc_due_in = New Global.System.Data.DataColumn("svc_due_in", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsvc_due_in)
            Me.columnretro_due_in = New Global.System.Data.DataColumn("retro_due_in", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnretro_due_in)
            Me.columncndmn_pct = New Global.System.Data.DataColumn("cndmn_pct", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncndmn_pct)
            Me.columncarc_on_hand = New Global.System.Data.DataColumn("carc_on_hand", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarc_on_hand)
            Me.columnk_condition = New Global.System.Data.DataColumn("k_condition", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk_condition)
            Me.columng_condition = New Global.System.Data.DataColumn("g_condition", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columng_condition)
            Me.columny_condition = New Global.System.Data.DataColumn("y_condition", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columny_condition)
            Me.columnz_condition = New Global.System.Data.DataColumn("z_condition", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnz_condition)
            Me.columnowo_inducted = New Global.System.Data.DataColumn("owo_inducted", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnowo_inducted)
            Me.columnawm_inducted = New Global.System.Data.DataColumn("awm_inducted", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnawm_inducted)
            Me.columnunsvc_due_in = New Global.System.Data.DataColumn("unsvc_due_in", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunsvc_due_in)
            Me.columnrepair_res_code = New Global.System.Data.DataColumn("repair_res_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepair_res_code)
            Me.columnrepair_hours = New Global.System.Data.DataColumn("repair_hours", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepair_hours)
            Me.columnworking_level = New Global.System.Data.DataColumn("working_level", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnworking_level)
            Me.columnw_level = New Global.System.Data.DataColumn("w_level", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnw_level)
            Me.columnais_rep_requirement = New Global.System.Data.DataColumn("ais_rep_requirement", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnais_rep_requirement)
            Me.columntime_stamp = New Global.System.Data.DataColumn("time_stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_stamp)
            Me.columnsos_alc = New Global.System.Data.DataColumn("sos_alc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsos_alc)
            Me.columnSSMA_TimeStamp = New Global.System.Data.DataColumn("SSMA_TimeStamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSMA_TimeStamp)
            Me.columnNIIN.AllowDBNull = false
            Me.columnNIIN.MaxLength = 11
            Me.columnsor_alc.MaxLength = 2
            Me.columnrepair_res_code.MaxLength = 8
            Me.columnsos_alc.MaxLength = 2
            Me.columnSSMA_TimeStamp.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdbo_part_depotRow() As dbo_part_depotRow
            Return CType(Me.NewRow,dbo_part_depotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dbo_part_depotRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dbo_part_depotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dbo_part_depotRowChangedEvent) Is Nothing) Then
                RaiseEvent dbo_part_depotRowChanged(Me, New dbo_part_depotRowChangeEvent(CType(e.Row,dbo_part_depotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dbo_part_depotRowChangingEvent) Is Nothing) Then
                RaiseEvent dbo_part_depotRowChanging(Me, New dbo_part_depotRowChangeEvent(CType(e.Row,dbo_part_depotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dbo_part_depotRowDeletedEvent) Is Nothing) Then
                RaiseEvent dbo_part_depotRowDeleted(Me, New dbo_part_depotRowChangeEvent(CType(e.Row,dbo_part_depotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dbo_part_depotRowDeletingEvent) Is Nothing) Then
                RaiseEvent dbo_part_depotRowDeleting(Me, New dbo_part_depotRowChangeEvent(CType(e.Row,dbo_part_depotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedbo_part_depotRow(ByVal row As dbo_part_depotRow)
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
            attribute2.FixedValue = "dbo_part_depotDataTable"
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
    Partial Public Class dbo_part_descriptionDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_part_descriptionRow)
        
        Private columnniin_id As Global.System.Data.DataColumn
        
        Private columnfsc As Global.System.Data.DataColumn
        
        Private columnniin As Global.System.Data.DataColumn
        
        Private columnmmc As Global.System.Data.DataColumn
        
        Private columnnoun As Global.System.Data.DataColumn
        
        Private columnpart_number As Global.System.Data.DataColumn
        
        Private columnshop_control_num As Global.System.Data.DataColumn
        
        Private columnitem_manager_code As Global.System.Data.DataColumn
        
        Private columnequip_spec_code As Global.System.Data.DataColumn
        
        Private columnpm_spec_code As Global.System.Data.DataColumn
        
        Private columnpctm_mm_div As Global.System.Data.DataColumn
        
        Private columnwrtm_mm_div As Global.System.Data.DataColumn
        
        Private columnfailed_sru_policy As Global.System.Data.DataColumn
        
        Private columnwuc As Global.System.Data.DataColumn
        
        Private columndepot_cyc_time As Global.System.Data.DataColumn
        
        Private columndepot_rpr_limit As Global.System.Data.DataColumn
        
        Private columndmnd_rt_multi As Global.System.Data.DataColumn
        
        Private columnprepos_flag As Global.System.Data.DataColumn
        
        Private columnpap As Global.System.Data.DataColumn
        
        Private columnslimm_pap As Global.System.Data.DataColumn
        
        Private columnspt_max_buffer As Global.System.Data.DataColumn
        
        Private columnpap_default_switch As Global.System.Data.DataColumn
        
        Private columnspt_k_factor As Global.System.Data.DataColumn
        
        Private columnk_default_switch As Global.System.Data.DataColumn
        
        Private columnjon_default_ind As Global.System.Data.DataColumn
        
        Private columnspt_switches As Global.System.Data.DataColumn
        
        Private columntime_stamp As Global.System.Data.DataColumn
        
        Private columnSSMA_TimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dbo_part_description"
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
        Public ReadOnly Property fscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfsc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property niinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnniin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mmcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmmc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nounColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnoun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property part_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpart_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property shop_control_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshop_control_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property item_manager_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitem_manager_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property equip_spec_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnequip_spec_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pm_spec_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpm_spec_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pctm_mm_divColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpctm_mm_div
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wrtm_mm_divColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwrtm_mm_div
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property failed_sru_policyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfailed_sru_policy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wucColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwuc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property depot_cyc_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepot_cyc_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property depot_rpr_limitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepot_rpr_limit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmnd_rt_multiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmnd_rt_multi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prepos_flagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprepos_flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property papColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property slimm_papColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnslimm_pap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property spt_max_bufferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspt_max_buffer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pap_default_switchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpap_default_switch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property spt_k_factorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspt_k_factor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property k_default_switchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk_default_switch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jon_default_indColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjon_default_ind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property spt_switchesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspt_switches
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dbo_part_descriptionRow
            Get
                Return CType(Me.Rows(index),dbo_part_descriptionRow)
            End Get
        End Property
        
        Public Event dbo_part_descriptionRowChanging As dbo_part_descriptionRowChangeEventHandler
        
    End Class
    
End Class
