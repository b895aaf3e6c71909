Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class switchboard_itemsDataTable
        Inherits Global.System.Data.TypedTableBase(Of switchboard_itemsRow)
        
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
        Public ReadOnly Property SwitchboardIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSwitchboardID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArgumentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArgument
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As switchboard_itemsRow
            Get
                Return CType(Me.Rows(index),switchboard_itemsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addswitchboard_itemsRow(ByVal row As switchboard_itemsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addswitchboard_itemsRow(ByVal SwitchboardID As Integer, ByVal ItemNumber As Short, ByVal ItemText As String, ByVal Command As Short, ByVal Argument As String) As switchboard_itemsRow
            Dim rowswitchboard_itemsRow As switchboard_itemsRow = CType(Me.NewRow,switchboard_itemsRow)
            Dim columnValuesArray() As Object = New Object() {SwitchboardID, ItemNumber, ItemText, Command, Argument}
            rowswitchboard_itemsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowswitchboard_itemsRow)
            Return rowswitchboard_itemsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySwitchboardIDItemNumber(ByVal SwitchboardID As Integer, ByVal ItemNumber As Short) As switchboard_itemsRow
            Return CType(Me.Rows.Find(New Object() {SwitchboardID, ItemNumber}),switchboard_itemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As switchboard_itemsDataTable = CType(MyBase.Clone,switchboard_itemsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New switchboard_itemsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSwitchboardID = MyBase.Columns("SwitchboardID")
            Me.columnItemNumber = MyBase.Columns("ItemNumber")
            Me.columnItemText = MyBase.Columns("ItemText")
            Me.columnCommand = MyBase.Columns("Command")
            Me.columnArgument = MyBase.Columns("Argument")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSwitchboardID = New Global.System.Data.DataColumn("SwitchboardID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwitchboardID)
            Me.columnItemNumber = New Global.System.Data.DataColumn("ItemNumber", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNumber)
            Me.columnItemText = New Global.System.Data.DataColumn("ItemText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemText)
            Me.columnCommand = New Global.System.Data.DataColumn("Command", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommand)
            Me.columnArgument = New Global.System.Data.DataColumn("Argument", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArgument)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSwitchboardID, Me.columnItemNumber}, true))
            Me.columnSwitchboardID.AllowDBNull = false
            Me.columnItemNumber.AllowDBNull = false
            Me.columnItemText.MaxLength = 255
            Me.columnArgument.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newswitchboard_itemsRow() As switchboard_itemsRow
            Return CType(Me.NewRow,switchboard_itemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New switchboard_itemsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(switchboard_itemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.switchboard_itemsRowChangedEvent) Is Nothing) Then
                RaiseEvent switchboard_itemsRowChanged(Me, New switchboard_itemsRowChangeEvent(CType(e.Row,switchboard_itemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.switchboard_itemsRowChangingEvent) Is Nothing) Then
                RaiseEvent switchboard_itemsRowChanging(Me, New switchboard_itemsRowChangeEvent(CType(e.Row,switchboard_itemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.switchboard_itemsRowDeletedEvent) Is Nothing) Then
                RaiseEvent switchboard_itemsRowDeleted(Me, New switchboard_itemsRowChangeEvent(CType(e.Row,switchboard_itemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.switchboard_itemsRowDeletingEvent) Is Nothing) Then
                RaiseEvent switchboard_itemsRowDeleting(Me, New switchboard_itemsRowChangeEvent(CType(e.Row,switchboard_itemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeswitchboard_itemsRow(ByVal row As switchboard_itemsRow)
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
            attribute2.FixedValue = "switchboard_itemsDataTable"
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
    Partial Public Class targetsDataTable
        Inherits Global.System.Data.TypedTableBase(Of targetsRow)
        
        Private columnShop As Global.System.Data.DataColumn
        
        Private columnPSSDs As Global.System.Data.DataColumn
        
        Private _columnCNTL_NR As Global.System.Data.DataColumn
        
        Private columnFSC As Global.System.Data.DataColumn
        
        Private columnNIIN As Global.System.Data.DataColumn
        
        Private columnMMAC As Global.System.Data.DataColumn
        
        Private columnNoun As Global.System.Data.DataColumn
        
        Private columnBO_Tot As Global.System.Data.DataColumn
        
        Private columnG019C As Global.System.Data.DataColumn
        
        Private columnQDR As Global.System.Data.DataColumn
        
        Private _columnBO_5_QDR As Global.System.Data.DataColumn
        
        Private columnEXP_Goal As Global.System.Data.DataColumn
        
        Private columnTarget As Global.System.Data.DataColumn
        
        Private columnSSMA_TimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "targets"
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
        Public ReadOnly Property PSSDsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSSDs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _CNTL_NRColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCNTL_NR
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
        Public ReadOnly Property MMACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMMAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NounColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BO_TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBO_Tot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G019CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG019C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _BO_5_QDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBO_5_QDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXP_GoalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXP_Goal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TargetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarget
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As targetsRow
            Get
                Return CType(Me.Rows(index),targetsRow)
            End Get
        End Property
        
        Public Event targetsRowChanging As targetsRowChangeEventHandler
        
        Public Event targetsRowChanged As targetsRowChangeEventHandler
        
        Public Event targetsRowDeleting As targetsRowChangeEventHandler
        
        Public Event targetsRowDeleted As targetsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtargetsRow(ByVal row As targetsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtargetsRow(ByVal Shop As String, ByVal PSSDs As String, ByVal _CNTL_NR As String, ByVal FSC As String, ByVal NIIN As String, ByVal MMAC As String, ByVal Noun As String, ByVal BO_Tot As Double, ByVal G019C As Double, ByVal QDR As Double, ByVal _BO_5_QDR As Double, ByVal EXP_Goal As Double, ByVal Target As Double, ByVal SSMA_TimeStamp() As Byte) As targetsRow
            Dim rowtargetsRow As targetsRow = CType(Me.NewRow,targetsRow)
            Dim columnValuesArray() As Object = New Object() {Shop, PSSDs, _CNTL_NR, FSC, NIIN, MMAC, Noun, BO_Tot, G019C, QDR, _BO_5_QDR, EXP_Goal, Target, SSMA_TimeStamp}
            rowtargetsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtargetsRow)
            Return rowtargetsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As targetsDataTable = CType(MyBase.Clone,targetsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New targetsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnShop = MyBase.Columns("Shop")
            Me.columnPSSDs = MyBase.Columns("PSSDs")
            Me._columnCNTL_NR = MyBase.Columns("CNTL-NR")
            Me.columnFSC = MyBase.Columns("FSC")
            Me.columnNIIN = MyBase.Columns("NIIN")
            Me.columnMMAC = MyBase.Columns("MMAC")
            Me.columnNoun = MyBase.Columns("Noun")
            Me.columnBO_Tot = MyBase.Columns("BO_Tot")
            Me.columnG019C = MyBase.Columns("G019C")
            Me.columnQDR = MyBase.Columns("QDR")
            Me._columnBO_5_QDR = MyBase.Columns("BO/5+QDR")
            Me.columnEXP_Goal = MyBase.Columns("EXP_Goal")
            Me.columnTarget = MyBase.Columns("Target")
            Me.columnSSMA_TimeStamp = MyBase.Columns("SSMA_TimeStamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnShop = New Global.System.Data.DataColumn("Shop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShop)
            Me.columnPSSDs = New Global.System.Data.DataColumn("PSSDs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSSDs)
            Me._columnCNTL_NR = New Global.System.Data.DataColumn("CNTL-NR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCNTL_NR.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCNTL_NR")
            Me._columnCNTL_NR.ExtendedProperties.Add("Generator_UserColumnName", "CNTL-NR")
            MyBase.Columns.Add(Me._columnCNTL_NR)
            Me.columnFSC = New Global.System.Data.DataColumn("FSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSC)
            Me.columnNIIN = New Global.System.Data.DataColumn("NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIIN)
            Me.columnMMAC = New Global.System.Data.DataColumn("MMAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMMAC)
            Me.columnNoun = New Global.System.Data.DataColumn("Noun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoun)
            Me.columnBO_Tot = New Global.System.Data.DataColumn("BO_Tot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBO_Tot)
            Me.columnG019C = New Global.System.Data.DataColumn("G019C", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG019C)
            Me.columnQDR = New Global.System.Data.DataColumn("QDR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQDR)
            Me._columnBO_5_QDR = New Global.System.Data.DataColumn("BO/5+QDR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnBO_5_QDR.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBO_5_QDR")
            Me._columnBO_5_QDR.ExtendedProperties.Add("Generator_UserColumnName", "BO/5+QDR")
            MyBase.Columns.Add(Me._columnBO_5_QDR)
            Me.columnEXP_Goal = New Global.System.Data.DataColumn("EXP_Goal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_Goal)
            Me.columnTarget = New Global.System.Data.DataColumn("Target", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarget)
            Me.columnSSMA_TimeStamp = New Global.System.Data.DataColumn("SSMA_TimeStamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSMA_TimeStamp)
            Me.columnShop.MaxLength = 255
            Me.columnPSSDs.MaxLength = 255
            Me._columnCNTL_NR.MaxLength = 255
            Me.columnFSC.MaxLength = 255
            Me.columnNIIN.MaxLength = 255
            Me.columnMMAC.MaxLength = 255
            Me.columnNoun.MaxLength = 255
            Me.columnSSMA_TimeStamp.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtargetsRow() As targetsRow
            Return CType(Me.NewRow,targetsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New targetsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(targetsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.targetsRowChangedEvent) Is Nothing) Then
                RaiseEvent targetsRowChanged(Me, New targetsRowChangeEvent(CType(e.Row,targetsRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
