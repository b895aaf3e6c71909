Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_RepairDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_RepairDataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdditionalRepairQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdditionalRepairQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuarterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuarter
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dbo_RepairDataRow
            Get
                Return CType(Me.Rows(index),dbo_RepairDataRow)
            End Get
        End Property
        
        Public Event dbo_RepairDataRowChanging As dbo_RepairDataRowChangeEventHandler
        
        Public Event dbo_RepairDataRowChanged As dbo_RepairDataRowChangeEventHandler
        
        Public Event dbo_RepairDataRowDeleting As dbo_RepairDataRowChangeEventHandler
        
        Public Event dbo_RepairDataRowDeleted As dbo_RepairDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddbo_RepairDataRow(ByVal row As dbo_RepairDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddbo_RepairDataRow(ByVal _Date As Date, ByVal NIIN As String, ByVal Repaired As Integer, ByVal AdditionalRepairQty As Integer, ByVal Quarter As String) As dbo_RepairDataRow
            Dim rowdbo_RepairDataRow As dbo_RepairDataRow = CType(Me.NewRow,dbo_RepairDataRow)
            Dim columnValuesArray() As Object = New Object() {_Date, NIIN, Repaired, AdditionalRepairQty, Quarter}
            rowdbo_RepairDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdbo_RepairDataRow)
            Return rowdbo_RepairDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNIINQuarter(ByVal NIIN As String, ByVal Quarter As String) As dbo_RepairDataRow
            Return CType(Me.Rows.Find(New Object() {NIIN, Quarter}),dbo_RepairDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dbo_RepairDataDataTable = CType(MyBase.Clone,dbo_RepairDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dbo_RepairDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDate = MyBase.Columns("Date")
            Me.columnNIIN = MyBase.Columns("NIIN")
            Me.columnRepaired = MyBase.Columns("Repaired")
            Me.columnAdditionalRepairQty = MyBase.Columns("AdditionalRepairQty")
            Me.columnQuarter = MyBase.Columns("Quarter")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnNIIN = New Global.System.Data.DataColumn("NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIIN)
            Me.columnRepaired = New Global.System.Data.DataColumn("Repaired", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepaired)
            Me.columnAdditionalRepairQty = New Global.System.Data.DataColumn("AdditionalRepairQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalRepairQty)
            Me.columnQuarter = New Global.System.Data.DataColumn("Quarter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuarter)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNIIN, Me.columnQuarter}, true))
            Me.columnDate.AllowDBNull = false
            Me.columnNIIN.AllowDBNull = false
            Me.columnNIIN.MaxLength = 9
            Me.columnQuarter.AllowDBNull = false
            Me.columnQuarter.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdbo_RepairDataRow() As dbo_RepairDataRow
            Return CType(Me.NewRow,dbo_RepairDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dbo_RepairDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dbo_RepairDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dbo_RepairDataRowChangedEvent) Is Nothing) Then
                RaiseEvent dbo_RepairDataRowChanged(Me, New dbo_RepairDataRowChangeEvent(CType(e.Row,dbo_RepairDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dbo_RepairDataRowChangingEvent) Is Nothing) Then
                RaiseEvent dbo_RepairDataRowChanging(Me, New dbo_RepairDataRowChangeEvent(CType(e.Row,dbo_RepairDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dbo_RepairDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent dbo_RepairDataRowDeleted(Me, New dbo_RepairDataRowChangeEvent(CType(e.Row,dbo_RepairDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dbo_RepairDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent dbo_RepairDataRowDeleting(Me, New dbo_RepairDataRowChangeEvent(CType(e.Row,dbo_RepairDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedbo_RepairDataRow(ByVal row As dbo_RepairDataRow)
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
            attribute2.FixedValue = "dbo_RepairDataDataTable"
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
    Partial Public Class dbo_requisitionDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_requisitionRow)
        
        Private columnsran As Global.System.Data.DataColumn
        
        Private columndocument_num As Global.System.Data.DataColumn
        
        Private columnpriority_code As Global.System.Data.DataColumn
        
        Private columndocument_date As Global.System.Data.DataColumn
        
        Private columnNIIN As Global.System.Data.DataColumn
        
        Private columnproject_code As Global.System.Data.DataColumn
        
        Private columnrdd As Global.System.Data.DataColumn
        
        Private columnquantity As Global.System.Data.DataColumn
        
        Private columnadvice_code As Global.System.Data.DataColumn
        
        Private columntime_stamp As Global.System.Data.DataColumn
        
        Private columnsos_alc As Global.System.Data.DataColumn
        
        Private columnactl_nsn As Global.System.Data.DataColumn
        
        Private columnStack As Global.System.Data.DataColumn
        
        Private columnStack_Cat As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columnSupp_Address As Global.System.Data.DataColumn
        
        Private columnPreposition_Code As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dbo_requisition"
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
        Public ReadOnly Property sranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property document_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocument_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property priority_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpriority_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property document_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocument_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property project_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproject_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrdd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property advice_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadvice_code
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
        Public ReadOnly Property actl_nsnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnactl_nsn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStack
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stack_CatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStack_Cat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Supp_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupp_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Preposition_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreposition_Code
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dbo_requisitionRow
            Get
                Return CType(Me.Rows(index),dbo_requisitionRow)
            End Get
        End Property
        
        Public Event dbo_requisitionRowChanging As dbo_requisitionRowChangeEventHandler
        
        Public Event dbo_requisitionRowChanged As dbo_requisitionRowChangeEventHandler
        
        Public Event dbo_requisitionRowDeleting As dbo_requisitionRowChangeEventHandler
        
        Public Event dbo_requisitionRowDeleted As dbo_requisitionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddbo_requisitionRow(ByVal row As dbo_requisitionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddbo_requisitionRow( _
                    ByVal sran As String,  _
                    ByVal document_num As String,  _
                    ByVal priority_code As String,  _
                    ByVal document_date As Date,  _
                    ByVal NIIN As String,  _
                    ByVal project_code As String,  _
                    ByVal rdd As String,  _
                    ByVal quantity As Integer,  _
                    ByVal advice_code As String,  _
                    ByVal time_stamp As Date,  _
                    ByVal sos_alc As String,  _
                    ByVal actl_nsn As String,  _
                    ByVal Stack As Short,  _
                    ByVal Stack_Cat As String,  _
                    ByVal status As String,  _
                    ByVal Supp_Address As String,  _
                    ByVal Preposition_Code As String) As dbo_requisitionRow
            Dim rowdbo_requisitionRow As dbo_requisitionRow = CType(Me.NewRow,dbo_requisitionRow)
            Dim columnValuesArray() As Object = New Object() {sran, document_num, priority_code, document_date, NIIN, project_code, rdd, quantity, advice_code, time_stamp, sos_alc, actl_nsn, Stack, Stack_Cat, status, Supp_Address, Preposition_Code}
            rowdbo_requisitionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdbo_requisitionRow)
            Return rowdbo_requisitionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dbo_requisitionDataTable = CType(MyBase.Clone,dbo_requisitionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dbo_requisitionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnsran = MyBase.Columns("sran")
            Me.columndocument_num = MyBase.Columns("document_num")
            Me.columnpriority_code = MyBase.Columns("priority_code")
            Me.columndocument_date = MyBase.Columns("document_date")
            Me.columnNIIN = MyBase.Columns("NIIN")
            Me.columnproject_code = MyBase.Columns("project_code")
            Me.columnrdd = MyBase.Columns("rdd")
            Me.columnquantity = MyBase.Columns("quantity")
            Me.columnadvice_code = MyBase.Columns("advice_code")
            Me.columntime_stamp = MyBase.Columns("time_stamp")
            Me.columnsos_alc = MyBase.Columns("sos_alc")
            Me.columnactl_nsn = MyBase.Columns("actl_nsn")
            Me.columnStack = MyBase.Columns("Stack")
            Me.columnStack_Cat = MyBase.Columns("Stack_Cat")
            Me.columnstatus = MyBase.Columns("status")
            Me.columnSupp_Address = MyBase.Columns("Supp_Address")
            Me.columnPreposition_Code = MyBase.Columns("Preposition_Code")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnsran = New Global.System.Data.DataColumn("sran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsran)
            Me.columndocument_num = New Global.System.Data.DataColumn("document_num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocument_num)
            Me.columnpriority_code = New Global.System.Data.DataColumn("priority_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpriority_code)
            Me.columndocument_date = New Global.System.Data.DataColumn("document_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocument_date)
            Me.columnNIIN = New Global.System.Data.DataColumn("NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIIN)
            Me.columnproject_code = New Global.System.Data.DataColumn("project_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproject_code)
            Me.columnrdd = New Global.System.Data.DataColumn("rdd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrdd)
            Me.columnquantity = New Global.System.Data.DataColumn("quantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquantity)
            Me.columnadvice_code = New Global.System.Data.DataColumn("advice_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadvice_code)
            Me.columntime_stamp = New Global.System.Data.DataColumn("time_stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_stamp)
            Me.columnsos_alc = New Global.System.Data.DataColumn("sos_alc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsos_alc)
            Me.columnactl_nsn = New Global.System.Data.DataColumn("actl_nsn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnactl_nsn)
            Me.columnStack = New Global.System.Data.DataColumn("Stack", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStack)
            Me.columnStack_Cat = New Global.System.Data.DataColumn("Stack_Cat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStack_Cat)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columnSupp_Address = New Global.System.Data.DataColumn("Supp_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupp_Address)
            Me.columnPreposition_Code = New Global.System.Data.DataColumn("Preposition_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreposition_Code)
            Me.columnsran.MaxLength = 6
            Me.columndocument_num.MaxLength = 15
            Me.columnpriority_code.MaxLength = 3
            Me.columnNIIN.AllowDBNull = false
            Me.columnNIIN.MaxLength = 9
            Me.columnproject_code.MaxLength = 3
            Me.columnrdd.MaxLength = 3
            Me.columnadvice_code.MaxLength = 2
            Me.columnsos_alc.MaxLength = 2
            Me.columnactl_nsn.MaxLength = 15
            Me.columnStack_Cat.MaxLength = 16
            Me.columnstatus.MaxLength = 2
            Me.columnSupp_Address.MaxLength = 6
            Me.columnPreposition_Code.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdbo_requisitionRow() As dbo_requisitionRow
            Return CType(Me.NewRow,dbo_requisitionRow)
        End Function
        
    End Class
    
End Class
