Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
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
        
        Public Event dbo_MasterQueryTableRowChanging As dbo_MasterQueryTableRowChangeEventHandler
        
        Public Event dbo_MasterQueryTableRowChanged As dbo_MasterQueryTableRowChangeEventHandler
        
        Public Event dbo_MasterQueryTableRowDeleting As dbo_MasterQueryTableRowChangeEventHandler
        
        Public Event dbo_MasterQueryTableRowDeleted As dbo_MasterQueryTableRowChangeEventHandler
        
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
        Public ReadOnly Property PlusOrMinusDemandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlusOrMinusDemand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectedthisQuarterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectedthisQuarter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProducedthisQuarterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducedthisQuarter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property On_Work_OrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOn_Work_Order
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BackordersMICAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackordersMICAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MICAP_JCS_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMICAP_JCS_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BackordersYBQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackordersYBQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BackordersPriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackordersPriority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BackordersRoutineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackordersRoutine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BackordersFMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackordersFMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BackordersTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackordersTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShopFlowDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopFlowDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShopFlowDaysSRCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopFlowDaysSRC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompMonthNYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompMonthNYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _BASE_NRTS_PCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBASE_NRTS_PCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _BASE_REP_CYC_DAYS_SRCColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBASE_REP_CYC_DAYS_SRC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEP_REP_LEAD_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEP_REP_LEAD_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _OST_DAYS_SRCColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOST_DAYS_SRC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _PDM_NJR_REP_PCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPDM_NJR_REP_PCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ITEM_PSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnITEM_PSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _AVG_BASE_NRTS_8Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAVG_BASE_NRTS_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _AVG_BASE_NRTS_4Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAVG_BASE_NRTS_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _AVG_BASE_RTS_8Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAVG_BASE_RTS_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _AVG_BASE_RTS_4Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAVG_BASE_RTS_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEP_REP_GENS_8Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEP_REP_GENS_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEP_REP_GENS_4Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEP_REP_GENS_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEP_OH_REP_8Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEP_OH_REP_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEP_OH_REP_4Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEP_OH_REP_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DLM_PROG_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLM_PROG_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DLM_PROG_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLM_PROG_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BaseRepGen_4castColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseRepGen_4cast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NRTS_4castColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNRTS_4cast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RTS_4castColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRTS_4cast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepRepGen_4castColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepRepGen_4cast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OIM_4castColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOIM_4cast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DLM_4castColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLM_4cast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MISTR_4castColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMISTR_4cast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PDM_4castColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDM_4cast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EOH_4castColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEOH_4cast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AVG_MTBD_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVG_MTBD_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AVG_MTBD_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVG_MTBD_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _WW_ASSETSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnWW_ASSETS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _PREP_REQColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPREP_REQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _SPEC_LVLSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSPEC_LVLS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _CURR_REQColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCURR_REQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DUE_IN_UNSERVColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDUE_IN_UNSERV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ON_ORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnON_ORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _OIM_PROG_8Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnOIM_PROG_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _OIM_PROG_4Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnOIM_PROG_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _IPM_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIPM_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _INT_UNSERVColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnINT_UNSERV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _BASE_SERVColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBASE_SERV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _BASE_UNSERVColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBASE_UNSERV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DMD_LVLColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDMD_LVL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _BASE_DUE_OUTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBASE_DUE_OUTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _SPECIAL_LVLSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSPECIAL_LVLS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEPOT_SERVColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEPOT_SERV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEPOT_UNSERVColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEPOT_UNSERV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEPOT_ASSETS_COND_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEPOT_ASSETS_COND_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEPOT_ASSETS_COND_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEPOT_ASSETS_COND_F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEPOT_ASSETS_COND_GColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEPOT_ASSETS_COND_G
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEPOT_ASSETS_COND_KColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEPOT_ASSETS_COND_K
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEPOT_ASSETS_COND_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEPOT_ASSETS_COND_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEPOT_ASSETS_COND_QColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEPOT_ASSETS_COND_Q
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEPOT_ASSETS_COND_RColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEPOT_ASSETS_COND_R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEPOT_ASSETS_COND_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEPOT_ASSETS_COND_X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEPOT_ASSETS_COND_YColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEPOT_ASSETS_COND_Y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEPOT_ASSETS_COND_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEPOT_ASSETS_COND_Z
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _VAR_WW_TOT_ASSETSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnVAR_WW_TOT_ASSETS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _MGR_RVW_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnMGR_RVW_CODE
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
        Public ReadOnly Property _BACKORDERS_JCSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBACKORDERS_JCS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _BACKORDERS_WRMColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBACKORDERS_WRM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _BACKORDERS_AWPColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBACKORDERS_AWP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _BACKORDERS_TOTAL_BASE_ON_HANDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnBACKORDERS_TOTAL_BASE_ON_HAND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _VARIANCE_BASE_ON_HAND_MINUS_CURRENT_REQUIREMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnVARIANCE_BASE_ON_HAND_MINUS_CURRENT_REQUIREMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _CNTL_NRColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCNTL_NR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _WORKING_LVLColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnWORKING_LVL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _B_O_QUANTITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnB_O_QUANTITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _GO19C_AS_OF_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnGO19C_AS_OF_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _WRM_LVLColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnWRM_LVL
            End Get
        End Property
        
    End Class
    
End Class
