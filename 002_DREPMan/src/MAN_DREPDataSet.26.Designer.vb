Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_MasterQueryTableRow
        Inherits Global.System.Data.DataRow
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MICAP_JCS_Flag() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.MICAP_JCS_FlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MICAP_JCS_Flag' in table 'dbo_MasterQueryTable' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackordersYBQ' in table 'dbo_MasterQueryTable' is DBNull.",e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackordersPriority' in table 'dbo_MasterQueryTable' is DBN"& _ 
                            "ull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackordersTotal' in table 'dbo_MasterQueryTable' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopFlowDaysSRC' in table 'dbo_MasterQueryTable' is DBNull"& _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE-NRTS-PCT' in table 'dbo_MasterQueryTable' is DBNull.",e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEP-REP-LEAD-TIME' in table 'dbo_MasterQueryTable' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDM-NJR-REP-PCT' in table 'dbo_MasterQueryTable' is DBNull.", e)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DLM_PROG_4() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.DLM_PROG_4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLM_PROG_4' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.DLM_PROG_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BaseRepGen_4cast() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.BaseRepGen_4castColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseRepGen_4cast' in table 'dbo_MasterQueryTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.BaseRepGen_4castColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NRTS_4cast() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.NRTS_4castColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NRTS_4cast' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.NRTS_4castColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RTS_4cast() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.RTS_4castColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTS_4cast' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.RTS_4castColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepRepGen_4cast() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.DepRepGen_4castColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepRepGen_4cast' in table 'dbo_MasterQueryTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.DepRepGen_4castColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OIM_4cast() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.OIM_4castColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OIM_4cast' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.OIM_4castColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DLM_4cast() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.DLM_4castColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLM_4cast' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.DLM_4castColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MISTR_4cast() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.MISTR_4castColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MISTR_4cast' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.MISTR_4castColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDM_4cast() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.PDM_4castColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDM_4cast' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.PDM_4castColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EOH_4cast() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.EOH_4castColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EOH_4cast' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.EOH_4castColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AVG_MTBD_8() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.AVG_MTBD_8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AVG_MTBD_8' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.AVG_MTBD_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AVG_MTBD_4() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.AVG_MTBD_4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AVG_MTBD_4' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.AVG_MTBD_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _WW_ASSETS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._WW_ASSETSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WW-ASSETS' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._WW_ASSETSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _PREP_REQ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._PREP_REQColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PREP-REQ' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._PREP_REQColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
