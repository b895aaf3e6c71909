Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LocalDataTable
        Inherits Global.System.Data.TypedTableBase(Of LocalRow)
        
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
        Public ReadOnly Property Shop_SelectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShop_Select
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As LocalRow
            Get
                Return CType(Me.Rows(index),LocalRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLocalRow(ByVal row As LocalRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLocalRow(ByVal Shop_Select As String) As LocalRow
            Dim rowLocalRow As LocalRow = CType(Me.NewRow,LocalRow)
            Dim columnValuesArray() As Object = New Object() {Shop_Select}
            rowLocalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLocalRow)
            Return rowLocalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LocalDataTable = CType(MyBase.Clone,LocalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LocalDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnShop_Select = MyBase.Columns("Shop Select")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnShop_Select = New Global.System.Data.DataColumn("Shop Select", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShop_Select)
            Me.columnShop_Select.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLocalRow() As LocalRow
            Return CType(Me.NewRow,LocalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LocalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LocalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LocalRowChanged(Me, New LocalRowChangeEvent(CType(e.Row,LocalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LocalRowChanging(Me, New LocalRowChangeEvent(CType(e.Row,LocalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LocalRowDeleted(Me, New LocalRowChangeEvent(CType(e.Row,LocalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LocalRowDeleting(Me, New LocalRowChangeEvent(CType(e.Row,LocalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLocalRow(ByVal row As LocalRow)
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
            attribute2.FixedValue = "LocalDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MTP_masterDataTable
        Inherits Global.System.Data.TypedTableBase(Of MTP_masterRow)
        
        Private columnNIIN As Global.System.Data.DataColumn
        
        Private columnFSC As Global.System.Data.DataColumn
        
        Private columnNoun As Global.System.Data.DataColumn
        
        Private columnMMAC As Global.System.Data.DataColumn
        
        Private columnSOR As Global.System.Data.DataColumn
        
        Private columnShop As Global.System.Data.DataColumn
        
        Private columnQDR As Global.System.Data.DataColumn
        
        Private columnProd As Global.System.Data.DataColumn
        
        Private columnMICAP As Global.System.Data.DataColumn
        
        Private columnYBQ As Global.System.Data.DataColumn
        
        Private columnBO_Tot As Global.System.Data.DataColumn
        
        Private columnF_days As Global.System.Data.DataColumn
        
        Private columnAIS_WL As Global.System.Data.DataColumn
        
        Private columnG019C As Global.System.Data.DataColumn
        
        Private columnOWO As Global.System.Data.DataColumn
        
        Private _columnCNTL_NR As Global.System.Data.DataColumn
        
        Private columnCSI_OH As Global.System.Data.DataColumn
        
        Private columnMaster_NSN As Global.System.Data.DataColumn
        
        Private columnCRI As Global.System.Data.DataColumn
        
        Private columnAWP_G As Global.System.Data.DataColumn
        
        Private columnSOS As Global.System.Data.DataColumn
        
        Private columnItem_Count As Global.System.Data.DataColumn
        
        Private columnCarc_Avail As Global.System.Data.DataColumn
        
        Private columnParts_avail As Global.System.Data.DataColumn
        
        Private columnHours_Avail As Global.System.Data.DataColumn
        
        Private columnFunds_Avail As Global.System.Data.DataColumn
        
        Private columnSort_Value As Global.System.Data.DataColumn
        
        Private columnPushed As Global.System.Data.DataColumn
        
        Private columnHotPjt As Global.System.Data.DataColumn
        
        Private columnHP_Total As Global.System.Data.DataColumn
        
        Private _columnBACKORDERS_JCS As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnORG As Global.System.Data.DataColumn
        
        Private columnPHONE As Global.System.Data.DataColumn
        
        Private columnRO As Global.System.Data.DataColumn
        
        Private columnPOS_A As Global.System.Data.DataColumn
        
        Private columnRSP_A As Global.System.Data.DataColumn
        
        Private columnBase_Assets As Global.System.Data.DataColumn
        
        Private columnSSMA_TimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MTP_master"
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
        Public ReadOnly Property FSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NounColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MMACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMMAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MICAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMICAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YBQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYBQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BO_TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBO_Tot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_daysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_days
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AIS_WLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAIS_WL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G019CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG019C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OWOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOWO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _CNTL_NRColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCNTL_NR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSI_OHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSI_OH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Master_NSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaster_NSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CRIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AWP_GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWP_G
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Item_CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItem_Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Carc_AvailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarc_Avail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Parts_availColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParts_avail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hours_AvailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHours_Avail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Funds_AvailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunds_Avail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sort_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSort_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PushedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPushed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HotPjtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHotPjt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HP_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHP_Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _BACKORDERS_JCSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBACKORDERS_JCS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POS_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOS_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RSP_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRSP_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Base_AssetsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_Assets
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As MTP_masterRow
            Get
                Return CType(Me.Rows(index),MTP_masterRow)
            End Get
        End Property
        
        Public Event MTP_masterRowChanging As MTP_masterRowChangeEventHandler
        
        Public Event MTP_masterRowChanged As MTP_masterRowChangeEventHandler
        
        Public Event MTP_masterRowDeleting As MTP_masterRowChangeEventHandler
        
        Public Event MTP_masterRowDeleted As MTP_masterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMTP_masterRow(ByVal row As MTP_masterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMTP_masterRow( _
                    ByVal NIIN As String,  _
                    ByVal FSC As String,  _
                    ByVal Noun As String,  _
                    ByVal MMAC As String,  _
                    ByVal SOR As String,  _
                    ByVal Shop As String,  _
                    ByVal QDR As Double,  _
                    ByVal Prod As Integer,  _
                    ByVal MICAP As Integer,  _
                    ByVal YBQ As Integer,  _
                    ByVal BO_Tot As Integer,  _
                    ByVal F_days As Integer,  _
                    ByVal AIS_WL As Integer,  _
                    ByVal G019C As Integer,  _
                    ByVal OWO As Integer,  _
                    ByVal _CNTL_NR As String,  _
                    ByVal CSI_OH As Integer,  _
                    ByVal Master_NSN As String,  _
                    ByVal CRI As Integer,  _
                    ByVal AWP_G As Integer,  _
                    ByVal SOS As String,  _
                    ByVal Item_Count As Integer,  _
                    ByVal Carc_Avail As String,  _
                    ByVal Parts_avail As String,  _
                    ByVal Hours_Avail As String,  _
                    ByVal Funds_Avail As String,  _
                    ByVal Sort_Value As Double,  _
                    ByVal Pushed As Integer,  _
                    ByVal HotPjt As String,  _
                    ByVal HP_Total As Integer,  _
                    ByVal _BACKORDERS_JCS As Integer,  _
                    ByVal NAME As String,  _
                    ByVal ORG As String,  _
                    ByVal PHONE As String,  _
                    ByVal RO As Integer,  _
                    ByVal POS_A As Integer,  _
                    ByVal RSP_A As Integer,  _
                    ByVal Base_Assets As Integer,  _
                    ByVal SSMA_TimeStamp() As Byte) As MTP_masterRow
            Dim rowMTP_masterRow As MTP_masterRow = CType(Me.NewRow,MTP_masterRow)
            Dim columnValuesArray() As Object = New Object() {NIIN, FSC, Noun, MMAC, SOR, Shop, QDR, Prod, MICAP, YBQ, BO_Tot, F_days, AIS_WL, G019C, OWO, _CNTL_NR, CSI_OH, Master_NSN, CRI, AWP_G, SOS, Item_Count, Carc_Avail, Parts_avail, Hours_Avail, Funds_Avail, Sort_Value, Pushed, HotPjt, HP_Total, _BACKORDERS_JCS, NAME, ORG, PHONE, RO, POS_A, RSP_A, Base_Assets, SSMA_TimeStamp}
            rowMTP_masterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMTP_masterRow)
            Return rowMTP_masterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MTP_masterDataTable = CType(MyBase.Clone,MTP_masterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MTP_masterDataTable()
        End Function
        
    End Class
    
End Class
