Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Select_Airframe_by_NIINDataTable
        Inherits Global.System.Data.TypedTableBase(Of Select_Airframe_by_NIINRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Select_Airframe_by_NIINRow
            Get
                Return CType(Me.Rows(index),Select_Airframe_by_NIINRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSelect_Airframe_by_NIINRow(ByVal row As Select_Airframe_by_NIINRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSelect_Airframe_by_NIINRow(ByVal NIIN As String, ByVal MDS As String) As Select_Airframe_by_NIINRow
            Dim rowSelect_Airframe_by_NIINRow As Select_Airframe_by_NIINRow = CType(Me.NewRow,Select_Airframe_by_NIINRow)
            Dim columnValuesArray() As Object = New Object() {NIIN, MDS}
            rowSelect_Airframe_by_NIINRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSelect_Airframe_by_NIINRow)
            Return rowSelect_Airframe_by_NIINRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Select_Airframe_by_NIINDataTable = CType(MyBase.Clone,Select_Airframe_by_NIINDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Select_Airframe_by_NIINDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIIN = MyBase.Columns("NIIN")
            Me.columnMDS = MyBase.Columns("MDS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIIN = New Global.System.Data.DataColumn("NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIIN)
            Me.columnMDS = New Global.System.Data.DataColumn("MDS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDS)
            Me.columnNIIN.AllowDBNull = false
            Me.columnNIIN.MaxLength = 9
            Me.columnMDS.AllowDBNull = false
            Me.columnMDS.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSelect_Airframe_by_NIINRow() As Select_Airframe_by_NIINRow
            Return CType(Me.NewRow,Select_Airframe_by_NIINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Select_Airframe_by_NIINRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Select_Airframe_by_NIINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Select_Airframe_by_NIINRowChangedEvent) Is Nothing) Then
                RaiseEvent Select_Airframe_by_NIINRowChanged(Me, New Select_Airframe_by_NIINRowChangeEvent(CType(e.Row,Select_Airframe_by_NIINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Select_Airframe_by_NIINRowChangingEvent) Is Nothing) Then
                RaiseEvent Select_Airframe_by_NIINRowChanging(Me, New Select_Airframe_by_NIINRowChangeEvent(CType(e.Row,Select_Airframe_by_NIINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Select_Airframe_by_NIINRowDeletedEvent) Is Nothing) Then
                RaiseEvent Select_Airframe_by_NIINRowDeleted(Me, New Select_Airframe_by_NIINRowChangeEvent(CType(e.Row,Select_Airframe_by_NIINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Select_Airframe_by_NIINRowDeletingEvent) Is Nothing) Then
                RaiseEvent Select_Airframe_by_NIINRowDeleting(Me, New Select_Airframe_by_NIINRowChangeEvent(CType(e.Row,Select_Airframe_by_NIINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSelect_Airframe_by_NIINRow(ByVal row As Select_Airframe_by_NIINRow)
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
            attribute2.FixedValue = "Select_Airframe_by_NIINDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class colors_tableRow
        Inherits Global.System.Data.DataRow
        
        Private tablecolors_table As colors_tableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecolors_table = CType(Me.Table,colors_tableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Color() As String
            Get
                Try 
                    Return CType(Me(Me.tablecolors_table.ColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color' in table 'colors_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecolors_table.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorNull() As Boolean
            Return Me.IsNull(Me.tablecolors_table.ColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorNull()
            Me(Me.tablecolors_table.ColorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dateRow
        Inherits Global.System.Data.DataRow
        
        Private tabledate As dateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledate = CType(Me.Table,dateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field1() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledate.Field1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field1' in table 'date' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledate.Field1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Qtr() As String
            Get
                Try 
                    Return CType(Me(Me.tabledate.Current_QtrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Current Qtr' in table 'date' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledate.Current_QtrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Month() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledate.Current_MonthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Current Month' in table 'date' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledate.Current_MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastValidated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledate.LastValidatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastValidated' in table 'date' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledate.LastValidatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField1Null() As Boolean
            Return Me.IsNull(Me.tabledate.Field1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField1Null()
            Me(Me.tabledate.Field1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrent_QtrNull() As Boolean
            Return Me.IsNull(Me.tabledate.Current_QtrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrent_QtrNull()
            Me(Me.tabledate.Current_QtrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrent_MonthNull() As Boolean
            Return Me.IsNull(Me.tabledate.Current_MonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrent_MonthNull()
            Me(Me.tabledate.Current_MonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastValidatedNull() As Boolean
            Return Me.IsNull(Me.tabledate.LastValidatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastValidatedNull()
            Me(Me.tabledate.LastValidatedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dbo_Actl2MstrNIINRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbo_Actl2MstrNIIN As dbo_Actl2MstrNIINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledbo_Actl2MstrNIIN = CType(Me.Table,dbo_Actl2MstrNIINDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Actl_NIIN() As String
            Get
                Return CType(Me(Me.tabledbo_Actl2MstrNIIN.Actl_NIINColumn),String)
            End Get
            Set
                Me(Me.tabledbo_Actl2MstrNIIN.Actl_NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mstr_NIIN() As String
            Get
                Return CType(Me(Me.tabledbo_Actl2MstrNIIN.Mstr_NIINColumn),String)
            End Get
            Set
                Me(Me.tabledbo_Actl2MstrNIIN.Mstr_NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InS_NIIN() As String
            Get
                Return CType(Me(Me.tabledbo_Actl2MstrNIIN.InS_NIINColumn),String)
            End Get
            Set
                Me(Me.tabledbo_Actl2MstrNIIN.InS_NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OOU_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_Actl2MstrNIIN.OOU_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OOU_Code' in table 'dbo_Actl2MstrNIIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_Actl2MstrNIIN.OOU_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JumpTo_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_Actl2MstrNIIN.JumpTo_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JumpTo_Code' in table 'dbo_Actl2MstrNIIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_Actl2MstrNIIN.JumpTo_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOOU_CodeNull() As Boolean
            Return Me.IsNull(Me.tabledbo_Actl2MstrNIIN.OOU_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOOU_CodeNull()
            Me(Me.tabledbo_Actl2MstrNIIN.OOU_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJumpTo_CodeNull() As Boolean
            Return Me.IsNull(Me.tabledbo_Actl2MstrNIIN.JumpTo_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJumpTo_CodeNull()
            Me(Me.tabledbo_Actl2MstrNIIN.JumpTo_CodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dbo_ApplicationDataRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbo_ApplicationData As dbo_ApplicationDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledbo_ApplicationData = CType(Me.Table,dbo_ApplicationDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIIN() As String
            Get
                Return CType(Me(Me.tabledbo_ApplicationData.NIINColumn),String)
            End Get
            Set
                Me(Me.tabledbo_ApplicationData.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MDS() As String
            Get
                Return CType(Me(Me.tabledbo_ApplicationData.MDSColumn),String)
            End Get
            Set
                Me(Me.tabledbo_ApplicationData.MDSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QPA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_ApplicationData.QPAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QPA' in table 'dbo_ApplicationData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_ApplicationData.QPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApplicationPercent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_ApplicationData.ApplicationPercentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplicationPercent' in table 'dbo_ApplicationData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_ApplicationData.ApplicationPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQPANull() As Boolean
            Return Me.IsNull(Me.tabledbo_ApplicationData.QPAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQPANull()
            Me(Me.tabledbo_ApplicationData.QPAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApplicationPercentNull() As Boolean
            Return Me.IsNull(Me.tabledbo_ApplicationData.ApplicationPercentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApplicationPercentNull()
            Me(Me.tabledbo_ApplicationData.ApplicationPercentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dbo_CatalogDataItemDataRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbo_CatalogDataItemData As dbo_CatalogDataItemDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledbo_CatalogDataItemData = CType(Me.Table,dbo_CatalogDataItemDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALC() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_CatalogDataItemData.ALCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALC' in table 'dbo_CatalogDataItemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_CatalogDataItemData.ALCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FSC() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_CatalogDataItemData.FSCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FSC' in table 'dbo_CatalogDataItemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_CatalogDataItemData.FSCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
