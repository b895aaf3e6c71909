Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class dbo_CatalogDataItemDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_CatalogDataItemDataRow)
        
        Private columnALC As Global.System.Data.DataColumn
        
        Private columnFSC As Global.System.Data.DataColumn
        
        Private columnNIIN As Global.System.Data.DataColumn
        
        Private columnMMAC As Global.System.Data.DataColumn
        
        Private columnNOUN As Global.System.Data.DataColumn
        
        Private _columnMGR_RVW_CODE As Global.System.Data.DataColumn
        
        Private _columnEXPRESS_FLAG As Global.System.Data.DataColumn
        
        Private _columnITEM_PSC As Global.System.Data.DataColumn
        
        Private _columnSOURCE_OF_REPAIR As Global.System.Data.DataColumn
        
        Private columnPSSD As Global.System.Data.DataColumn
        
        Private _columnCNTL_NR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dbo_CatalogDataItemData"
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
        Public ReadOnly Property ALCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALC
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
        Public ReadOnly Property NOUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _MGR_RVW_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnMGR_RVW_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _EXPRESS_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnEXPRESS_FLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ITEM_PSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnITEM_PSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _SOURCE_OF_REPAIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSOURCE_OF_REPAIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSSD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _CNTL_NRColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCNTL_NR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dbo_CatalogDataItemDataRow
            Get
                Return CType(Me.Rows(index),dbo_CatalogDataItemDataRow)
            End Get
        End Property
        
        Public Event dbo_CatalogDataItemDataRowChanging As dbo_CatalogDataItemDataRowChangeEventHandler
        
        Public Event dbo_CatalogDataItemDataRowChanged As dbo_CatalogDataItemDataRowChangeEventHandler
        
        Public Event dbo_CatalogDataItemDataRowDeleting As dbo_CatalogDataItemDataRowChangeEventHandler
        
        Public Event dbo_CatalogDataItemDataRowDeleted As dbo_CatalogDataItemDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddbo_CatalogDataItemDataRow(ByVal row As dbo_CatalogDataItemDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddbo_CatalogDataItemDataRow(ByVal ALC As String, ByVal FSC As String, ByVal NIIN As String, ByVal MMAC As String, ByVal NOUN As String, ByVal _MGR_RVW_CODE As String, ByVal _EXPRESS_FLAG As String, ByVal _ITEM_PSC As String, ByVal _SOURCE_OF_REPAIR As String, ByVal PSSD As String, ByVal _CNTL_NR As String) As dbo_CatalogDataItemDataRow
            Dim row As dbo_CatalogDataItemDataRow = CType(Me.NewRow,dbo_CatalogDataItemDataRow)
            Dim dbo_CatalogDataItemDataRowWithArray() As Object = New Object() {ALC, FSC, NIIN, MMAC, NOUN, _MGR_RVW_CODE, _EXPRESS_FLAG, _ITEM_PSC, _SOURCE_OF_REPAIR, PSSD, _CNTL_NR}
            row.ItemArray = dbo_CatalogDataItemDataRowWithArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dbo_CatalogDataItemDataDataTable = CType(MyBase.Clone,dbo_CatalogDataItemDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dbo_CatalogDataItemDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnALC = MyBase.Columns("ALC")
            Me.columnFSC = MyBase.Columns("FSC")
            Me.columnNIIN = MyBase.Columns("NIIN")
            Me.columnMMAC = MyBase.Columns("MMAC")
            Me.columnNOUN = MyBase.Columns("NOUN")
            Me._columnMGR_RVW_CODE = MyBase.Columns("MGR-RVW-CODE")
            Me._columnEXPRESS_FLAG = MyBase.Columns("EXPRESS-FLAG")
            Me._columnITEM_PSC = MyBase.Columns("ITEM-PSC")
            Me._columnSOURCE_OF_REPAIR = MyBase.Columns("SOURCE-OF-REPAIR")
            Me.columnPSSD = MyBase.Columns("PSSD")
            Me._columnCNTL_NR = MyBase.Columns("CNTL-NR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnALC = New Global.System.Data.DataColumn("ALC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALC)
            Me.columnFSC = New Global.System.Data.DataColumn("FSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSC)
            Me.columnNIIN = New Global.System.Data.DataColumn("NIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIIN)
            Me.columnMMAC = New Global.System.Data.DataColumn("MMAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMMAC)
            Me.columnNOUN = New Global.System.Data.DataColumn("NOUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOUN)
            Me._columnMGR_RVW_CODE = New Global.System.Data.DataColumn("MGR-RVW-CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnMGR_RVW_CODE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnMGR_RVW_CODE")
            Me._columnMGR_RVW_CODE.ExtendedProperties.Add("Generator_UserColumnName", "MGR-RVW-CODE")
            MyBase.Columns.Add(Me._columnMGR_RVW_CODE)
            Me._columnEXPRESS_FLAG = New Global.System.Data.DataColumn("EXPRESS-FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnEXPRESS_FLAG.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnEXPRESS_FLAG")
            Me._columnEXPRESS_FLAG.ExtendedProperties.Add("Generator_UserColumnName", "EXPRESS-FLAG")
            MyBase.Columns.Add(Me._columnEXPRESS_FLAG)
            Me._columnITEM_PSC = New Global.System.Data.DataColumn("ITEM-PSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnITEM_PSC.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnITEM_PSC")
            Me._columnITEM_PSC.ExtendedProperties.Add("Generator_UserColumnName", "ITEM-PSC")
            MyBase.Columns.Add(Me._columnITEM_PSC)
            Me._columnSOURCE_OF_REPAIR = New Global.System.Data.DataColumn("SOURCE-OF-REPAIR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSOURCE_OF_REPAIR.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSOURCE_OF_REPAIR")
            Me._columnSOURCE_OF_REPAIR.ExtendedProperties.Add("Generator_UserColumnName", "SOURCE-OF-REPAIR")
            MyBase.Columns.Add(Me._columnSOURCE_OF_REPAIR)
            Me.columnPSSD = New Global.System.Data.DataColumn("PSSD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSSD)
            Me._columnCNTL_NR = New Global.System.Data.DataColumn("CNTL-NR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCNTL_NR.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCNTL_NR")
            Me._columnCNTL_NR.ExtendedProperties.Add("Generator_UserColumnName", "CNTL-NR")
            MyBase.Columns.Add(Me._columnCNTL_NR)
            Me.columnALC.MaxLength = 2
            Me.columnFSC.MaxLength = 4
            Me.columnNIIN.MaxLength = 11
            Me.columnMMAC.MaxLength = 2
            Me.columnNOUN.MaxLength = 37
            Me._columnMGR_RVW_CODE.MaxLength = 1
            Me._columnEXPRESS_FLAG.MaxLength = 1
            Me._columnITEM_PSC.MaxLength = 4
            Me._columnSOURCE_OF_REPAIR.MaxLength = 2
            Me.columnPSSD.MaxLength = 6
            Me._columnCNTL_NR.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdbo_CatalogDataItemDataRow() As dbo_CatalogDataItemDataRow
            Return CType(Me.NewRow,dbo_CatalogDataItemDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dbo_CatalogDataItemDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dbo_CatalogDataItemDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dbo_CatalogDataItemDataRowChanged(Me, New dbo_CatalogDataItemDataRowChangeEvent(CType(e.Row,dbo_CatalogDataItemDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dbo_CatalogDataItemDataRowChanging(Me, New dbo_CatalogDataItemDataRowChangeEvent(CType(e.Row,dbo_CatalogDataItemDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dbo_CatalogDataItemDataRowDeleted(Me, New dbo_CatalogDataItemDataRowChangeEvent(CType(e.Row,dbo_CatalogDataItemDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dbo_CatalogDataItemDataRowDeleting(Me, New dbo_CatalogDataItemDataRowChangeEvent(CType(e.Row,dbo_CatalogDataItemDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedbo_CatalogDataItemDataRow(ByVal row As dbo_CatalogDataItemDataRow)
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
            attribute2.FixedValue = "dbo_CatalogDataItemDataDataTable"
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
