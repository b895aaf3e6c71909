Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_MasterQueryTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_MasterQueryTableRow)
        
        Public Event dbo_MasterQueryTableRowDeleted As dbo_MasterQueryTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddbo_MasterQueryTableRow(ByVal row As dbo_MasterQueryTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddbo_MasterQueryTableRow( _
                    ByVal NIIN As String,  _
                    ByVal StockClass As String,  _
                    ByVal Master_NSN As String,  _
                    ByVal Noun As String,  _
                    ByVal IMS As String,  _
                    ByVal PMS As String,  _
                    ByVal MMAC As String,  _
                    ByVal SOR As String,  _
                    ByVal Shop As String,  _
                    ByVal WSPITSorEXPRESS As String,  _
                    ByVal WW_Serviceable As Integer,  _
                    ByVal Serviceable_Intransit As Integer,  _
                    ByVal RO As Integer,  _
                    ByVal PlusorMinusRO As Integer,  _
                    ByVal QuarterlyDemandRate As Double,  _
                    ByVal FirstQuarterPastRepair As Integer,  _
                    ByVal SecondQuarterPastRepair As Integer,  _
                    ByVal ThirdQuarterPastRepair As Integer,  _
                    ByVal PlusOrMinusDemand As Integer,  _
                    ByVal ProjectedthisQuarter As Integer,  _
                    ByVal ProducedthisQuarter As Integer,  _
                    ByVal On_Work_Order As Integer,  _
                    ByVal BackordersMICAP As Integer,  _
                    ByVal MICAP_JCS_Flag As Double,  _
                    ByVal BackordersYBQ As Integer,  _
                    ByVal BackordersPriority As Integer,  _
                    ByVal BackordersRoutine As Integer,  _
                    ByVal BackordersFMS As Integer,  _
                    ByVal BackordersTotal As Integer,  _
                    ByVal ShopFlowDays As Integer,  _
                    ByVal ShopFlowDaysSRC As String,  _
                    ByVal CompMonthNYear As String,  _
                    ByVal _BASE_NRTS_PCT As Double,  _
                    ByVal _BASE_REP_CYC_DAYS_SRC As String,  _
                    ByVal _DEP_REP_LEAD_TIME As Integer,  _
                    ByVal _OST_DAYS_SRC As String,  _
                    ByVal _PDM_NJR_REP_PCT As Integer,  _
                    ByVal _ITEM_PSC As String,  _
                    ByVal _AVG_BASE_NRTS_8 As Double,  _
                    ByVal _AVG_BASE_NRTS_4 As Double,  _
                    ByVal _AVG_BASE_RTS_8 As Double,  _
                    ByVal _AVG_BASE_RTS_4 As Double,  _
                    ByVal _DEP_REP_GENS_8 As Double,  _
                    ByVal _DEP_REP_GENS_4 As Double,  _
                    ByVal _DEP_OH_REP_8 As Double,  _
                    ByVal _DEP_OH_REP_4 As Double,  _
                    ByVal DLM_PROG_8 As Double,  _
                    ByVal DLM_PROG_4 As Double,  _
                    ByVal BaseRepGen_4cast As Double,  _
                    ByVal NRTS_4cast As Double,  _
                    ByVal RTS_4cast As Double,  _
                    ByVal DepRepGen_4cast As Double,  _
                    ByVal OIM_4cast As Double,  _
                    ByVal DLM_4cast As Double,  _
                    ByVal MISTR_4cast As Double,  _
                    ByVal PDM_4cast As Double,  _
                    ByVal EOH_4cast As Double,  _
                    ByVal AVG_MTBD_8 As Double,  _
                    ByVal AVG_MTBD_4 As Double,  _
                    ByVal _WW_ASSETS As Integer,  _
                    ByVal _PREP_REQ As Integer,  _
                    ByVal _SPEC_LVLS As Integer,  _
                    ByVal _CURR_REQ As Integer,  _
                    ByVal _DUE_IN_UNSERV As Integer,  _
                    ByVal _ON_ORDER As Integer,  _
                    ByVal _OIM_PROG_8 As Double,  _
                    ByVal _OIM_PROG_4 As Double,  _
                    ByVal _IPM_RATE As String,  _
                    ByVal _INT_UNSERV As Integer,  _
                    ByVal _BASE_SERV As Integer,  _
                    ByVal _BASE_UNSERV As Integer,  _
                    ByVal _DMD_LVL As Integer,  _
                    ByVal DOTM As Integer,  _
                    ByVal _BASE_DUE_OUTS As Integer,  _
                    ByVal _SPECIAL_LVLS As Integer,  _
                    ByVal _DEPOT_SERV As Integer,  _
                    ByVal _DEPOT_UNSERV As Integer,  _
                    ByVal _DEPOT_ASSETS_COND_A As Integer,  _
                    ByVal _DEPOT_ASSETS_COND_F As Integer,  _
                    ByVal _DEPOT_ASSETS_COND_G As Integer,  _
                    ByVal _DEPOT_ASSETS_COND_K As Integer,  _
                    ByVal _DEPOT_ASSETS_COND_M As Integer,  _
                    ByVal _DEPOT_ASSETS_COND_Q As Integer,  _
                    ByVal _DEPOT_ASSETS_COND_R As Integer,  _
                    ByVal _DEPOT_ASSETS_COND_X As Integer,  _
                    ByVal _DEPOT_ASSETS_COND_Y As Integer,  _
                    ByVal _DEPOT_ASSETS_COND_Z As Integer,  _
                    ByVal _VAR_WW_TOT_ASSETS As Integer,  _
                    ByVal ES As String,  _
                    ByVal _MGR_RVW_CODE As String,  _
                    ByVal NAME As String,  _
                    ByVal ORG As String,  _
                    ByVal PHONE As String,  _
                    ByVal _BACKORDERS_JCS As Integer,  _
                    ByVal _BACKORDERS_WRM As Integer,  _
                    ByVal _BACKORDERS_AWP As Integer,  _
                    ByVal _BACKORDERS_TOTAL_BASE_ON_HAND As Integer,  _
                    ByVal _VARIANCE_BASE_ON_HAND_MINUS_CURRENT_REQUIREMENT As Integer,  _
                    ByVal _CNTL_NR As String,  _
                    ByVal _WORKING_LVL As Integer,  _
                    ByVal _B_O_QUANTITY As Integer,  _
                    ByVal _GO19C_AS_OF_DATE As String,  _
                    ByVal _WRM_LVL As Integer,  _
                    ByVal QTR1 As String,  _
                    ByVal QTR2 As String,  _
                    ByVal QTR3 As String,  _
                    ByVal QTR4 As String,  _
                    ByVal _QTR_REQ_CURRENT As Integer,  _
                    ByVal _QTR_REQ As Integer,  _
                    ByVal _QTR_NEG As Integer,  _
                    ByVal SOS As String,  _
                    ByVal flags As Byte,  _
                    ByVal HotPjt As String,  _
                    ByVal HP_Total As Integer,  _
                    ByVal NewBOs As Integer,  _
                    ByVal Item_Count As Integer,  _
                    ByVal Carc_Avail As String,  _
                    ByVal Parts_avail As String,  _
                    ByVal Hours_Avail As String,  _
                    ByVal Funds_Avail As String,  _
                    ByVal Sort_Value As Double,  _
                    ByVal Pushed As Integer,  _
                    ByVal AAC As String,  _
                    ByVal ERRC As String,  _
                    ByVal SRC As String,  _
                    ByVal BDGT_CD As String,  _
                    ByVal MISTR_CNDMN_8 As Double,  _
                    ByVal MISTR_CNDMN_4 As Double,  _
                    ByVal DEPOT_CNDMN_8 As Double,  _
                    ByVal DEPOT_CNDMN_4 As Double,  _
                    ByVal SPARE_CUR_QTR As Integer,  _
                    ByVal SPARE_PAST_1_QTR As Integer,  _
                    ByVal SPARE_PAST_2_QTR As Integer,  _
                    ByVal SPARE_PAST_3_QTR As Integer,  _
                    ByVal BackorderCommentStatus As Byte,  _
                    ByVal HAS_MRT As Boolean,  _
                    ByVal BASE_CNDMN_8 As Double,  _
                    ByVal BASE_CNDMN_4 As Double,  _
                    ByVal LAST_PROCUR_DATE As Date,  _
                    ByVal SSMA_TimeStamp() As Byte) As dbo_MasterQueryTableRow
            Dim rowdbo_MasterQueryTableRow As dbo_MasterQueryTableRow = CType(Me.NewRow,dbo_MasterQueryTableRow)
            Dim columnValuesArray() As Object = New Object() {NIIN, StockClass, Master_NSN, Noun, IMS, PMS, MMAC, SOR, Shop, WSPITSorEXPRESS, WW_Serviceable, Serviceable_Intransit, RO, PlusorMinusRO, QuarterlyDemandRate, FirstQuarterPastRepair, SecondQuarterPastRepair, ThirdQuarterPastRepair, PlusOrMinusDemand, ProjectedthisQuarter, ProducedthisQuarter, On_Work_Order, BackordersMICAP, MICAP_JCS_Flag, BackordersYBQ, BackordersPriority, BackordersRoutine, BackordersFMS, BackordersTotal, ShopFlowDays, ShopFlowDaysSRC, CompMonthNYear, _BASE_NRTS_PCT, _BASE_REP_CYC_DAYS_SRC, _DEP_REP_LEAD_TIME, _OST_DAYS_SRC, _PDM_NJR_REP_PCT, _ITEM_PSC, _AVG_BASE_NRTS_8, _AVG_BASE_NRTS_4, _AVG_BASE_RTS_8, _AVG_BASE_RTS_4, _DEP_REP_GENS_8, _DEP_REP_GENS_4, _DEP_OH_REP_8, _DEP_OH_REP_4, DLM_PROG_8, DLM_PROG_4, BaseRepGen_4cast, NRTS_4cast, RTS_4cast, DepRepGen_4cast, OIM_4cast, DLM_4cast, MISTR_4cast, PDM_4cast, EOH_4cast, AVG_MTBD_8, AVG_MTBD_4, _WW_ASSETS, _PREP_REQ, _SPEC_LVLS, _CURR_REQ, _DUE_IN_UNSERV, _ON_ORDER, _OIM_PROG_8, _OIM_PROG_4, _IPM_RATE, _INT_UNSERV, _BASE_SERV, _BASE_UNSERV, _DMD_LVL, DOTM, _BASE_DUE_OUTS, _SPECIAL_LVLS, _DEPOT_SERV, _DEPOT_UNSERV, _DEPOT_ASSETS_COND_A, _DEPOT_ASSETS_COND_F, _DEPOT_ASSETS_COND_G, _DEPOT_ASSETS_COND_K, _DEPOT_ASSETS_COND_M, _DEPOT_ASSETS_COND_Q, _DEPOT_ASSETS_COND_R, _DEPOT_ASSETS_COND_X, _DEPOT_ASSETS_COND_Y, _DEPOT_ASSETS_COND_Z, _VAR_WW_TOT_ASSETS, ES, _MGR_RVW_CODE, NAME, ORG, PHONE, _BACKORDERS_JCS, _BACKORDERS_WRM, _BACKORDERS_AWP, _BACKORDERS_TOTAL_BASE_ON_HAND, _VARIANCE_BASE_ON_HAND_MINUS_CURRENT_REQUIREMENT, _CNTL_NR, _WORKING_LVL, _B_O_QUANTITY, _GO19C_AS_OF_DATE, _WRM_LVL, QTR1, QTR2, QTR3, QTR4, _QTR_REQ_CURRENT, _QTR_REQ, _QTR_NEG, SOS, flags, HotPjt, HP_Total, NewBOs, Item_Count, Carc_Avail, Parts_avail, Hours_Avail, Funds_Avail, Sort_Value, Pushed, AAC, ERRC, SRC, BDGT_CD, MISTR_CNDMN_8, MISTR_CNDMN_4, DEPOT_CNDMN_8, DEPOT_CNDMN_4, SPARE_CUR_QTR, SPARE_PAST_1_QTR, SPARE_PAST_2_QTR, SPARE_PAST_3_QTR, BackorderCommentStatus, HAS_MRT, BASE_CNDMN_8, BASE_CNDMN_4, LAST_PROCUR_DATE, SSMA_TimeStamp}
            rowdbo_MasterQueryTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdbo_MasterQueryTableRow)
            Return rowdbo_MasterQueryTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNIIN(ByVal NIIN As String) As dbo_MasterQueryTableRow
            Return CType(Me.Rows.Find(New Object() {NIIN}),dbo_MasterQueryTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dbo_MasterQueryTableDataTable = CType(MyBase.Clone,dbo_MasterQueryTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dbo_MasterQueryTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIIN = MyBase.Columns("NIIN")
            Me.columnStockClass = MyBase.Columns("StockClass")
            Me.columnMaster_NSN = MyBase.Columns("Master_NSN")
            Me.columnNoun = MyBase.Columns("Noun")
            Me.columnIMS = MyBase.Columns("IMS")
            Me.columnPMS = MyBase.Columns("PMS")
            Me.columnMMAC = MyBase.Columns("MMAC")
            Me.columnSOR = MyBase.Columns("SOR")
            Me.columnShop = MyBase.Columns("Shop")
            Me.columnWSPITSorEXPRESS = MyBase.Columns("WSPITSorEXPRESS")
            Me.columnWW_Serviceable = MyBase.Columns("WW_Serviceable")
            Me.columnServiceable_Intransit = MyBase.Columns("Serviceable_Intransit")
            Me.columnRO = MyBase.Columns("RO")
            Me.columnPlusorMinusRO = MyBase.Columns("PlusorMinusRO")
            Me.columnQuarterlyDemandRate = MyBase.Columns("QuarterlyDemandRate")
            Me.columnFirstQuarterPastRepair = MyBase.Columns("FirstQuarterPastRepair")
            Me.columnSecondQuarterPastRepair = MyBase.Columns("SecondQuarterPastRepair")
            Me.columnThirdQuarterPastRepair = MyBase.Columns("ThirdQuarterPastRepair")
            Me.columnPlusOrMinusDemand = MyBase.Columns("PlusOrMinusDemand")
            Me.columnProjectedthisQuarter = MyBase.Columns("ProjectedthisQuarter")
            Me.columnProducedthisQuarter = MyBase.Columns("ProducedthisQuarter")
            Me.columnOn_Work_Order = MyBase.Columns("On_Work_Order")
            Me.columnBackordersMICAP = MyBase.Columns("BackordersMICAP")
            Me.columnMICAP_JCS_Flag = MyBase.Columns("MICAP_JCS_Flag")
            Me.columnBackordersYBQ = MyBase.Columns("BackordersYBQ")
            Me.columnBackordersPriority = MyBase.Columns("BackordersPriority")
            Me.columnBackordersRoutine = MyBase.Columns("BackordersRoutine")
            Me.columnBackordersFMS = MyBase.Columns("BackordersFMS")
            Me.columnBackordersTotal = MyBase.Columns("BackordersTotal")
            Me.columnShopFlowDays = MyBase.Columns("ShopFlowDays")
            Me.columnShopFlowDaysSRC = MyBase.Columns("ShopFlowDaysSRC")
            Me.columnCompMonthNYear = MyBase.Columns("CompMonthNYear")
            Me._columnBASE_NRTS_PCT = MyBase.Columns("BASE-NRTS-PCT")
            Me._columnBASE_REP_CYC_DAYS_SRC = MyBase.Columns("BASE-REP-CYC-DAYS-SRC")
            Me._columnDEP_REP_LEAD_TIME = MyBase.Columns("DEP-REP-LEAD-TIME")
            Me._columnOST_DAYS_SRC = MyBase.Columns("OST-DAYS-SRC")
            Me._columnPDM_NJR_REP_PCT = MyBase.Columns("PDM-NJR-REP-PCT")
            Me._columnITEM_PSC = MyBase.Columns("ITEM-PSC")
            Me._columnAVG_BASE_NRTS_8 = MyBase.Columns("AVG-BASE-NRTS-8")
            Me._columnAVG_BASE_NRTS_4 = MyBase.Columns("AVG-BASE-NRTS-4")
            Me._columnAVG_BASE_RTS_8 = MyBase.Columns("AVG-BASE-RTS-8")
            Me._columnAVG_BASE_RTS_4 = MyBase.Columns("AVG-BASE-RTS-4")
            Me._columnDEP_REP_GENS_8 = MyBase.Columns("DEP-REP-GENS-8")
            Me._columnDEP_REP_GENS_4 = MyBase.Columns("DEP-REP-GENS-4")
            Me._columnDEP_OH_REP_8 = MyBase.Columns("DEP-OH-REP-8")
            Me._columnDEP_OH_REP_4 = MyBase.Columns("DEP-OH-REP-4")
            Me.columnDLM_PROG_8 = MyBase.Columns("DLM_PROG_8")
            Me.columnDLM_PROG_4 = MyBase.Columns("DLM_PROG_4")
            Me.columnBaseRepGen_4cast = MyBase.Columns("BaseRepGen_4cast")
            Me.columnNRTS_4cast = MyBase.Columns("NRTS_4cast")
            Me.columnRTS_4cast = MyBase.Columns("RTS_4cast")
            Me.columnDepRepGen_4cast = MyBase.Columns("DepRepGen_4cast")
            Me.columnOIM_4cast = MyBase.Columns("OIM_4cast")
            Me.columnDLM_4cast = MyBase.Columns("DLM_4cast")
            Me.columnMISTR_4cast = MyBase.Columns("MISTR_4cast")
            Me.columnPDM_4cast = MyBase.Columns("PDM_4cast")
            Me.columnEOH_4cast = MyBase.Columns("EOH_4cast")
            Me.columnAVG_MTBD_8 = MyBase.Columns("AVG_MTBD_8")
            Me.columnAVG_MTBD_4 = MyBase.Columns("AVG_MTBD_4")
            Me._columnWW_ASSETS = MyBase.Columns("WW-ASSETS")
            Me._columnPREP_REQ = MyBase.Columns("PREP-REQ")
            Me._columnSPEC_LVLS = MyBase.Columns("SPEC-LVLS")
            Me._columnCURR_REQ = MyBase.Columns("CURR-REQ")
            Me._columnDUE_IN_UNSERV = MyBase.Columns("DUE-IN-UNSERV")
            Me._columnON_ORDER = MyBase.Columns("ON-ORDER")
            Me._columnOIM_PROG_8 = MyBase.Columns("OIM-PROG-8")
            Me._columnOIM_PROG_4 = MyBase.Columns("OIM-PROG-4")
            Me._columnIPM_RATE = MyBase.Columns("IPM-RATE")
            Me._columnINT_UNSERV = MyBase.Columns("INT-UNSERV")
            Me._columnBASE_SERV = MyBase.Columns("BASE-SERV")
            Me._columnBASE_UNSERV = MyBase.Columns("BASE-UNSERV")
            Me._columnDMD_LVL = MyBase.Columns("DMD-LVL")
            Me.columnDOTM = MyBase.Columns("DOTM")
            Me._columnBASE_DUE_OUTS = MyBase.Columns("BASE-DUE-OUTS")
            Me._columnSPECIAL_LVLS = MyBase.Columns("SPECIAL-LVLS")
            Me._columnDEPOT_SERV = MyBase.Columns("DEPOT-SERV")
            Me._columnDEPOT_UNSERV = MyBase.Columns("DEPOT-UNSERV")
            Me._columnDEPOT_ASSETS_COND_A = MyBase.Columns("DEPOT-ASSETS-COND-A")
            Me._columnDEPOT_ASSETS_COND_F = MyBase.Columns("DEPOT-ASSETS-COND-F")
            Me._columnDEPOT_ASSETS_COND_G = MyBase.Columns("DEPOT-ASSETS-COND-G")
            Me._columnDEPOT_ASSETS_COND_K = MyBase.Columns("DEPOT-ASSETS-COND-K")
            Me._columnDEPOT_ASSETS_COND_M = MyBase.Columns("DEPOT-ASSETS-COND-M")
            Me._columnDEPOT_ASSETS_COND_Q = MyBase.Columns("DEPOT-ASSETS-COND-Q")
            Me._columnDEPOT_ASSETS_COND_R = MyBase.Columns("DEPOT-ASSETS-COND-R")
            Me._columnDEPOT_ASSETS_COND_X = MyBase.Columns("DEPOT-ASSETS-COND-X")
            Me._columnDEPOT_ASSETS_COND_Y = MyBase.Columns("DEPOT-ASSETS-COND-Y")
            Me._columnDEPOT_ASSETS_COND_Z = MyBase.Columns("DEPOT-ASSETS-COND-Z")
            Me._columnVAR_WW_TOT_ASSETS = MyBase.Columns("VAR-WW-TOT-ASSETS")
            Me.columnES = MyBase.Columns("ES")
            Me._columnMGR_RVW_CODE = MyBase.Columns("MGR-RVW-CODE")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnORG = MyBase.Columns("ORG")
            Me.columnPHONE = MyBase.Columns("PHONE")
            Me._columnBACKORDERS_JCS = MyBase.Columns("BACKORDERS-JCS")
            Me._columnBACKORDERS_WRM = MyBase.Columns("BACKORDERS-WRM")
            Me._columnBACKORDERS_AWP = MyBase.Columns("BACKORDERS-AWP")
            Me._columnBACKORDERS_TOTAL_BASE_ON_HAND = MyBase.Columns("BACKORDERS-TOTAL+BASE-ON-HAND")
            Me._columnVARIANCE_BASE_ON_HAND_MINUS_CURRENT_REQUIREMENT = MyBase.Columns("VARIANCE-BASE-ON-HAND-MINUS-CURRENT-REQUIREMENT")
            Me._columnCNTL_NR = MyBase.Columns("CNTL-NR")
            Me._columnWORKING_LVL = MyBase.Columns("WORKING-LVL")
            Me._columnB_O_QUANTITY = MyBase.Columns("B-O-QUANTITY")
            Me._columnGO19C_AS_OF_DATE = MyBase.Columns("GO19C-AS-OF-DATE")
            Me._columnWRM_LVL = MyBase.Columns("WRM-LVL")
            Me.columnQTR1 = MyBase.Columns("QTR1")
            Me.columnQTR2 = MyBase.Columns("QTR2")
            Me.columnQTR3 = MyBase.Columns("QTR3")
            Me.columnQTR4 = MyBase.Columns("QTR4")
            Me._columnQTR_REQ_CURRENT = MyBase.Columns("QTR-REQ-CURRENT")
            Me._columnQTR_REQ = MyBase.Columns("QTR-REQ")
            Me._columnQTR_NEG = MyBase.Columns("QTR-NEG")
            Me.columnSOS = MyBase.Columns("SOS")
            Me.columnflags = MyBase.Columns("flags")
            Me.columnHotPjt = MyBase.Columns("HotPjt")
            Me.columnHP_Total = MyBase.Columns("HP_Total")
            Me.columnNewBOs = MyBase.Columns("NewBOs")
            Me.columnItem_Count = MyBase.Columns("Item_Count")
            Me.columnCarc_Avail = MyBase.Columns("Carc_Avail")
            Me.columnParts_avail = MyBase.Columns("Parts_avail")
            Me.columnHours_Avail = MyBase.Columns("Hours_Avail")
            Me.columnFunds_Avail = MyBase.Columns("Funds_Avail")
            Me.columnSort_Value = MyBase.Columns("Sort_Value")
            Me.columnPushed = MyBase.Columns("Pushed")
            Me.columnAAC = MyBase.Columns("AAC")
            Me.columnERRC = MyBase.Columns("ERRC")
            Me.columnSRC = MyBase.Columns("SRC")
            Me.columnBDGT_CD = MyBase.Columns("BDGT_CD")
            Me.columnMISTR_CNDMN_8 = MyBase.Columns("MISTR_CNDMN_8")
            Me.columnMISTR_CNDMN_4 = MyBase.Columns("MISTR_CNDMN_4")
            Me.columnDEPOT_CNDMN_8 = MyBase.Columns("DEPOT_CNDMN_8")
            Me.columnDEPOT_CNDMN_4 = MyBase.Columns("DEPOT_CNDMN_4")
            Me.columnSPARE_CUR_QTR = MyBase.Columns("SPARE_CUR_QTR")
            Me.columnSPARE_PAST_1_QTR = MyBase.Columns("SPARE_PAST_1_QTR")
            Me.columnSPARE_PAST_2_QTR = MyBase.Columns("SPARE_PAST_2_QTR")
            Me.columnSPARE_PAST_3_QTR = MyBase.Columns("SPARE_PAST_3_QTR")
            Me.columnBackorderCommentStatus = MyBase.Columns("BackorderCommentStatus")
            Me.columnHAS_MRT = MyBase.Columns("HAS_MRT")
            Me.columnBASE_CNDMN_8 = MyBase.Columns("BASE_CNDMN_8")
            Me.columnBASE_CNDMN_4 = MyBase.Columns("BASE_CNDMN_4")
            Me.columnLAST_PROCUR_DATE = MyBase.Columns("LAST_PROCUR_DATE")
            Me.columnSSMA_TimeStamp = MyBase.Columns("SSMA_TimeStamp")
        End Sub
        
    End Class
    
End Class
