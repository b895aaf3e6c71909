Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_MasterQueryTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPOT_CNDMN_8() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.DEPOT_CNDMN_8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT_CNDMN_8' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.DEPOT_CNDMN_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPOT_CNDMN_4() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.DEPOT_CNDMN_4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT_CNDMN_4' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.DEPOT_CNDMN_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPARE_CUR_QTR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.SPARE_CUR_QTRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPARE_CUR_QTR' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.SPARE_CUR_QTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPARE_PAST_1_QTR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.SPARE_PAST_1_QTRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPARE_PAST_1_QTR' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.SPARE_PAST_1_QTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPARE_PAST_2_QTR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.SPARE_PAST_2_QTRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPARE_PAST_2_QTR' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.SPARE_PAST_2_QTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPARE_PAST_3_QTR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.SPARE_PAST_3_QTRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPARE_PAST_3_QTR' in table 'dbo_MasterQueryTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.SPARE_PAST_3_QTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackorderCommentStatus() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.BackorderCommentStatusColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackorderCommentStatus' in table 'dbo_MasterQueryTable' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.BackorderCommentStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HAS_MRT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.HAS_MRTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HAS_MRT' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.HAS_MRTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BASE_CNDMN_8() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.BASE_CNDMN_8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_CNDMN_8' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.BASE_CNDMN_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BASE_CNDMN_4() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.BASE_CNDMN_4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_CNDMN_4' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.BASE_CNDMN_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LAST_PROCUR_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.LAST_PROCUR_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_PROCUR_DATE' in table 'dbo_MasterQueryTable' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.LAST_PROCUR_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSMA_TimeStamp() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.SSMA_TimeStampColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSMA_TimeStamp' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.SSMA_TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockClassNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.StockClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockClassNull()
            Me(Me.tabledbo_MasterQueryTable.StockClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaster_NSNNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.Master_NSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaster_NSNNull()
            Me(Me.tabledbo_MasterQueryTable.Master_NSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNounNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.NounColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNounNull()
            Me(Me.tabledbo_MasterQueryTable.NounColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMSNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.IMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMSNull()
            Me(Me.tabledbo_MasterQueryTable.IMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPMSNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.PMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPMSNull()
            Me(Me.tabledbo_MasterQueryTable.PMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMMACNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.MMACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMMACNull()
            Me(Me.tabledbo_MasterQueryTable.MMACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSORNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.SORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSORNull()
            Me(Me.tabledbo_MasterQueryTable.SORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShopNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.ShopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShopNull()
            Me(Me.tabledbo_MasterQueryTable.ShopColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWSPITSorEXPRESSNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.WSPITSorEXPRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWSPITSorEXPRESSNull()
            Me(Me.tabledbo_MasterQueryTable.WSPITSorEXPRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWW_ServiceableNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.WW_ServiceableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWW_ServiceableNull()
            Me(Me.tabledbo_MasterQueryTable.WW_ServiceableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServiceable_IntransitNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.Serviceable_IntransitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServiceable_IntransitNull()
            Me(Me.tabledbo_MasterQueryTable.Serviceable_IntransitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRONull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.ROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRONull()
            Me(Me.tabledbo_MasterQueryTable.ROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlusorMinusRONull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.PlusorMinusROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlusorMinusRONull()
            Me(Me.tabledbo_MasterQueryTable.PlusorMinusROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuarterlyDemandRateNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.QuarterlyDemandRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuarterlyDemandRateNull()
            Me(Me.tabledbo_MasterQueryTable.QuarterlyDemandRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstQuarterPastRepairNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.FirstQuarterPastRepairColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstQuarterPastRepairNull()
            Me(Me.tabledbo_MasterQueryTable.FirstQuarterPastRepairColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSecondQuarterPastRepairNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.SecondQuarterPastRepairColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSecondQuarterPastRepairNull()
            Me(Me.tabledbo_MasterQueryTable.SecondQuarterPastRepairColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThirdQuarterPastRepairNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.ThirdQuarterPastRepairColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThirdQuarterPastRepairNull()
            Me(Me.tabledbo_MasterQueryTable.ThirdQuarterPastRepairColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlusOrMinusDemandNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.PlusOrMinusDemandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlusOrMinusDemandNull()
            Me(Me.tabledbo_MasterQueryTable.PlusOrMinusDemandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectedthisQuarterNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.ProjectedthisQuarterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectedthisQuarterNull()
            Me(Me.tabledbo_MasterQueryTable.ProjectedthisQuarterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProducedthisQuarterNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.ProducedthisQuarterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProducedthisQuarterNull()
            Me(Me.tabledbo_MasterQueryTable.ProducedthisQuarterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOn_Work_OrderNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.On_Work_OrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOn_Work_OrderNull()
            Me(Me.tabledbo_MasterQueryTable.On_Work_OrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBackordersMICAPNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.BackordersMICAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBackordersMICAPNull()
            Me(Me.tabledbo_MasterQueryTable.BackordersMICAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMICAP_JCS_FlagNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.MICAP_JCS_FlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMICAP_JCS_FlagNull()
            Me(Me.tabledbo_MasterQueryTable.MICAP_JCS_FlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBackordersYBQNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.BackordersYBQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBackordersYBQNull()
            Me(Me.tabledbo_MasterQueryTable.BackordersYBQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBackordersPriorityNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.BackordersPriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBackordersPriorityNull()
            Me(Me.tabledbo_MasterQueryTable.BackordersPriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBackordersRoutineNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.BackordersRoutineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBackordersRoutineNull()
            Me(Me.tabledbo_MasterQueryTable.BackordersRoutineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBackordersFMSNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.BackordersFMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBackordersFMSNull()
            Me(Me.tabledbo_MasterQueryTable.BackordersFMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBackordersTotalNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.BackordersTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBackordersTotalNull()
            Me(Me.tabledbo_MasterQueryTable.BackordersTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShopFlowDaysNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.ShopFlowDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShopFlowDaysNull()
            Me(Me.tabledbo_MasterQueryTable.ShopFlowDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShopFlowDaysSRCNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.ShopFlowDaysSRCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShopFlowDaysSRCNull()
            Me(Me.tabledbo_MasterQueryTable.ShopFlowDaysSRCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompMonthNYearNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.CompMonthNYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompMonthNYearNull()
            Me(Me.tabledbo_MasterQueryTable.CompMonthNYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_BASE_NRTS_PCTNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._BASE_NRTS_PCTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_BASE_NRTS_PCTNull()
            Me(Me.tabledbo_MasterQueryTable._BASE_NRTS_PCTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_BASE_REP_CYC_DAYS_SRCNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._BASE_REP_CYC_DAYS_SRCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_BASE_REP_CYC_DAYS_SRCNull()
            Me(Me.tabledbo_MasterQueryTable._BASE_REP_CYC_DAYS_SRCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEP_REP_LEAD_TIMENull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DEP_REP_LEAD_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEP_REP_LEAD_TIMENull()
            Me(Me.tabledbo_MasterQueryTable._DEP_REP_LEAD_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_OST_DAYS_SRCNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._OST_DAYS_SRCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_OST_DAYS_SRCNull()
            Me(Me.tabledbo_MasterQueryTable._OST_DAYS_SRCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_PDM_NJR_REP_PCTNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._PDM_NJR_REP_PCTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_PDM_NJR_REP_PCTNull()
            Me(Me.tabledbo_MasterQueryTable._PDM_NJR_REP_PCTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ITEM_PSCNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._ITEM_PSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ITEM_PSCNull()
            Me(Me.tabledbo_MasterQueryTable._ITEM_PSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AVG_BASE_NRTS_8Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._AVG_BASE_NRTS_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AVG_BASE_NRTS_8Null()
            Me(Me.tabledbo_MasterQueryTable._AVG_BASE_NRTS_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AVG_BASE_NRTS_4Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._AVG_BASE_NRTS_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AVG_BASE_NRTS_4Null()
            Me(Me.tabledbo_MasterQueryTable._AVG_BASE_NRTS_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AVG_BASE_RTS_8Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._AVG_BASE_RTS_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AVG_BASE_RTS_8Null()
            Me(Me.tabledbo_MasterQueryTable._AVG_BASE_RTS_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AVG_BASE_RTS_4Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._AVG_BASE_RTS_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AVG_BASE_RTS_4Null()
            Me(Me.tabledbo_MasterQueryTable._AVG_BASE_RTS_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEP_REP_GENS_8Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DEP_REP_GENS_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEP_REP_GENS_8Null()
            Me(Me.tabledbo_MasterQueryTable._DEP_REP_GENS_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEP_REP_GENS_4Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DEP_REP_GENS_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEP_REP_GENS_4Null()
            Me(Me.tabledbo_MasterQueryTable._DEP_REP_GENS_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEP_OH_REP_8Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DEP_OH_REP_8Column)
        End Function
        
    End Class
    
End Class
