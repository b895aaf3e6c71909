Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_requisitionDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_requisitionRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dbo_requisitionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dbo_requisitionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dbo_requisitionRowChangedEvent) Is Nothing) Then
                RaiseEvent dbo_requisitionRowChanged(Me, New dbo_requisitionRowChangeEvent(CType(e.Row,dbo_requisitionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dbo_requisitionRowChangingEvent) Is Nothing) Then
                RaiseEvent dbo_requisitionRowChanging(Me, New dbo_requisitionRowChangeEvent(CType(e.Row,dbo_requisitionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dbo_requisitionRowDeletedEvent) Is Nothing) Then
                RaiseEvent dbo_requisitionRowDeleted(Me, New dbo_requisitionRowChangeEvent(CType(e.Row,dbo_requisitionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dbo_requisitionRowDeletingEvent) Is Nothing) Then
                RaiseEvent dbo_requisitionRowDeleting(Me, New dbo_requisitionRowChangeEvent(CType(e.Row,dbo_requisitionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedbo_requisitionRow(ByVal row As dbo_requisitionRow)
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
            attribute2.FixedValue = "dbo_requisitionDataTable"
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
                            
                            Do While ((s1.Position <> s1.Length) _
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
    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dbo_spt_resultsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_spt_resultsRow)
        
        Private columnNIIN As Global.System.Data.DataColumn
        
        Private columnrow_index As Global.System.Data.DataColumn
        
        Private columnpdn As Global.System.Data.DataColumn
        
        Private columnprob_repair As Global.System.Data.DataColumn
        
        Private columnrepair_res_code As Global.System.Data.DataColumn
        
        Private columnpap As Global.System.Data.DataColumn
        
        Private columncarc_avail As Global.System.Data.DataColumn
        
        Private columnparts_avail As Global.System.Data.DataColumn
        
        Private columnhours_avail As Global.System.Data.DataColumn
        
        Private columnfunds_avail As Global.System.Data.DataColumn
        
        Private columnrepair_cost As Global.System.Data.DataColumn
        
        Private columnrepair_hours As Global.System.Data.DataColumn
        
        Private columnsort_value As Global.System.Data.DataColumn
        
        Private columnboa_seq As Global.System.Data.DataColumn
        
        Private columnboa_priority_code As Global.System.Data.DataColumn
        
        Private columnboa_document_date As Global.System.Data.DataColumn
        
        Private columnitem_count As Global.System.Data.DataColumn
        
        Private columnbuffer_hours_avail As Global.System.Data.DataColumn
        
        Private columnslimm_pap As Global.System.Data.DataColumn
        
        Private columnsos_alc As Global.System.Data.DataColumn
        
        Private columnsor_alc As Global.System.Data.DataColumn
        
        Private columnDateDataPulled As Global.System.Data.DataColumn
        
        Private columnSSMA_TimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dbo_spt_results"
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
        Public ReadOnly Property NIINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property row_indexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrow_index
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pdnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpdn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prob_repairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprob_repair
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property repair_res_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepair_res_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property papColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property carc_availColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncarc_avail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property parts_availColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparts_avail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hours_availColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhours_avail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property funds_availColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfunds_avail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property repair_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepair_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property repair_hoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepair_hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sort_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsort_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boa_seqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboa_seq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boa_priority_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboa_priority_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boa_document_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboa_document_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property item_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitem_count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property buffer_hours_availColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbuffer_hours_avail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property slimm_papColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnslimm_pap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sos_alcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsos_alc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sor_alcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsor_alc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateDataPulledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateDataPulled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSMA_TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSMA_TimeStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dbo_spt_resultsRow
            Get
                Return CType(Me.Rows(index),dbo_spt_resultsRow)
            End Get
        End Property
        
        Public Event dbo_spt_resultsRowChanging As dbo_spt_resultsRowChangeEventHandler
        
        Public Event dbo_spt_resultsRowChanged As dbo_spt_resultsRowChangeEventHandler
        
        Public Event dbo_spt_resultsRowDeleting As dbo_spt_resultsRowChangeEventHandler
        
        Public Event dbo_spt_resultsRowDeleted As dbo_spt_resultsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddbo_spt_resultsRow(ByVal row As dbo_spt_resultsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddbo_spt_resultsRow( _
                    ByVal NIIN As String,  _
                    ByVal row_index As Integer,  _
                    ByVal pdn As String,  _
                    ByVal prob_repair As Single,  _
                    ByVal repair_res_code As String,  _
                    ByVal pap As Single,  _
                    ByVal carc_avail As String,  _
                    ByVal parts_avail As String,  _
                    ByVal hours_avail As String,  _
                    ByVal funds_avail As String,  _
                    ByVal repair_cost As Single,  _
                    ByVal repair_hours As Single,  _
                    ByVal sort_value As Double,  _
                    ByVal boa_seq As String,  _
                    ByVal boa_priority_code As String,  _
                    ByVal boa_document_date As String,  _
                    ByVal item_count As Integer,  _
                    ByVal buffer_hours_avail As String,  _
                    ByVal slimm_pap As Single,  _
                    ByVal sos_alc As String,  _
                    ByVal sor_alc As String,  _
                    ByVal DateDataPulled As Date,  _
                    ByVal SSMA_TimeStamp() As Byte) As dbo_spt_resultsRow
            Dim rowdbo_spt_resultsRow As dbo_spt_resultsRow = CType(Me.NewRow,dbo_spt_resultsRow)
            Dim columnValuesArray() As Object = New Object() {NIIN, row_index, pdn, prob_repair, repair_res_code, pap, carc_avail, parts_avail, hours_avail, funds_avail, repair_cost, repair_hours, sort_value, boa_seq, boa_priority_code, boa_document_date, item_count, buffer_hours_avail, slimm_pap, sos_alc, sor_alc, DateDataPulled, SSMA_TimeStamp}
            rowdbo_spt_resultsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdbo_spt_resultsRow)
            Return rowdbo_spt_resultsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dbo_spt_resultsDataTable = CType(MyBase.Clone,dbo_spt_resultsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dbo_spt_resultsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIIN = MyBase.Columns("NIIN")
            Me.columnrow_index = MyBase.Columns("row_index")
            Me.columnpdn = MyBase.Columns("pdn")
            Me.columnprob_repair = MyBase.Columns("prob_repair")
            Me.columnrepair_res_code = MyBase.Columns("repair_res_code")
            Me.columnpap = MyBase.Columns("pap")
            Me.columncarc_avail = MyBase.Columns("carc_avail")
            Me.columnparts_avail = MyBase.Columns("parts_avail")
            Me.columnhours_avail = MyBase.Columns("hours_avail")
            Me.columnfunds_avail = MyBase.Columns("funds_avail")
            Me.columnrepair_cost = MyBase.Columns("repair_cost")
            Me.columnrepair_hours = MyBase.Columns("repair_hours")
            Me.columnsort_value = MyBase.Columns("sort_value")
            Me.columnboa_seq = MyBase.Columns("boa_seq")
            Me.columnboa_priority_code = MyBase.Columns("boa_priority_code")
            Me.columnboa_document_date = MyBase.Columns("boa_document_date")
            Me.columnitem_count = MyBase.Columns("item_count")
            Me.columnbuffer_hours_avail = MyBase.Columns("buffer_hours_avail")
            Me.columnslimm_pap = MyBase.Columns("slimm_pap")
            Me.columnsos_alc = MyBase.Columns("sos_alc")
            Me.columnsor_alc = MyBase.Columns("sor_alc")
            Me.columnDateDataPulled = MyBase.Columns("DateDataPulled")
            Me.columnSSMA_TimeStamp = MyBase.Columns("SSMA_TimeStamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIIN = New Global.System.Data.DataColumn("NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIIN)
            Me.columnrow_index = New Global.System.Data.DataColumn("row_index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrow_index)
            Me.columnpdn = New Global.System.Data.DataColumn("pdn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpdn)
            Me.columnprob_repair = New Global.System.Data.DataColumn("prob_repair", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprob_repair)
            Me.columnrepair_res_code = New Global.System.Data.DataColumn("repair_res_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepair_res_code)
            Me.columnpap = New Global.System.Data.DataColumn("pap", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpap)
            Me.columncarc_avail = New Global.System.Data.DataColumn("carc_avail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarc_avail)
            Me.columnparts_avail = New Global.System.Data.DataColumn("parts_avail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparts_avail)
            Me.columnhours_avail = New Global.System.Data.DataColumn("hours_avail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhours_avail)
            Me.columnfunds_avail = New Global.System.Data.DataColumn("funds_avail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfunds_avail)
            Me.columnrepair_cost = New Global.System.Data.DataColumn("repair_cost", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepair_cost)
            Me.columnrepair_hours = New Global.System.Data.DataColumn("repair_hours", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepair_hours)
            Me.columnsort_value = New Global.System.Data.DataColumn("sort_value", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsort_value)
            Me.columnboa_seq = New Global.System.Data.DataColumn("boa_seq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboa_seq)
            Me.columnboa_priority_code = New Global.System.Data.DataColumn("boa_priority_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboa_priority_code)
            Me.columnboa_document_date = New Global.System.Data.DataColumn("boa_document_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboa_document_date)
            Me.columnitem_count = New Global.System.Data.DataColumn("item_count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem_count)
            Me.columnbuffer_hours_avail = New Global.System.Data.DataColumn("buffer_hours_avail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbuffer_hours_avail)
            Me.columnslimm_pap = New Global.System.Data.DataColumn("slimm_pap", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslimm_pap)
            Me.columnsos_alc = New Global.System.Data.DataColumn("sos_alc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsos_alc)
            Me.columnsor_alc = New Global.System.Data.DataColumn("sor_alc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsor_alc)
            Me.columnDateDataPulled = New Global.System.Data.DataColumn("DateDataPulled", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateDataPulled)
            Me.columnSSMA_TimeStamp = New Global.System.Data.DataColumn("SSMA_TimeStamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSMA_TimeStamp)
            Me.columnNIIN.AllowDBNull = false
            Me.columnNIIN.MaxLength = 9
            Me.columnpdn.MaxLength = 6
            Me.columnrepair_res_code.MaxLength = 8
            Me.columncarc_avail.MaxLength = 1
            Me.columnparts_avail.MaxLength = 1
            Me.columnhours_avail.MaxLength = 1
            Me.columnfunds_avail.MaxLength = 1
            Me.columnboa_seq.MaxLength = 2
            Me.columnboa_priority_code.MaxLength = 3
            Me.columnboa_document_date.MaxLength = 4
            Me.columnbuffer_hours_avail.MaxLength = 1
            Me.columnsos_alc.MaxLength = 2
            Me.columnsor_alc.MaxLength = 2
            Me.columnSSMA_TimeStamp.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdbo_spt_resultsRow() As dbo_spt_resultsRow
            Return CType(Me.NewRow,dbo_spt_resultsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dbo_spt_resultsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dbo_spt_resultsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dbo_spt_resultsRowChangedEvent) Is Nothing) Then
                RaiseEvent dbo_spt_resultsRowChanged(Me, New dbo_spt_resultsRowChangeEvent(CType(e.Row,dbo_spt_resultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dbo_spt_resultsRowChangingEvent) Is Nothing) Then
                RaiseEvent dbo_spt_resultsRowChanging(Me, New dbo_spt_resultsRowChangeEvent(CType(e.Row,dbo_spt_resultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dbo_spt_resultsRowDeletedEvent) Is Nothing) Then
                RaiseEvent dbo_spt_resultsRowDeleted(Me, New dbo_spt_resultsRowChangeEvent(CType(e.Row,dbo_spt_resultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dbo_spt_resultsRowDeletingEvent) Is Nothing) Then
                RaiseEvent dbo_spt_resultsRowDeleting(Me, New dbo_spt_resultsRowChangeEvent(CType(e.Row,dbo_spt_resultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedbo_spt_resultsRow(ByVal row As dbo_spt_resultsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
