Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_MasterQueryTableRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _SPEC_LVLS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._SPEC_LVLSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPEC-LVLS' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._SPEC_LVLSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _CURR_REQ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._CURR_REQColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURR-REQ' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._CURR_REQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DUE_IN_UNSERV() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DUE_IN_UNSERVColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUE-IN-UNSERV' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DUE_IN_UNSERVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ON_ORDER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._ON_ORDERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ON-ORDER' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._ON_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _OIM_PROG_8() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._OIM_PROG_8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OIM-PROG-8' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._OIM_PROG_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _OIM_PROG_4() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._OIM_PROG_4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OIM-PROG-4' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._OIM_PROG_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _IPM_RATE() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._IPM_RATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IPM-RATE' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._IPM_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _INT_UNSERV() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._INT_UNSERVColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INT-UNSERV' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._INT_UNSERVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _BASE_SERV() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._BASE_SERVColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE-SERV' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._BASE_SERVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _BASE_UNSERV() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._BASE_UNSERVColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE-UNSERV' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._BASE_UNSERVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DMD_LVL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DMD_LVLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DMD-LVL' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DMD_LVLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOTM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.DOTMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOTM' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.DOTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _BASE_DUE_OUTS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._BASE_DUE_OUTSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE-DUE-OUTS' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._BASE_DUE_OUTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _SPECIAL_LVLS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._SPECIAL_LVLSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPECIAL-LVLS' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._SPECIAL_LVLSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEPOT_SERV() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEPOT_SERVColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-SERV' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEPOT_SERVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEPOT_UNSERV() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEPOT_UNSERVColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-UNSERV' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEPOT_UNSERVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEPOT_ASSETS_COND_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-A' in table 'dbo_MasterQueryTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEPOT_ASSETS_COND_F() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_FColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-F' in table 'dbo_MasterQueryTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEPOT_ASSETS_COND_G() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_GColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-G' in table 'dbo_MasterQueryTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_GColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEPOT_ASSETS_COND_K() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_KColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-K' in table 'dbo_MasterQueryTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_KColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEPOT_ASSETS_COND_M() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_MColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-M' in table 'dbo_MasterQueryTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEPOT_ASSETS_COND_Q() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_QColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-Q' in table 'dbo_MasterQueryTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_QColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEPOT_ASSETS_COND_R() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_RColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-R' in table 'dbo_MasterQueryTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEPOT_ASSETS_COND_X() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_XColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-X' in table 'dbo_MasterQueryTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEPOT_ASSETS_COND_Y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_YColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-Y' in table 'dbo_MasterQueryTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEPOT_ASSETS_COND_Z() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_ZColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-Z' in table 'dbo_MasterQueryTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_ZColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
