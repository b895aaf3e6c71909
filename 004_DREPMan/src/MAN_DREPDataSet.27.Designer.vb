Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_MasterQueryTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOR() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.SORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOR' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.SORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shop() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.ShopColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shop' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.ShopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WSPITSorEXPRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.WSPITSorEXPRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSPITSorEXPRESS' in table 'dbo_MasterQueryTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.WSPITSorEXPRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WW_Serviceable() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.WW_ServiceableColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WW_Serviceable' in table 'dbo_MasterQueryTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.WW_ServiceableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serviceable_Intransit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.Serviceable_IntransitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serviceable_Intransit' in table 'dbo_MasterQueryTable'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.Serviceable_IntransitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.ROColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RO' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.ROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlusorMinusRO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.PlusorMinusROColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlusorMinusRO' in table 'dbo_MasterQueryTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.PlusorMinusROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuarterlyDemandRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.QuarterlyDemandRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuarterlyDemandRate' in table 'dbo_MasterQueryTable' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.QuarterlyDemandRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstQuarterPastRepair() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.FirstQuarterPastRepairColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstQuarterPastRepair' in table 'dbo_MasterQueryTable' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.FirstQuarterPastRepairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SecondQuarterPastRepair() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.SecondQuarterPastRepairColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecondQuarterPastRepair' in table 'dbo_MasterQueryTable' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.SecondQuarterPastRepairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ThirdQuarterPastRepair() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.ThirdQuarterPastRepairColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThirdQuarterPastRepair' in table 'dbo_MasterQueryTable' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.ThirdQuarterPastRepairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlusOrMinusDemand() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.PlusOrMinusDemandColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlusOrMinusDemand' in table 'dbo_MasterQueryTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.PlusOrMinusDemandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectedthisQuarter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.ProjectedthisQuarterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectedthisQuarter' in table 'dbo_MasterQueryTable' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.ProjectedthisQuarterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProducedthisQuarter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.ProducedthisQuarterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProducedthisQuarter' in table 'dbo_MasterQueryTable' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.ProducedthisQuarterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property On_Work_Order() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.On_Work_OrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'On_Work_Order' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.On_Work_OrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackordersMICAP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.BackordersMICAPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackordersMICAP' in table 'dbo_MasterQueryTable' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.BackordersMICAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MICAP_JCS_Flag() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.MICAP_JCS_FlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MICAP_JCS_Flag' in table 'dbo_MasterQueryTable' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.MICAP_JCS_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackordersYBQ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.BackordersYBQColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackordersYBQ' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.BackordersYBQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackordersPriority() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.BackordersPriorityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackordersPriority' in table 'dbo_MasterQueryTable' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.BackordersPriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackordersRoutine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.BackordersRoutineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackordersRoutine' in table 'dbo_MasterQueryTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.BackordersRoutineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackordersFMS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.BackordersFMSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackordersFMS' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.BackordersFMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackordersTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.BackordersTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackordersTotal' in table 'dbo_MasterQueryTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.BackordersTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShopFlowDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.ShopFlowDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopFlowDays' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.ShopFlowDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShopFlowDaysSRC() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.ShopFlowDaysSRCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopFlowDaysSRC' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.ShopFlowDaysSRCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompMonthNYear() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.CompMonthNYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompMonthNYear' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.CompMonthNYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _BASE_NRTS_PCT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._BASE_NRTS_PCTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE-NRTS-PCT' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._BASE_NRTS_PCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _BASE_REP_CYC_DAYS_SRC() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._BASE_REP_CYC_DAYS_SRCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE-REP-CYC-DAYS-SRC' in table 'dbo_MasterQueryTable' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._BASE_REP_CYC_DAYS_SRCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEP_REP_LEAD_TIME() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEP_REP_LEAD_TIMEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEP-REP-LEAD-TIME' in table 'dbo_MasterQueryTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEP_REP_LEAD_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _OST_DAYS_SRC() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._OST_DAYS_SRCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OST-DAYS-SRC' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._OST_DAYS_SRCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _PDM_NJR_REP_PCT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._PDM_NJR_REP_PCTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDM-NJR-REP-PCT' in table 'dbo_MasterQueryTable' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._PDM_NJR_REP_PCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ITEM_PSC() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._ITEM_PSCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM-PSC' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._ITEM_PSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _AVG_BASE_NRTS_8() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._AVG_BASE_NRTS_8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AVG-BASE-NRTS-8' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._AVG_BASE_NRTS_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _AVG_BASE_NRTS_4() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._AVG_BASE_NRTS_4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AVG-BASE-NRTS-4' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._AVG_BASE_NRTS_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _AVG_BASE_RTS_8() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._AVG_BASE_RTS_8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AVG-BASE-RTS-8' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._AVG_BASE_RTS_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _AVG_BASE_RTS_4() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._AVG_BASE_RTS_4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AVG-BASE-RTS-4' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._AVG_BASE_RTS_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEP_REP_GENS_8() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEP_REP_GENS_8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEP-REP-GENS-8' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEP_REP_GENS_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEP_REP_GENS_4() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEP_REP_GENS_4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEP-REP-GENS-4' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEP_REP_GENS_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEP_OH_REP_8() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEP_OH_REP_8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEP-OH-REP-8' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEP_OH_REP_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEP_OH_REP_4() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEP_OH_REP_4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEP-OH-REP-4' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEP_OH_REP_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DLM_PROG_8() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.DLM_PROG_8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLM_PROG_8' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.DLM_PROG_8Column) = value
            End Set
        End Property
        
    End Class
    
End Class
