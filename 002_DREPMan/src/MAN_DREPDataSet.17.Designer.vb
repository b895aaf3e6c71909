Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MTP_masterDataTable
        Inherits Global.System.Data.TypedTableBase(Of MTP_masterRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIIN = New Global.System.Data.DataColumn("NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIIN)
            Me.columnFSC = New Global.System.Data.DataColumn("FSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSC)
            Me.columnNoun = New Global.System.Data.DataColumn("Noun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoun)
            Me.columnMMAC = New Global.System.Data.DataColumn("MMAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMMAC)
            Me.columnSOR = New Global.System.Data.DataColumn("SOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOR)
            Me.columnShop = New Global.System.Data.DataColumn("Shop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShop)
            Me.columnQDR = New Global.System.Data.DataColumn("QDR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQDR)
            Me.columnProd = New Global.System.Data.DataColumn("Prod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProd)
            Me.columnMICAP = New Global.System.Data.DataColumn("MICAP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMICAP)
            Me.columnYBQ = New Global.System.Data.DataColumn("YBQ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYBQ)
            Me.columnBO_Tot = New Global.System.Data.DataColumn("BO_Tot", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBO_Tot)
            Me.columnF_days = New Global.System.Data.DataColumn("F_days", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_days)
            Me.columnAIS_WL = New Global.System.Data.DataColumn("AIS_WL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAIS_WL)
            Me.columnG019C = New Global.System.Data.DataColumn("G019C", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG019C)
            Me.columnOWO = New Global.System.Data.DataColumn("OWO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOWO)
            Me._columnCNTL_NR = New Global.System.Data.DataColumn("CNTL-NR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCNTL_NR.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCNTL_NR")
            Me._columnCNTL_NR.ExtendedProperties.Add("Generator_UserColumnName", "CNTL-NR")
            MyBase.Columns.Add(Me._columnCNTL_NR)
            Me.columnCSI_OH = New Global.System.Data.DataColumn("CSI_OH", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSI_OH)
            Me.columnMaster_NSN = New Global.System.Data.DataColumn("Master_NSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaster_NSN)
            Me.columnCRI = New Global.System.Data.DataColumn("CRI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRI)
            Me.columnAWP_G = New Global.System.Data.DataColumn("AWP_G", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWP_G)
            Me.columnSOS = New Global.System.Data.DataColumn("SOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOS)
            Me.columnItem_Count = New Global.System.Data.DataColumn("Item_Count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem_Count)
            Me.columnCarc_Avail = New Global.System.Data.DataColumn("Carc_Avail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarc_Avail)
            Me.columnParts_avail = New Global.System.Data.DataColumn("Parts_avail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParts_avail)
            Me.columnHours_Avail = New Global.System.Data.DataColumn("Hours_Avail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHours_Avail)
            Me.columnFunds_Avail = New Global.System.Data.DataColumn("Funds_Avail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunds_Avail)
            Me.columnSort_Value = New Global.System.Data.DataColumn("Sort_Value", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSort_Value)
            Me.columnPushed = New Global.System.Data.DataColumn("Pushed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPushed)
            Me.columnHotPjt = New Global.System.Data.DataColumn("HotPjt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHotPjt)
            Me.columnHP_Total = New Global.System.Data.DataColumn("HP_Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHP_Total)
            Me._columnBACKORDERS_JCS = New Global.System.Data.DataColumn("BACKORDERS-JCS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnBACKORDERS_JCS.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBACKORDERS_JCS")
            Me._columnBACKORDERS_JCS.ExtendedProperties.Add("Generator_UserColumnName", "BACKORDERS-JCS")
            MyBase.Columns.Add(Me._columnBACKORDERS_JCS)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnORG = New Global.System.Data.DataColumn("ORG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORG)
            Me.columnPHONE = New Global.System.Data.DataColumn("PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE)
            Me.columnRO = New Global.System.Data.DataColumn("RO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO)
            Me.columnPOS_A = New Global.System.Data.DataColumn("POS_A", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOS_A)
            Me.columnRSP_A = New Global.System.Data.DataColumn("RSP_A", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSP_A)
            Me.columnBase_Assets = New Global.System.Data.DataColumn("Base Assets", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase_Assets)
            Me.columnSSMA_TimeStamp = New Global.System.Data.DataColumn("SSMA_TimeStamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSMA_TimeStamp)
            Me.columnNIIN.MaxLength = 11
            Me.columnFSC.MaxLength = 4
            Me.columnNoun.MaxLength = 25
            Me.columnMMAC.MaxLength = 2
            Me.columnSOR.MaxLength = 2
            Me.columnShop.MaxLength = 6
            Me._columnCNTL_NR.MaxLength = 6
            Me.columnMaster_NSN.MaxLength = 15
            Me.columnSOS.MaxLength = 3
            Me.columnCarc_Avail.MaxLength = 1
            Me.columnParts_avail.MaxLength = 1
            Me.columnHours_Avail.MaxLength = 1
            Me.columnFunds_Avail.MaxLength = 1
            Me.columnHotPjt.MaxLength = 4
            Me.columnNAME.MaxLength = 25
            Me.columnORG.MaxLength = 10
            Me.columnPHONE.MaxLength = 8
            Me.columnSSMA_TimeStamp.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMTP_masterRow() As MTP_masterRow
            Dim rowMTP_masterRow As MTP_masterRow = CType(Me.NewRow,MTP_masterRow)
            Return rowMTP_masterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MTP_masterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MTP_masterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MTP_masterRowChangedEvent) Is Nothing) Then
                RaiseEvent MTP_masterRowChanged(Me, New MTP_masterRowChangeEvent(CType(e.Row,MTP_masterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MTP_masterRowChangingEvent) Is Nothing) Then
                RaiseEvent MTP_masterRowChanging(Me, New MTP_masterRowChangeEvent(CType(e.Row,MTP_masterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MTP_masterRowDeletedEvent) Is Nothing) Then
                RaiseEvent MTP_masterRowDeleted(Me, New MTP_masterRowChangeEvent(CType(e.Row,MTP_masterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MTP_masterRowDeletingEvent) Is Nothing) Then
                RaiseEvent MTP_masterRowDeleting(Me, New MTP_masterRowChangeEvent(CType(e.Row,MTP_masterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMTP_masterRow(ByVal row As MTP_masterRow)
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
            attribute2.FixedValue = "MTP_masterDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class past_repairDataTable
        Inherits Global.System.Data.TypedTableBase(Of past_repairRow)
        
        Private columnNIIN As Global.System.Data.DataColumn
        
        Private columnFirstQuarterPastRepair As Global.System.Data.DataColumn
        
        Private columnSecondQuarterPastRepair As Global.System.Data.DataColumn
        
        Private columnThirdQuarterPastRepair As Global.System.Data.DataColumn
        
        Private columnFirstQuarterPastAddlRepair As Global.System.Data.DataColumn
        
        Private columnSecondQuarterPastAddlRepair As Global.System.Data.DataColumn
        
        Private columnThirdQuarterPastAddlRepair As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "past_repair"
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
        Public ReadOnly Property FirstQuarterPastRepairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstQuarterPastRepair
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SecondQuarterPastRepairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecondQuarterPastRepair
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThirdQuarterPastRepairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThirdQuarterPastRepair
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstQuarterPastAddlRepairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstQuarterPastAddlRepair
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SecondQuarterPastAddlRepairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecondQuarterPastAddlRepair
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThirdQuarterPastAddlRepairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThirdQuarterPastAddlRepair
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As past_repairRow
            Get
                Return CType(Me.Rows(index),past_repairRow)
            End Get
        End Property
        
        Public Event past_repairRowChanging As past_repairRowChangeEventHandler
        
        Public Event past_repairRowChanged As past_repairRowChangeEventHandler
        
        Public Event past_repairRowDeleting As past_repairRowChangeEventHandler
        
        Public Event past_repairRowDeleted As past_repairRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addpast_repairRow(ByVal row As past_repairRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addpast_repairRow(ByVal NIIN As String, ByVal FirstQuarterPastRepair As Integer, ByVal SecondQuarterPastRepair As Integer, ByVal ThirdQuarterPastRepair As Integer, ByVal FirstQuarterPastAddlRepair As Integer, ByVal SecondQuarterPastAddlRepair As Integer, ByVal ThirdQuarterPastAddlRepair As Integer) As past_repairRow
            Dim rowpast_repairRow As past_repairRow = CType(Me.NewRow,past_repairRow)
            Dim columnValuesArray() As Object = New Object() {NIIN, FirstQuarterPastRepair, SecondQuarterPastRepair, ThirdQuarterPastRepair, FirstQuarterPastAddlRepair, SecondQuarterPastAddlRepair, ThirdQuarterPastAddlRepair}
            rowpast_repairRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpast_repairRow)
            Return rowpast_repairRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNIIN(ByVal NIIN As String) As past_repairRow
            Return CType(Me.Rows.Find(New Object() {NIIN}),past_repairRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As past_repairDataTable = CType(MyBase.Clone,past_repairDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New past_repairDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIIN = MyBase.Columns("NIIN")
            Me.columnFirstQuarterPastRepair = MyBase.Columns("FirstQuarterPastRepair")
            Me.columnSecondQuarterPastRepair = MyBase.Columns("SecondQuarterPastRepair")
            Me.columnThirdQuarterPastRepair = MyBase.Columns("ThirdQuarterPastRepair")
            Me.columnFirstQuarterPastAddlRepair = MyBase.Columns("FirstQuarterPastAddlRepair")
            Me.columnSecondQuarterPastAddlRepair = MyBase.Columns("SecondQuarterPastAddlRepair")
            Me.columnThirdQuarterPastAddlRepair = MyBase.Columns("ThirdQuarterPastAddlRepair")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIIN = New Global.System.Data.DataColumn("NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIIN)
            Me.columnFirstQuarterPastRepair = New Global.System.Data.DataColumn("FirstQuarterPastRepair", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstQuarterPastRepair)
            Me.columnSecondQuarterPastRepair = New Global.System.Data.DataColumn("SecondQuarterPastRepair", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondQuarterPastRepair)
            Me.columnThirdQuarterPastRepair = New Global.System.Data.DataColumn("ThirdQuarterPastRepair", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThirdQuarterPastRepair)
            Me.columnFirstQuarterPastAddlRepair = New Global.System.Data.DataColumn("FirstQuarterPastAddlRepair", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstQuarterPastAddlRepair)
            Me.columnSecondQuarterPastAddlRepair = New Global.System.Data.DataColumn("SecondQuarterPastAddlRepair", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondQuarterPastAddlRepair)
            Me.columnThirdQuarterPastAddlRepair = New Global.System.Data.DataColumn("ThirdQuarterPastAddlRepair", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThirdQuarterPastAddlRepair)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNIIN}, true))
            Me.columnNIIN.AllowDBNull = false
            Me.columnNIIN.Unique = true
            Me.columnNIIN.MaxLength = 11
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newpast_repairRow() As past_repairRow
            Return CType(Me.NewRow,past_repairRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New past_repairRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(past_repairRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.past_repairRowChangedEvent) Is Nothing) Then
                RaiseEvent past_repairRowChanged(Me, New past_repairRowChangeEvent(CType(e.Row,past_repairRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.past_repairRowChangingEvent) Is Nothing) Then
                RaiseEvent past_repairRowChanging(Me, New past_repairRowChangeEvent(CType(e.Row,past_repairRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.past_repairRowDeletedEvent) Is Nothing) Then
                RaiseEvent past_repairRowDeleted(Me, New past_repairRowChangeEvent(CType(e.Row,past_repairRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.past_repairRowDeletingEvent) Is Nothing) Then
                RaiseEvent past_repairRowDeleting(Me, New past_repairRowChangeEvent(CType(e.Row,past_repairRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removepast_repairRow(ByVal row As past_repairRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
