Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_CatalogDataItemDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_CatalogDataItemDataRow)
        
        Public Event dbo_CatalogDataItemDataRowChanging As dbo_CatalogDataItemDataRowChangeEventHandler
        
        Public Event dbo_CatalogDataItemDataRowChanged As dbo_CatalogDataItemDataRowChangeEventHandler
        
        Public Event dbo_CatalogDataItemDataRowDeleting As dbo_CatalogDataItemDataRowChangeEventHandler
        
        Public Event dbo_CatalogDataItemDataRowDeleted As dbo_CatalogDataItemDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddbo_CatalogDataItemDataRow(ByVal row As dbo_CatalogDataItemDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddbo_CatalogDataItemDataRow( _
                    ByVal ALC As String,  _
                    ByVal FSC As String,  _
                    ByVal NIIN As String,  _
                    ByVal MMAC As String,  _
                    ByVal NOUN As String,  _
                    ByVal _MGR_RVW_CODE As String,  _
                    ByVal _EXPRESS_FLAG As String,  _
                    ByVal _ITEM_PSC As String,  _
                    ByVal _SOURCE_OF_REPAIR As String,  _
                    ByVal PSSD As String,  _
                    ByVal _CNTL_NR As String) As dbo_CatalogDataItemDataRow
            Dim rowdbo_CatalogDataItemDataRow As dbo_CatalogDataItemDataRow = CType(Me.NewRow,dbo_CatalogDataItemDataRow)
            Dim columnValuesArray() As Object = New Object() {ALC, FSC, NIIN, MMAC, NOUN, _MGR_RVW_CODE, _EXPRESS_FLAG, _ITEM_PSC, _SOURCE_OF_REPAIR, PSSD, _CNTL_NR}
            rowdbo_CatalogDataItemDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdbo_CatalogDataItemDataRow)
            Return rowdbo_CatalogDataItemDataRow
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
            If (Not (Me.dbo_CatalogDataItemDataRowChangedEvent) Is Nothing) Then
                RaiseEvent dbo_CatalogDataItemDataRowChanged(Me, New dbo_CatalogDataItemDataRowChangeEvent(CType(e.Row,dbo_CatalogDataItemDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dbo_CatalogDataItemDataRowChangingEvent) Is Nothing) Then
                RaiseEvent dbo_CatalogDataItemDataRowChanging(Me, New dbo_CatalogDataItemDataRowChangeEvent(CType(e.Row,dbo_CatalogDataItemDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dbo_CatalogDataItemDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent dbo_CatalogDataItemDataRowDeleted(Me, New dbo_CatalogDataItemDataRowChangeEvent(CType(e.Row,dbo_CatalogDataItemDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dbo_CatalogDataItemDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent dbo_CatalogDataItemDataRowDeleting(Me, New dbo_CatalogDataItemDataRowChangeEvent(CType(e.Row,dbo_CatalogDataItemDataRow), e.Action))
            End If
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dbo_MasterQueryTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_MasterQueryTableRow)
        
        Private columnNIIN As Global.System.Data.DataColumn
        
        Private columnStockClass As Global.System.Data.DataColumn
        
        Private columnMaster_NSN As Global.System.Data.DataColumn
        
        Private columnNoun As Global.System.Data.DataColumn
        
        Private columnIMS As Global.System.Data.DataColumn
        
        Private columnPMS As Global.System.Data.DataColumn
        
        Private columnMMAC As Global.System.Data.DataColumn
        
        Private columnSOR As Global.System.Data.DataColumn
        
        Private columnShop As Global.System.Data.DataColumn
        
        Private columnWSPITSorEXPRESS As Global.System.Data.DataColumn
        
        Private columnWW_Serviceable As Global.System.Data.DataColumn
        
        Private columnServiceable_Intransit As Global.System.Data.DataColumn
        
        Private columnRO As Global.System.Data.DataColumn
        
        Private columnPlusorMinusRO As Global.System.Data.DataColumn
        
        Private columnQuarterlyDemandRate As Global.System.Data.DataColumn
        
        Private columnFirstQuarterPastRepair As Global.System.Data.DataColumn
        
        Private columnSecondQuarterPastRepair As Global.System.Data.DataColumn
        
        Private columnThirdQuarterPastRepair As Global.System.Data.DataColumn
        
        Private columnPlusOrMinusDemand As Global.System.Data.DataColumn
        
        Private columnProjectedthisQuarter As Global.System.Data.DataColumn
        
        Private columnProducedthisQuarter As Global.System.Data.DataColumn
        
        Private columnOn_Work_Order As Global.System.Data.DataColumn
        
        Private columnBackordersMICAP As Global.System.Data.DataColumn
        
        Private columnMICAP_JCS_Flag As Global.System.Data.DataColumn
        
        Private columnBackordersYBQ As Global.System.Data.DataColumn
        
        Private columnBackordersPriority As Global.System.Data.DataColumn
        
        Private columnBackordersRoutine As Global.System.Data.DataColumn
        
        Private columnBackordersFMS As Global.System.Data.DataColumn
        
        Private columnBackordersTotal As Global.System.Data.DataColumn
        
        Private columnShopFlowDays As Global.System.Data.DataColumn
        
        Private columnShopFlowDaysSRC As Global.System.Data.DataColumn
        
        Private columnCompMonthNYear As Global.System.Data.DataColumn
        
        Private _columnBASE_NRTS_PCT As Global.System.Data.DataColumn
        
        Private _columnBASE_REP_CYC_DAYS_SRC As Global.System.Data.DataColumn
        
        Private _columnDEP_REP_LEAD_TIME As Global.System.Data.DataColumn
        
        Private _columnOST_DAYS_SRC As Global.System.Data.DataColumn
        
        Private _columnPDM_NJR_REP_PCT As Global.System.Data.DataColumn
        
        Private _columnITEM_PSC As Global.System.Data.DataColumn
        
        Private _columnAVG_BASE_NRTS_8 As Global.System.Data.DataColumn
        
        Private _columnAVG_BASE_NRTS_4 As Global.System.Data.DataColumn
        
        Private _columnAVG_BASE_RTS_8 As Global.System.Data.DataColumn
        
        Private _columnAVG_BASE_RTS_4 As Global.System.Data.DataColumn
        
        Private _columnDEP_REP_GENS_8 As Global.System.Data.DataColumn
        
        Private _columnDEP_REP_GENS_4 As Global.System.Data.DataColumn
        
        Private _columnDEP_OH_REP_8 As Global.System.Data.DataColumn
        
        Private _columnDEP_OH_REP_4 As Global.System.Data.DataColumn
        
        Private columnDLM_PROG_8 As Global.System.Data.DataColumn
        
        Private columnDLM_PROG_4 As Global.System.Data.DataColumn
        
        Private columnBaseRepGen_4cast As Global.System.Data.DataColumn
        
        Private columnNRTS_4cast As Global.System.Data.DataColumn
        
        Private columnRTS_4cast As Global.System.Data.DataColumn
        
        Private columnDepRepGen_4cast As Global.System.Data.DataColumn
        
        Private columnOIM_4cast As Global.System.Data.DataColumn
        
        Private columnDLM_4cast As Global.System.Data.DataColumn
        
        Private columnMISTR_4cast As Global.System.Data.DataColumn
        
        Private columnPDM_4cast As Global.System.Data.DataColumn
        
        Private columnEOH_4cast As Global.System.Data.DataColumn
        
        Private columnAVG_MTBD_8 As Global.System.Data.DataColumn
        
        Private columnAVG_MTBD_4 As Global.System.Data.DataColumn
        
        Private _columnWW_ASSETS As Global.System.Data.DataColumn
        
        Private _columnPREP_REQ As Global.System.Data.DataColumn
        
        Private _columnSPEC_LVLS As Global.System.Data.DataColumn
        
        Private _columnCURR_REQ As Global.System.Data.DataColumn
        
        Private _columnDUE_IN_UNSERV As Global.System.Data.DataColumn
        
        Private _columnON_ORDER As Global.System.Data.DataColumn
        
        Private _columnOIM_PROG_8 As Global.System.Data.DataColumn
        
        Private _columnOIM_PROG_4 As Global.System.Data.DataColumn
        
        Private _columnIPM_RATE As Global.System.Data.DataColumn
        
        Private _columnINT_UNSERV As Global.System.Data.DataColumn
        
        Private _columnBASE_SERV As Global.System.Data.DataColumn
        
        Private _columnBASE_UNSERV As Global.System.Data.DataColumn
        
        Private _columnDMD_LVL As Global.System.Data.DataColumn
        
        Private columnDOTM As Global.System.Data.DataColumn
        
        Private _columnBASE_DUE_OUTS As Global.System.Data.DataColumn
        
        Private _columnSPECIAL_LVLS As Global.System.Data.DataColumn
        
        Private _columnDEPOT_SERV As Global.System.Data.DataColumn
        
        Private _columnDEPOT_UNSERV As Global.System.Data.DataColumn
        
        Private _columnDEPOT_ASSETS_COND_A As Global.System.Data.DataColumn
        
        Private _columnDEPOT_ASSETS_COND_F As Global.System.Data.DataColumn
        
        Private _columnDEPOT_ASSETS_COND_G As Global.System.Data.DataColumn
        
        Private _columnDEPOT_ASSETS_COND_K As Global.System.Data.DataColumn
        
        Private _columnDEPOT_ASSETS_COND_M As Global.System.Data.DataColumn
        
        Private _columnDEPOT_ASSETS_COND_Q As Global.System.Data.DataColumn
        
        Private _columnDEPOT_ASSETS_COND_R As Global.System.Data.DataColumn
        
        Private _columnDEPOT_ASSETS_COND_X As Global.System.Data.DataColumn
        
        Private _columnDEPOT_ASSETS_COND_Y As Global.System.Data.DataColumn
        
        Private _columnDEPOT_ASSETS_COND_Z As Global.System.Data.DataColumn
        
        Private _columnVAR_WW_TOT_ASSETS As Global.System.Data.DataColumn
        
        Private columnES As Global.System.Data.DataColumn
        
        Private _columnMGR_RVW_CODE As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnORG As Global.System.Data.DataColumn
        
        Private columnPHONE As Global.System.Data.DataColumn
        
        Private _columnBACKORDERS_JCS As Global.System.Data.DataColumn
        
        Private _columnBACKORDERS_WRM As Global.System.Data.DataColumn
        
        Private _columnBACKORDERS_AWP As Global.System.Data.DataColumn
        
        Private _columnBACKORDERS_TOTAL_BASE_ON_HAND As Global.System.Data.DataColumn
        
        Private _columnVARIANCE_BASE_ON_HAND_MINUS_CURRENT_REQUIREMENT As Global.System.Data.DataColumn
        
        Private _columnCNTL_NR As Global.System.Data.DataColumn
        
        Private _columnWORKING_LVL As Global.System.Data.DataColumn
        
        Private _columnB_O_QUANTITY As Global.System.Data.DataColumn
        
        Private _columnGO19C_AS_OF_DATE As Global.System.Data.DataColumn
        
        Private _columnWRM_LVL As Global.System.Data.DataColumn
        
        Private columnQTR1 As Global.System.Data.DataColumn
        
        Private columnQTR2 As Global.System.Data.DataColumn
        
        Private columnQTR3 As Global.System.Data.DataColumn
        
        Private columnQTR4 As Global.System.Data.DataColumn
        
        Private _columnQTR_REQ_CURRENT As Global.System.Data.DataColumn
        
        Private _columnQTR_REQ As Global.System.Data.DataColumn
        
        Private _columnQTR_NEG As Global.System.Data.DataColumn
        
        Private columnSOS As Global.System.Data.DataColumn
        
        Private columnflags As Global.System.Data.DataColumn
        
        Private columnHotPjt As Global.System.Data.DataColumn
        
        Private columnHP_Total As Global.System.Data.DataColumn
        
        Private columnNewBOs As Global.System.Data.DataColumn
        
        Private columnItem_Count As Global.System.Data.DataColumn
        
        Private columnCarc_Avail As Global.System.Data.DataColumn
        
        Private columnParts_avail As Global.System.Data.DataColumn
        
        Private columnHours_Avail As Global.System.Data.DataColumn
        
        Private columnFunds_Avail As Global.System.Data.DataColumn
        
        Private columnSort_Value As Global.System.Data.DataColumn
        
        Private columnPushed As Global.System.Data.DataColumn
        
        Private columnAAC As Global.System.Data.DataColumn
        
        Private columnERRC As Global.System.Data.DataColumn
        
        Private columnSRC As Global.System.Data.DataColumn
        
        Private columnBDGT_CD As Global.System.Data.DataColumn
        
        Private columnMISTR_CNDMN_8 As Global.System.Data.DataColumn
        
        Private columnMISTR_CNDMN_4 As Global.System.Data.DataColumn
        
        Private columnDEPOT_CNDMN_8 As Global.System.Data.DataColumn
        
        Private columnDEPOT_CNDMN_4 As Global.System.Data.DataColumn
        
        Private columnSPARE_CUR_QTR As Global.System.Data.DataColumn
        
        Private columnSPARE_PAST_1_QTR As Global.System.Data.DataColumn
        
        Private columnSPARE_PAST_2_QTR As Global.System.Data.DataColumn
        
        Private columnSPARE_PAST_3_QTR As Global.System.Data.DataColumn
        
        Private columnBackorderCommentStatus As Global.System.Data.DataColumn
        
        Private columnHAS_MRT As Global.System.Data.DataColumn
        
        Private columnBASE_CNDMN_8 As Global.System.Data.DataColumn
        
        Private columnBASE_CNDMN_4 As Global.System.Data.DataColumn
        
        Private columnLAST_PROCUR_DATE As Global.System.Data.DataColumn
        
        Private columnSSMA_TimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dbo_MasterQueryTable"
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
        Public ReadOnly Property StockClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Master_NSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaster_NSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NounColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMS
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
        Public ReadOnly Property WSPITSorEXPRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSPITSorEXPRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WW_ServiceableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWW_Serviceable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Serviceable_IntransitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceable_Intransit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlusorMinusROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlusorMinusRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuarterlyDemandRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuarterlyDemandRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstQuarterPastRepairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstQuarterPastRepair
            End Get
        End Property
        
    End Class
    
End Class
