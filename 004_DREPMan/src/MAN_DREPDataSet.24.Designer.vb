Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class count_subsDataTable
        Inherits Global.System.Data.TypedTableBase(Of count_subsRow)
        
        Private columnMstr_NIIN As Global.System.Data.DataColumn
        
        Private columnActl_NIIN As Global.System.Data.DataColumn
        
        Private columnCountOfMstr_NIIN As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "count subs"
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
        Public ReadOnly Property Mstr_NIINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMstr_NIIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Actl_NIINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActl_NIIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountOfMstr_NIINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountOfMstr_NIIN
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As count_subsRow
            Get
                Return CType(Me.Rows(index),count_subsRow)
            End Get
        End Property
        
        Public Event count_subsRowChanging As count_subsRowChangeEventHandler
        
        Public Event count_subsRowChanged As count_subsRowChangeEventHandler
        
        Public Event count_subsRowDeleting As count_subsRowChangeEventHandler
        
        Public Event count_subsRowDeleted As count_subsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcount_subsRow(ByVal row As count_subsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcount_subsRow(ByVal Mstr_NIIN As String, ByVal Actl_NIIN As String, ByVal CountOfMstr_NIIN As Integer) As count_subsRow
            Dim rowcount_subsRow As count_subsRow = CType(Me.NewRow,count_subsRow)
            Dim columnValuesArray() As Object = New Object() {Mstr_NIIN, Actl_NIIN, CountOfMstr_NIIN}
            rowcount_subsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcount_subsRow)
            Return rowcount_subsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As count_subsDataTable = CType(MyBase.Clone,count_subsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New count_subsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMstr_NIIN = MyBase.Columns("Mstr_NIIN")
            Me.columnActl_NIIN = MyBase.Columns("Actl_NIIN")
            Me.columnCountOfMstr_NIIN = MyBase.Columns("CountOfMstr_NIIN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMstr_NIIN = New Global.System.Data.DataColumn("Mstr_NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMstr_NIIN)
            Me.columnActl_NIIN = New Global.System.Data.DataColumn("Actl_NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActl_NIIN)
            Me.columnCountOfMstr_NIIN = New Global.System.Data.DataColumn("CountOfMstr_NIIN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountOfMstr_NIIN)
            Me.columnMstr_NIIN.MaxLength = 9
            Me.columnActl_NIIN.MaxLength = 9
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcount_subsRow() As count_subsRow
            Return CType(Me.NewRow,count_subsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New count_subsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(count_subsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent count_subsRowChanged(Me, New count_subsRowChangeEvent(CType(e.Row,count_subsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent count_subsRowChanging(Me, New count_subsRowChangeEvent(CType(e.Row,count_subsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent count_subsRowDeleted(Me, New count_subsRowChangeEvent(CType(e.Row,count_subsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent count_subsRowDeleting(Me, New count_subsRowChangeEvent(CType(e.Row,count_subsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecount_subsRow(ByVal row As count_subsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As MAN_DREPDataSet = New MAN_DREPDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "count_subsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class MTAA_BO_BURNDOWN_DATADataTable
        Inherits Global.System.Data.TypedTableBase(Of MTAA_BO_BURNDOWN_DATARow)
        
        Private columnShop As Global.System.Data.DataColumn
        
        Private _columnCntrl_ As Global.System.Data.DataColumn
        
        Private columnFSC As Global.System.Data.DataColumn
        
        Private columnNIIN As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnNoun As Global.System.Data.DataColumn
        
        Private columnMICAP As Global.System.Data.DataColumn
        
        Private columnJCS As Global.System.Data.DataColumn
        
        Private columnTotal_BO As Global.System.Data.DataColumn
        
        Private columnA_Cond As Global.System.Data.DataColumn
        
        Private columnZ_cond As Global.System.Data.DataColumn
        
        Private columnF_Cond As Global.System.Data.DataColumn
        
        Private columnOWO As Global.System.Data.DataColumn
        
        Private columnProd As Global.System.Data.DataColumn
        
        Private columnCarc As Global.System.Data.DataColumn
        
        Private columnParts As Global.System.Data.DataColumn
        
        Private columnHours As Global.System.Data.DataColumn
        
        Private columnFunds As Global.System.Data.DataColumn
        
        Private columnORG As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnPHONE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MTAA BO BURNDOWN DATA"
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
        Public ReadOnly Property ShopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Cntrl_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnCntrl_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NounColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MICAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMICAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JCSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJCS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Total_BOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_BO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_CondColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Cond
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Z_condColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZ_cond
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_CondColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_Cond
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OWOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOWO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CarcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FundsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MTAA_BO_BURNDOWN_DATARow
            Get
                Return CType(Me.Rows(index),MTAA_BO_BURNDOWN_DATARow)
            End Get
        End Property
        
        Public Event MTAA_BO_BURNDOWN_DATARowChanging As MTAA_BO_BURNDOWN_DATARowChangeEventHandler
        
        Public Event MTAA_BO_BURNDOWN_DATARowChanged As MTAA_BO_BURNDOWN_DATARowChangeEventHandler
        
        Public Event MTAA_BO_BURNDOWN_DATARowDeleting As MTAA_BO_BURNDOWN_DATARowChangeEventHandler
        
        Public Event MTAA_BO_BURNDOWN_DATARowDeleted As MTAA_BO_BURNDOWN_DATARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMTAA_BO_BURNDOWN_DATARow(ByVal row As MTAA_BO_BURNDOWN_DATARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMTAA_BO_BURNDOWN_DATARow(ByVal Shop As String, ByVal _Cntrl_ As String, ByVal FSC As String, ByVal NIIN As String, ByVal MC As String, ByVal Noun As String, ByVal MICAP As Integer, ByVal JCS As Integer, ByVal Total_BO As Integer, ByVal A_Cond As Integer, ByVal Z_cond As Integer, ByVal F_Cond As Integer, ByVal OWO As Integer, ByVal Prod As Integer, ByVal Carc As String, ByVal Parts As String, ByVal Hours As String, ByVal Funds As String, ByVal ORG As String, ByVal NAME As String, ByVal PHONE As String) As MTAA_BO_BURNDOWN_DATARow
            Dim rowMTAA_BO_BURNDOWN_DATARow As MTAA_BO_BURNDOWN_DATARow = CType(Me.NewRow,MTAA_BO_BURNDOWN_DATARow)
            Dim columnValuesArray() As Object = New Object() {Shop, _Cntrl_, FSC, NIIN, MC, Noun, MICAP, JCS, Total_BO, A_Cond, Z_cond, F_Cond, OWO, Prod, Carc, Parts, Hours, Funds, ORG, NAME, PHONE}
            rowMTAA_BO_BURNDOWN_DATARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMTAA_BO_BURNDOWN_DATARow)
            Return rowMTAA_BO_BURNDOWN_DATARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MTAA_BO_BURNDOWN_DATADataTable = CType(MyBase.Clone,MTAA_BO_BURNDOWN_DATADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MTAA_BO_BURNDOWN_DATADataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnShop = MyBase.Columns("Shop")
            Me._columnCntrl_ = MyBase.Columns("Cntrl#")
            Me.columnFSC = MyBase.Columns("FSC")
            Me.columnNIIN = MyBase.Columns("NIIN")
            Me.columnMC = MyBase.Columns("MC")
            Me.columnNoun = MyBase.Columns("Noun")
            Me.columnMICAP = MyBase.Columns("MICAP")
            Me.columnJCS = MyBase.Columns("JCS")
            Me.columnTotal_BO = MyBase.Columns("Total BO")
            Me.columnA_Cond = MyBase.Columns("A Cond")
            Me.columnZ_cond = MyBase.Columns("Z cond")
            Me.columnF_Cond = MyBase.Columns("F Cond")
            Me.columnOWO = MyBase.Columns("OWO")
            Me.columnProd = MyBase.Columns("Prod")
            Me.columnCarc = MyBase.Columns("Carc")
            Me.columnParts = MyBase.Columns("Parts")
            Me.columnHours = MyBase.Columns("Hours")
            Me.columnFunds = MyBase.Columns("Funds")
            Me.columnORG = MyBase.Columns("ORG")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnPHONE = MyBase.Columns("PHONE")
        End Sub
        
    End Class
    
End Class
