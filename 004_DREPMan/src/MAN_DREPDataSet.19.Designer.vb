Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class past_repairDataTable
        Inherits Global.System.Data.TypedTableBase(Of past_repairRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.past_repairRowChangingEvent) Is Nothing) Then
                RaiseEvent past_repairRowChanging(Me, New past_repairRowChangeEvent(CType(e.Row,past_repairRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.past_repairRowDeletedEvent) Is Nothing) Then
                RaiseEvent past_repairRowDeleted(Me, New past_repairRowChangeEvent(CType(e.Row,past_repairRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.past_repairRowDeletingEvent) Is Nothing) Then
                RaiseEvent past_repairRowDeleting(Me, New past_repairRowChangeEvent(CType(e.Row,past_repairRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub Removepast_repairRow(ByVal row As past_repairRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
            attribute2.FixedValue = "past_repairDataTable"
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
    Partial Public Class problems_tableDataTable
        Inherits Global.System.Data.TypedTableBase(Of problems_tableRow)
        
        Private columnniin As Global.System.Data.DataColumn
        
        Private columnP_N As Global.System.Data.DataColumn
        
        Private columnTMS As Global.System.Data.DataColumn
        
        Private columnForecast As Global.System.Data.DataColumn
        
        Private columnCont_forecast As Global.System.Data.DataColumn
        
        Private columnAct_FD As Global.System.Data.DataColumn
        
        Private columnAWP_F As Global.System.Data.DataColumn
        
        Private columnContract_OWO As Global.System.Data.DataColumn
        
        Private columnParts_Problem As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnCont_Prod As Global.System.Data.DataColumn
        
        Private columnEquip_1 As Global.System.Data.DataColumn
        
        Private columnEquip_2 As Global.System.Data.DataColumn
        
        Private columnEquip_3 As Global.System.Data.DataColumn
        
        Private columnEquip_4 As Global.System.Data.DataColumn
        
        Private columnEquip_5 As Global.System.Data.DataColumn
        
        Private columnEquip_6 As Global.System.Data.DataColumn
        
        Private columnPersonnel As Global.System.Data.DataColumn
        
        Private columncontract_cri As Global.System.Data.DataColumn
        
        Private _columnI_S As Global.System.Data.DataColumn
        
        Private columnAwp_G As Global.System.Data.DataColumn
        
        Private columnAWP_Days As Global.System.Data.DataColumn
        
        Private columnSSMA_TimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "problems_table"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property niinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnniin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property P_NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_N
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property TMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property ForecastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForecast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property Cont_forecastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCont_forecast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property Act_FDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_FD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property AWP_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWP_F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property Contract_OWOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContract_OWO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property Parts_ProblemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParts_Problem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property Cont_ProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCont_Prod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property Equip_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property Equip_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property Equip_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property Equip_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property Equip_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property Equip_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquip_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property PersonnelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonnel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property contract_criColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontract_cri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property _I_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnI_S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property Awp_GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAwp_G
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property AWP_DaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWP_Days
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property SSMA_TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSMA_TimeStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As problems_tableRow
            Get
                Return CType(Me.Rows(index),problems_tableRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event problems_tableRowChanging As problems_tableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event problems_tableRowChanged As problems_tableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event problems_tableRowDeleting As problems_tableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event problems_tableRowDeleted As problems_tableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Sub Addproblems_tableRow(ByVal row As problems_tableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function Addproblems_tableRow( _
                    ByVal niin As String,  _
                    ByVal P_N As String,  _
                    ByVal TMS As String,  _
                    ByVal Forecast As String,  _
                    ByVal Cont_forecast As String,  _
                    ByVal Act_FD As Double,  _
                    ByVal AWP_F As Double,  _
                    ByVal Contract_OWO As Integer,  _
                    ByVal Parts_Problem As String,  _
                    ByVal Other As String,  _
                    ByVal Cont_Prod As Double,  _
                    ByVal Equip_1 As String,  _
                    ByVal Equip_2 As String,  _
                    ByVal Equip_3 As String,  _
                    ByVal Equip_4 As String,  _
                    ByVal Equip_5 As String,  _
                    ByVal Equip_6 As String,  _
                    ByVal Personnel As String,  _
                    ByVal contract_cri As Integer,  _
                    ByVal _I_S As String,  _
                    ByVal Awp_G As Integer,  _
                    ByVal AWP_Days As Integer,  _
                    ByVal SSMA_TimeStamp() As Byte) As problems_tableRow
            Dim rowproblems_tableRow As problems_tableRow = CType(Me.NewRow,problems_tableRow)
            Dim columnValuesArray() As Object = New Object() {niin, P_N, TMS, Forecast, Cont_forecast, Act_FD, AWP_F, Contract_OWO, Parts_Problem, Other, Cont_Prod, Equip_1, Equip_2, Equip_3, Equip_4, Equip_5, Equip_6, Personnel, contract_cri, _I_S, Awp_G, AWP_Days, SSMA_TimeStamp}
            rowproblems_tableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowproblems_tableRow)
            Return rowproblems_tableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As problems_tableDataTable = CType(MyBase.Clone,problems_tableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New problems_tableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnniin = MyBase.Columns("niin")
            Me.columnP_N = MyBase.Columns("P_N")
            Me.columnTMS = MyBase.Columns("TMS")
            Me.columnForecast = MyBase.Columns("Forecast")
            Me.columnCont_forecast = MyBase.Columns("Cont_forecast")
            Me.columnAct_FD = MyBase.Columns("Act_FD")
            Me.columnAWP_F = MyBase.Columns("AWP_F")
            Me.columnContract_OWO = MyBase.Columns("Contract_OWO")
            Me.columnParts_Problem = MyBase.Columns("Parts Problem")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnCont_Prod = MyBase.Columns("Cont_Prod")
            Me.columnEquip_1 = MyBase.Columns("Equip 1")
            Me.columnEquip_2 = MyBase.Columns("Equip 2")
            Me.columnEquip_3 = MyBase.Columns("Equip 3")
            Me.columnEquip_4 = MyBase.Columns("Equip 4")
            Me.columnEquip_5 = MyBase.Columns("Equip 5")
            Me.columnEquip_6 = MyBase.Columns("Equip 6")
            Me.columnPersonnel = MyBase.Columns("Personnel")
            Me.columncontract_cri = MyBase.Columns("contract_cri")
            Me._columnI_S = MyBase.Columns("I&S")
            Me.columnAwp_G = MyBase.Columns("Awp_G")
            Me.columnAWP_Days = MyBase.Columns("AWP Days")
            Me.columnSSMA_TimeStamp = MyBase.Columns("SSMA_TimeStamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnniin = New Global.System.Data.DataColumn("niin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnniin)
            Me.columnP_N = New Global.System.Data.DataColumn("P_N", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_N)
            Me.columnTMS = New Global.System.Data.DataColumn("TMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMS)
            Me.columnForecast = New Global.System.Data.DataColumn("Forecast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForecast)
            Me.columnCont_forecast = New Global.System.Data.DataColumn("Cont_forecast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCont_forecast)
            Me.columnAct_FD = New Global.System.Data.DataColumn("Act_FD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAct_FD)
            Me.columnAWP_F = New Global.System.Data.DataColumn("AWP_F", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWP_F)
            Me.columnContract_OWO = New Global.System.Data.DataColumn("Contract_OWO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContract_OWO)
            Me.columnParts_Problem = New Global.System.Data.DataColumn("Parts Problem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParts_Problem)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnCont_Prod = New Global.System.Data.DataColumn("Cont_Prod", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCont_Prod)
            Me.columnEquip_1 = New Global.System.Data.DataColumn("Equip 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip_1)
            Me.columnEquip_2 = New Global.System.Data.DataColumn("Equip 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip_2)
            Me.columnEquip_3 = New Global.System.Data.DataColumn("Equip 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip_3)
            Me.columnEquip_4 = New Global.System.Data.DataColumn("Equip 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip_4)
            Me.columnEquip_5 = New Global.System.Data.DataColumn("Equip 5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip_5)
            Me.columnEquip_6 = New Global.System.Data.DataColumn("Equip 6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquip_6)
            Me.columnPersonnel = New Global.System.Data.DataColumn("Personnel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonnel)
            Me.columncontract_cri = New Global.System.Data.DataColumn("contract_cri", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontract_cri)
            Me._columnI_S = New Global.System.Data.DataColumn("I&S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnI_S.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnI_S")
            Me._columnI_S.ExtendedProperties.Add("Generator_UserColumnName", "I&S")
            MyBase.Columns.Add(Me._columnI_S)
            Me.columnAwp_G = New Global.System.Data.DataColumn("Awp_G", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAwp_G)
            Me.columnAWP_Days = New Global.System.Data.DataColumn("AWP Days", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWP_Days)
            Me.columnSSMA_TimeStamp = New Global.System.Data.DataColumn("SSMA_TimeStamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSMA_TimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnniin}, false))
            Me.columnniin.Unique = true
            Me.columnniin.MaxLength = 255
            Me.columnP_N.MaxLength = 255
            Me.columnTMS.MaxLength = 255
            Me.columnForecast.MaxLength = 255
            Me.columnCont_forecast.MaxLength = 50
            Me.columnParts_Problem.MaxLength = 255
            Me.columnOther.MaxLength = 2147483647
            Me.columnEquip_1.MaxLength = 255
            Me.columnEquip_2.MaxLength = 255
            Me.columnEquip_3.MaxLength = 255
            Me.columnEquip_4.MaxLength = 255
            Me.columnEquip_5.MaxLength = 255
            Me.columnEquip_6.MaxLength = 255
            Me.columnPersonnel.MaxLength = 50
            Me._columnI_S.MaxLength = 150
            Me.columnSSMA_TimeStamp.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function Newproblems_tableRow() As problems_tableRow
            Return CType(Me.NewRow,problems_tableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New problems_tableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(problems_tableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.problems_tableRowChangedEvent) Is Nothing) Then
                RaiseEvent problems_tableRowChanged(Me, New problems_tableRowChangeEvent(CType(e.Row,problems_tableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.problems_tableRowChangingEvent) Is Nothing) Then
                RaiseEvent problems_tableRowChanging(Me, New problems_tableRowChangeEvent(CType(e.Row,problems_tableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.problems_tableRowDeletedEvent) Is Nothing) Then
                RaiseEvent problems_tableRowDeleted(Me, New problems_tableRowChangeEvent(CType(e.Row,problems_tableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.problems_tableRowDeletingEvent) Is Nothing) Then
                RaiseEvent problems_tableRowDeleting(Me, New problems_tableRowChangeEvent(CType(e.Row,problems_tableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub Removeproblems_tableRow(ByVal row As problems_tableRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
