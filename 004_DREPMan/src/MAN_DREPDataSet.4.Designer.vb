Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_Actl2MstrNIINDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_Actl2MstrNIINRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dbo_Actl2MstrNIINRow
            Get
                Return CType(Me.Rows(index),dbo_Actl2MstrNIINRow)
            End Get
        End Property
        
        Public Event dbo_Actl2MstrNIINRowChanging As dbo_Actl2MstrNIINRowChangeEventHandler
        
        Public Event dbo_Actl2MstrNIINRowChanged As dbo_Actl2MstrNIINRowChangeEventHandler
        
        Public Event dbo_Actl2MstrNIINRowDeleting As dbo_Actl2MstrNIINRowChangeEventHandler
        
        Public Event dbo_Actl2MstrNIINRowDeleted As dbo_Actl2MstrNIINRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddbo_Actl2MstrNIINRow(ByVal row As dbo_Actl2MstrNIINRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddbo_Actl2MstrNIINRow(ByVal Actl_NIIN As String, ByVal Mstr_NIIN As String, ByVal InS_NIIN As String, ByVal OOU_Code As String, ByVal JumpTo_Code As String) As dbo_Actl2MstrNIINRow
            Dim rowdbo_Actl2MstrNIINRow As dbo_Actl2MstrNIINRow = CType(Me.NewRow,dbo_Actl2MstrNIINRow)
            Dim columnValuesArray() As Object = New Object() {Actl_NIIN, Mstr_NIIN, InS_NIIN, OOU_Code, JumpTo_Code}
            rowdbo_Actl2MstrNIINRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdbo_Actl2MstrNIINRow)
            Return rowdbo_Actl2MstrNIINRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dbo_Actl2MstrNIINDataTable = CType(MyBase.Clone,dbo_Actl2MstrNIINDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dbo_Actl2MstrNIINDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnActl_NIIN = MyBase.Columns("Actl_NIIN")
            Me.columnMstr_NIIN = MyBase.Columns("Mstr_NIIN")
            Me.columnInS_NIIN = MyBase.Columns("InS_NIIN")
            Me.columnOOU_Code = MyBase.Columns("OOU_Code")
            Me.columnJumpTo_Code = MyBase.Columns("JumpTo_Code")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnActl_NIIN = New Global.System.Data.DataColumn("Actl_NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActl_NIIN)
            Me.columnMstr_NIIN = New Global.System.Data.DataColumn("Mstr_NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMstr_NIIN)
            Me.columnInS_NIIN = New Global.System.Data.DataColumn("InS_NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInS_NIIN)
            Me.columnOOU_Code = New Global.System.Data.DataColumn("OOU_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOOU_Code)
            Me.columnJumpTo_Code = New Global.System.Data.DataColumn("JumpTo_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJumpTo_Code)
            Me.columnActl_NIIN.AllowDBNull = false
            Me.columnActl_NIIN.MaxLength = 9
            Me.columnMstr_NIIN.AllowDBNull = false
            Me.columnMstr_NIIN.MaxLength = 9
            Me.columnInS_NIIN.AllowDBNull = false
            Me.columnInS_NIIN.MaxLength = 9
            Me.columnOOU_Code.MaxLength = 3
            Me.columnJumpTo_Code.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdbo_Actl2MstrNIINRow() As dbo_Actl2MstrNIINRow
            Return CType(Me.NewRow,dbo_Actl2MstrNIINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dbo_Actl2MstrNIINRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dbo_Actl2MstrNIINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dbo_Actl2MstrNIINRowChangedEvent) Is Nothing) Then
                RaiseEvent dbo_Actl2MstrNIINRowChanged(Me, New dbo_Actl2MstrNIINRowChangeEvent(CType(e.Row,dbo_Actl2MstrNIINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dbo_Actl2MstrNIINRowChangingEvent) Is Nothing) Then
                RaiseEvent dbo_Actl2MstrNIINRowChanging(Me, New dbo_Actl2MstrNIINRowChangeEvent(CType(e.Row,dbo_Actl2MstrNIINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dbo_Actl2MstrNIINRowDeletedEvent) Is Nothing) Then
                RaiseEvent dbo_Actl2MstrNIINRowDeleted(Me, New dbo_Actl2MstrNIINRowChangeEvent(CType(e.Row,dbo_Actl2MstrNIINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dbo_Actl2MstrNIINRowDeletingEvent) Is Nothing) Then
                RaiseEvent dbo_Actl2MstrNIINRowDeleting(Me, New dbo_Actl2MstrNIINRowChangeEvent(CType(e.Row,dbo_Actl2MstrNIINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedbo_Actl2MstrNIINRow(ByVal row As dbo_Actl2MstrNIINRow)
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
            attribute2.FixedValue = "dbo_Actl2MstrNIINDataTable"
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
    Public Class dbo_ApplicationDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_ApplicationDataRow)
        
        Private columnNIIN As Global.System.Data.DataColumn
        
        Private columnMDS As Global.System.Data.DataColumn
        
        Private columnQPA As Global.System.Data.DataColumn
        
        Private columnApplicationPercent As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dbo_ApplicationData"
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
        Public ReadOnly Property MDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMDS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQPA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApplicationPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplicationPercent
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dbo_ApplicationDataRow
            Get
                Return CType(Me.Rows(index),dbo_ApplicationDataRow)
            End Get
        End Property
        
        Public Event dbo_ApplicationDataRowChanging As dbo_ApplicationDataRowChangeEventHandler
        
        Public Event dbo_ApplicationDataRowChanged As dbo_ApplicationDataRowChangeEventHandler
        
        Public Event dbo_ApplicationDataRowDeleting As dbo_ApplicationDataRowChangeEventHandler
        
        Public Event dbo_ApplicationDataRowDeleted As dbo_ApplicationDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddbo_ApplicationDataRow(ByVal row As dbo_ApplicationDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddbo_ApplicationDataRow(ByVal NIIN As String, ByVal MDS As String, ByVal QPA As Integer, ByVal ApplicationPercent As Integer) As dbo_ApplicationDataRow
            Dim rowdbo_ApplicationDataRow As dbo_ApplicationDataRow = CType(Me.NewRow,dbo_ApplicationDataRow)
            Dim columnValuesArray() As Object = New Object() {NIIN, MDS, QPA, ApplicationPercent}
            rowdbo_ApplicationDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdbo_ApplicationDataRow)
            Return rowdbo_ApplicationDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dbo_ApplicationDataDataTable = CType(MyBase.Clone,dbo_ApplicationDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dbo_ApplicationDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIIN = MyBase.Columns("NIIN")
            Me.columnMDS = MyBase.Columns("MDS")
            Me.columnQPA = MyBase.Columns("QPA")
            Me.columnApplicationPercent = MyBase.Columns("ApplicationPercent")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIIN = New Global.System.Data.DataColumn("NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIIN)
            Me.columnMDS = New Global.System.Data.DataColumn("MDS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDS)
            Me.columnQPA = New Global.System.Data.DataColumn("QPA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQPA)
            Me.columnApplicationPercent = New Global.System.Data.DataColumn("ApplicationPercent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicationPercent)
            Me.columnNIIN.AllowDBNull = false
            Me.columnNIIN.MaxLength = 9
            Me.columnMDS.AllowDBNull = false
            Me.columnMDS.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdbo_ApplicationDataRow() As dbo_ApplicationDataRow
            Return CType(Me.NewRow,dbo_ApplicationDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dbo_ApplicationDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dbo_ApplicationDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dbo_ApplicationDataRowChangedEvent) Is Nothing) Then
                RaiseEvent dbo_ApplicationDataRowChanged(Me, New dbo_ApplicationDataRowChangeEvent(CType(e.Row,dbo_ApplicationDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dbo_ApplicationDataRowChangingEvent) Is Nothing) Then
                RaiseEvent dbo_ApplicationDataRowChanging(Me, New dbo_ApplicationDataRowChangeEvent(CType(e.Row,dbo_ApplicationDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dbo_ApplicationDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent dbo_ApplicationDataRowDeleted(Me, New dbo_ApplicationDataRowChangeEvent(CType(e.Row,dbo_ApplicationDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dbo_ApplicationDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent dbo_ApplicationDataRowDeleting(Me, New dbo_ApplicationDataRowChangeEvent(CType(e.Row,dbo_ApplicationDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedbo_ApplicationDataRow(ByVal row As dbo_ApplicationDataRow)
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
            attribute2.FixedValue = "dbo_ApplicationDataDataTable"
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
    
End Class
