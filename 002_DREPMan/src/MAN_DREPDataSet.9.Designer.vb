Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_MasterQueryTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_MasterQueryTableRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdbo_MasterQueryTableRow() As dbo_MasterQueryTableRow
            Return CType(Me.NewRow,dbo_MasterQueryTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dbo_MasterQueryTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dbo_MasterQueryTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dbo_MasterQueryTableRowChangedEvent) Is Nothing) Then
                RaiseEvent dbo_MasterQueryTableRowChanged(Me, New dbo_MasterQueryTableRowChangeEvent(CType(e.Row,dbo_MasterQueryTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dbo_MasterQueryTableRowChangingEvent) Is Nothing) Then
                RaiseEvent dbo_MasterQueryTableRowChanging(Me, New dbo_MasterQueryTableRowChangeEvent(CType(e.Row,dbo_MasterQueryTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dbo_MasterQueryTableRowDeletedEvent) Is Nothing) Then
                RaiseEvent dbo_MasterQueryTableRowDeleted(Me, New dbo_MasterQueryTableRowChangeEvent(CType(e.Row,dbo_MasterQueryTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dbo_MasterQueryTableRowDeletingEvent) Is Nothing) Then
                RaiseEvent dbo_MasterQueryTableRowDeleting(Me, New dbo_MasterQueryTableRowChangeEvent(CType(e.Row,dbo_MasterQueryTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedbo_MasterQueryTableRow(ByVal row As dbo_MasterQueryTableRow)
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
            attribute2.FixedValue = "dbo_MasterQueryTableDataTable"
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
    Public Class dbo_nsn_niin_id_xrefDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_nsn_niin_id_xrefRow)
        
        Private columnnsn As Global.System.Data.DataColumn
        
        Private columnniin_id As Global.System.Data.DataColumn
        
        Private columnleast_preferred_nsn As Global.System.Data.DataColumn
        
        Private columntime_stamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dbo_nsn_niin_id_xref"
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
        Public ReadOnly Property nsnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnsn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property niin_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnniin_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property least_preferred_nsnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleast_preferred_nsn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property time_stampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_stamp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dbo_nsn_niin_id_xrefRow
            Get
                Return CType(Me.Rows(index),dbo_nsn_niin_id_xrefRow)
            End Get
        End Property
        
        Public Event dbo_nsn_niin_id_xrefRowChanging As dbo_nsn_niin_id_xrefRowChangeEventHandler
        
        Public Event dbo_nsn_niin_id_xrefRowChanged As dbo_nsn_niin_id_xrefRowChangeEventHandler
        
        Public Event dbo_nsn_niin_id_xrefRowDeleting As dbo_nsn_niin_id_xrefRowChangeEventHandler
        
        Public Event dbo_nsn_niin_id_xrefRowDeleted As dbo_nsn_niin_id_xrefRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddbo_nsn_niin_id_xrefRow(ByVal row As dbo_nsn_niin_id_xrefRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddbo_nsn_niin_id_xrefRow(ByVal nsn As String, ByVal niin_id As Integer, ByVal least_preferred_nsn As String, ByVal time_stamp As Date) As dbo_nsn_niin_id_xrefRow
            Dim rowdbo_nsn_niin_id_xrefRow As dbo_nsn_niin_id_xrefRow = CType(Me.NewRow,dbo_nsn_niin_id_xrefRow)
            Dim columnValuesArray() As Object = New Object() {nsn, niin_id, least_preferred_nsn, time_stamp}
            rowdbo_nsn_niin_id_xrefRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdbo_nsn_niin_id_xrefRow)
            Return rowdbo_nsn_niin_id_xrefRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBynsn(ByVal nsn As String) As dbo_nsn_niin_id_xrefRow
            Return CType(Me.Rows.Find(New Object() {nsn}),dbo_nsn_niin_id_xrefRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dbo_nsn_niin_id_xrefDataTable = CType(MyBase.Clone,dbo_nsn_niin_id_xrefDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dbo_nsn_niin_id_xrefDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnsn = MyBase.Columns("nsn")
            Me.columnniin_id = MyBase.Columns("niin_id")
            Me.columnleast_preferred_nsn = MyBase.Columns("least_preferred_nsn")
            Me.columntime_stamp = MyBase.Columns("time_stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnnsn = New Global.System.Data.DataColumn("nsn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnsn)
            Me.columnniin_id = New Global.System.Data.DataColumn("niin_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnniin_id)
            Me.columnleast_preferred_nsn = New Global.System.Data.DataColumn("least_preferred_nsn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleast_preferred_nsn)
            Me.columntime_stamp = New Global.System.Data.DataColumn("time_stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_stamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnsn}, true))
            Me.columnnsn.AllowDBNull = false
            Me.columnnsn.Unique = true
            Me.columnnsn.MaxLength = 15
            Me.columnniin_id.AllowDBNull = false
            Me.columnleast_preferred_nsn.AllowDBNull = false
            Me.columnleast_preferred_nsn.MaxLength = 15
            Me.columntime_stamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdbo_nsn_niin_id_xrefRow() As dbo_nsn_niin_id_xrefRow
            Return CType(Me.NewRow,dbo_nsn_niin_id_xrefRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dbo_nsn_niin_id_xrefRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dbo_nsn_niin_id_xrefRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dbo_nsn_niin_id_xrefRowChangedEvent) Is Nothing) Then
                RaiseEvent dbo_nsn_niin_id_xrefRowChanged(Me, New dbo_nsn_niin_id_xrefRowChangeEvent(CType(e.Row,dbo_nsn_niin_id_xrefRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dbo_nsn_niin_id_xrefRowChangingEvent) Is Nothing) Then
                RaiseEvent dbo_nsn_niin_id_xrefRowChanging(Me, New dbo_nsn_niin_id_xrefRowChangeEvent(CType(e.Row,dbo_nsn_niin_id_xrefRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dbo_nsn_niin_id_xrefRowDeletedEvent) Is Nothing) Then
                RaiseEvent dbo_nsn_niin_id_xrefRowDeleted(Me, New dbo_nsn_niin_id_xrefRowChangeEvent(CType(e.Row,dbo_nsn_niin_id_xrefRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dbo_nsn_niin_id_xrefRowDeletingEvent) Is Nothing) Then
                RaiseEvent dbo_nsn_niin_id_xrefRowDeleting(Me, New dbo_nsn_niin_id_xrefRowChangeEvent(CType(e.Row,dbo_nsn_niin_id_xrefRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedbo_nsn_niin_id_xrefRow(ByVal row As dbo_nsn_niin_id_xrefRow)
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
            attribute2.FixedValue = "dbo_nsn_niin_id_xrefDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dbo_part_depotDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_part_depotRow)
        
        Private columnNIIN As Global.System.Data.DataColumn
        
        Private columnsor_alc As Global.System.Data.DataColumn
        
        Private columnrepair_cost As Global.System.Data.DataColumn
        
        Private columnstock_09 As Global.System.Data.DataColumn
        
        Private columnstock_0a As Global.System.Data.DataColumn
        
        Private columnsvc_due_in As Global.System.Data.DataColumn
        
        Private columnretro_due_in As Global.System.Data.DataColumn
        
        Private columncndmn_pct As Global.System.Data.DataColumn
        
        Private columncarc_on_hand As Global.System.Data.DataColumn
        
        Private columnk_condition As Global.System.Data.DataColumn
        
        Private columng_condition As Global.System.Data.DataColumn
        
        Private columny_condition As Global.System.Data.DataColumn
        
        Private columnz_condition As Global.System.Data.DataColumn
        
        Private columnowo_inducted As Global.System.Data.DataColumn
        
        Private columnawm_inducted As Global.System.Data.DataColumn
        
        Private columnunsvc_due_in As Global.System.Data.DataColumn
        
        Private columnrepair_res_code As Global.System.Data.DataColumn
        
        Private columnrepair_hours As Global.System.Data.DataColumn
        
        Private columnworking_level As Global.System.Data.DataColumn
        
        Private columnw_level As Global.System.Data.DataColumn
        
        Private columnais_rep_requirement As Global.System.Data.DataColumn
        
        Private columntime_stamp As Global.System.Data.DataColumn
        
        Private columnsos_alc As Global.System.Data.DataColumn
        
        Private columnSSMA_TimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dbo_part_depot"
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
        Public ReadOnly Property sor_alcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsor_alc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property repair_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepair_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stock_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stock_0aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_0a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property svc_due_inColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsvc_due_in
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property retro_due_inColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnretro_due_in
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cndmn_pctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncndmn_pct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property carc_on_handColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncarc_on_hand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property k_conditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk_condition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property g_conditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columng_condition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property y_conditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columny_condition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property z_conditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnz_condition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property owo_inductedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnowo_inducted
            End Get
        End Property
        
    End Class
    
End Class
