Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_MasterQueryTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_MasterQueryTableRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTR4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _QTR_REQ_CURRENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnQTR_REQ_CURRENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _QTR_REQColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnQTR_REQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _QTR_NEGColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnQTR_NEG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property flagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflags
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
        Public ReadOnly Property NewBOsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewBOs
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
        Public ReadOnly Property AACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ERRCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnERRC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SRCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSRC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDGT_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDGT_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MISTR_CNDMN_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMISTR_CNDMN_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MISTR_CNDMN_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMISTR_CNDMN_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEPOT_CNDMN_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPOT_CNDMN_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEPOT_CNDMN_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPOT_CNDMN_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SPARE_CUR_QTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPARE_CUR_QTR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SPARE_PAST_1_QTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPARE_PAST_1_QTR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SPARE_PAST_2_QTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPARE_PAST_2_QTR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SPARE_PAST_3_QTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPARE_PAST_3_QTR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BackorderCommentStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackorderCommentStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HAS_MRTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHAS_MRT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BASE_CNDMN_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASE_CNDMN_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BASE_CNDMN_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASE_CNDMN_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LAST_PROCUR_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_PROCUR_DATE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dbo_MasterQueryTableRow
            Get
                Return CType(Me.Rows(index),dbo_MasterQueryTableRow)
            End Get
        End Property
        
        Public Event dbo_MasterQueryTableRowChanging As dbo_MasterQueryTableRowChangeEventHandler
        
        Public Event dbo_MasterQueryTableRowChanged As dbo_MasterQueryTableRowChangeEventHandler
        
        Public Event dbo_MasterQueryTableRowDeleting As dbo_MasterQueryTableRowChangeEventHandler
        
    End Class
    
End Class
