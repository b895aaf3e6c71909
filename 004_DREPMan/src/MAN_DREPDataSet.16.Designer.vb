Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_spt_resultsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_spt_resultsRow)
        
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
            attribute2.FixedValue = "dbo_spt_resultsDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class dbo_tblDataDatesDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_tblDataDatesRow)
        
        Private columnRIDES_Date As Global.System.Data.DataColumn
        
        Private columnOC_Date As Global.System.Data.DataColumn
        
        Private columnOO_Date As Global.System.Data.DataColumn
        
        Private columnSA_Date As Global.System.Data.DataColumn
        
        Private columnWR_Date As Global.System.Data.DataColumn
        
        Private columnMaxMICAPDate As Global.System.Data.DataColumn
        
        Private columnCurrentQTR As Global.System.Data.DataColumn
        
        Private columnGetOff As Global.System.Data.DataColumn
        
        Private columnMsg As Global.System.Data.DataColumn
        
        Private columnHelpMsg As Global.System.Data.DataColumn
        
        Private columnFlagDefinition As Global.System.Data.DataColumn
        
        Private columnNewGetOff As Global.System.Data.DataColumn
        
        Private columnmsgFlag As Global.System.Data.DataColumn
        
        Private columnFlagMsg As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        Private columnWWW As Global.System.Data.DataColumn
        
        Private columnSSMA_TimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dbo_tblDataDates"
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
        Public ReadOnly Property RIDES_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIDES_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OC_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOC_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OO_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOO_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WR_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWR_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxMICAPDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxMICAPDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurrentQTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrentQTR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GetOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGetOff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MsgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HelpMsgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHelpMsg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlagDefinitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlagDefinition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NewGetOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewGetOff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property msgFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmsgFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlagMsgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlagMsg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WWWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWWW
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dbo_tblDataDatesRow
            Get
                Return CType(Me.Rows(index),dbo_tblDataDatesRow)
            End Get
        End Property
        
        Public Event dbo_tblDataDatesRowChanging As dbo_tblDataDatesRowChangeEventHandler
        
        Public Event dbo_tblDataDatesRowChanged As dbo_tblDataDatesRowChangeEventHandler
        
        Public Event dbo_tblDataDatesRowDeleting As dbo_tblDataDatesRowChangeEventHandler
        
        Public Event dbo_tblDataDatesRowDeleted As dbo_tblDataDatesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddbo_tblDataDatesRow(ByVal row As dbo_tblDataDatesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddbo_tblDataDatesRow(ByVal RIDES_Date As Date, ByVal OC_Date As Date, ByVal OO_Date As Date, ByVal SA_Date As Date, ByVal WR_Date As Date, ByVal MaxMICAPDate As String, ByVal CurrentQTR As String, ByVal GetOff As Boolean, ByVal Msg As String, ByVal HelpMsg As String, ByVal FlagDefinition As String, ByVal NewGetOff As Boolean, ByVal msgFlag As Boolean, ByVal FlagMsg As String, ByVal Password As Boolean, ByVal WWW As String, ByVal SSMA_TimeStamp() As Byte) As dbo_tblDataDatesRow
            Dim rowdbo_tblDataDatesRow As dbo_tblDataDatesRow = CType(Me.NewRow,dbo_tblDataDatesRow)
            Dim columnValuesArray() As Object = New Object() {RIDES_Date, OC_Date, OO_Date, SA_Date, WR_Date, MaxMICAPDate, CurrentQTR, GetOff, Msg, HelpMsg, FlagDefinition, NewGetOff, msgFlag, FlagMsg, Password, WWW, SSMA_TimeStamp}
            rowdbo_tblDataDatesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdbo_tblDataDatesRow)
            Return rowdbo_tblDataDatesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRIDES_Date(ByVal RIDES_Date As Date) As dbo_tblDataDatesRow
            Return CType(Me.Rows.Find(New Object() {RIDES_Date}),dbo_tblDataDatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dbo_tblDataDatesDataTable = CType(MyBase.Clone,dbo_tblDataDatesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dbo_tblDataDatesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRIDES_Date = MyBase.Columns("RIDES_Date")
            Me.columnOC_Date = MyBase.Columns("OC_Date")
            Me.columnOO_Date = MyBase.Columns("OO_Date")
            Me.columnSA_Date = MyBase.Columns("SA_Date")
            Me.columnWR_Date = MyBase.Columns("WR_Date")
            Me.columnMaxMICAPDate = MyBase.Columns("MaxMICAPDate")
            Me.columnCurrentQTR = MyBase.Columns("CurrentQTR")
            Me.columnGetOff = MyBase.Columns("GetOff")
            Me.columnMsg = MyBase.Columns("Msg")
            Me.columnHelpMsg = MyBase.Columns("HelpMsg")
            Me.columnFlagDefinition = MyBase.Columns("FlagDefinition")
            Me.columnNewGetOff = MyBase.Columns("NewGetOff")
            Me.columnmsgFlag = MyBase.Columns("msgFlag")
            Me.columnFlagMsg = MyBase.Columns("FlagMsg")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnWWW = MyBase.Columns("WWW")
            Me.columnSSMA_TimeStamp = MyBase.Columns("SSMA_TimeStamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRIDES_Date = New Global.System.Data.DataColumn("RIDES_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIDES_Date)
            Me.columnOC_Date = New Global.System.Data.DataColumn("OC_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC_Date)
            Me.columnOO_Date = New Global.System.Data.DataColumn("OO_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOO_Date)
            Me.columnSA_Date = New Global.System.Data.DataColumn("SA_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_Date)
            Me.columnWR_Date = New Global.System.Data.DataColumn("WR_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWR_Date)
            Me.columnMaxMICAPDate = New Global.System.Data.DataColumn("MaxMICAPDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxMICAPDate)
            Me.columnCurrentQTR = New Global.System.Data.DataColumn("CurrentQTR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentQTR)
            Me.columnGetOff = New Global.System.Data.DataColumn("GetOff", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGetOff)
            Me.columnMsg = New Global.System.Data.DataColumn("Msg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg)
            Me.columnHelpMsg = New Global.System.Data.DataColumn("HelpMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHelpMsg)
            Me.columnFlagDefinition = New Global.System.Data.DataColumn("FlagDefinition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagDefinition)
            Me.columnNewGetOff = New Global.System.Data.DataColumn("NewGetOff", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewGetOff)
            Me.columnmsgFlag = New Global.System.Data.DataColumn("msgFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmsgFlag)
            Me.columnFlagMsg = New Global.System.Data.DataColumn("FlagMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagMsg)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnWWW = New Global.System.Data.DataColumn("WWW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWWW)
            Me.columnSSMA_TimeStamp = New Global.System.Data.DataColumn("SSMA_TimeStamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSMA_TimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRIDES_Date}, true))
            Me.columnRIDES_Date.AllowDBNull = false
            Me.columnRIDES_Date.Unique = true
            Me.columnMaxMICAPDate.MaxLength = 6
            Me.columnCurrentQTR.MaxLength = 4
            Me.columnGetOff.AllowDBNull = false
            Me.columnMsg.MaxLength = 2147483647
            Me.columnHelpMsg.MaxLength = 200
            Me.columnFlagDefinition.MaxLength = 2147483647
            Me.columnNewGetOff.AllowDBNull = false
            Me.columnmsgFlag.AllowDBNull = false
            Me.columnFlagMsg.MaxLength = 2147483647
            Me.columnWWW.MaxLength = 80
            Me.columnSSMA_TimeStamp.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdbo_tblDataDatesRow() As dbo_tblDataDatesRow
            Return CType(Me.NewRow,dbo_tblDataDatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dbo_tblDataDatesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dbo_tblDataDatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dbo_tblDataDatesRowChanged(Me, New dbo_tblDataDatesRowChangeEvent(CType(e.Row,dbo_tblDataDatesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dbo_tblDataDatesRowChanging(Me, New dbo_tblDataDatesRowChangeEvent(CType(e.Row,dbo_tblDataDatesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dbo_tblDataDatesRowDeleted(Me, New dbo_tblDataDatesRowChangeEvent(CType(e.Row,dbo_tblDataDatesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dbo_tblDataDatesRowDeleting(Me, New dbo_tblDataDatesRowChangeEvent(CType(e.Row,dbo_tblDataDatesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedbo_tblDataDatesRow(ByVal row As dbo_tblDataDatesRow)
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
            attribute2.FixedValue = "dbo_tblDataDatesDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LocalDataTable
        Inherits Global.System.Data.TypedTableBase(Of LocalRow)
        
        Private columnShop_Select As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Local"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event LocalRowChanging As LocalRowChangeEventHandler
        
        Public Event LocalRowChanged As LocalRowChangeEventHandler
        
        Public Event LocalRowDeleting As LocalRowChangeEventHandler
        
        Public Event LocalRowDeleted As LocalRowChangeEventHandler
        
    End Class
    
End Class
