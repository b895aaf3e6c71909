Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_MasterQueryTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_MasterQueryTableRow)
        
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
        
    End Class
    
End Class
