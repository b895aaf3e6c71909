Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_MasterQueryTableRow
        Inherits Global.System.Data.DataRow
        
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUE-IN-UNSERV' in table 'dbo_MasterQueryTable' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE-DUE-OUTS' in table 'dbo_MasterQueryTable' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPECIAL-LVLS' in table 'dbo_MasterQueryTable' is DBNull"& _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-UNSERV' in table 'dbo_MasterQueryTable' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-A' in table 'dbo_MasterQueryTable' is"& _ 
                            " DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-F' in table 'dbo_MasterQueryTable' is"& _ 
                            " DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-G' in table 'dbo_MasterQueryTable' is"& _ 
                            " DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-K' in table 'dbo_MasterQueryTable' is"& _ 
                            " DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-M' in table 'dbo_MasterQueryTable' is"& _ 
                            " DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-Q' in table 'dbo_MasterQueryTable' is"& _ 
                            " DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-R' in table 'dbo_MasterQueryTable' is"& _ 
                            " DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-X' in table 'dbo_MasterQueryTable' is"& _ 
                            " DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-Y' in table 'dbo_MasterQueryTable' is"& _ 
                            " DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPOT-ASSETS-COND-Z' in table 'dbo_MasterQueryTable' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _VAR_WW_TOT_ASSETS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._VAR_WW_TOT_ASSETSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAR-WW-TOT-ASSETS' in table 'dbo_MasterQueryTable' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._VAR_WW_TOT_ASSETSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ES() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.ESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ES' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.ESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _MGR_RVW_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._MGR_RVW_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MGR-RVW-CODE' in table 'dbo_MasterQueryTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._MGR_RVW_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORG() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.ORGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORG' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.ORGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _BACKORDERS_JCS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._BACKORDERS_JCSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BACKORDERS-JCS' in table 'dbo_MasterQueryTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._BACKORDERS_JCSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _BACKORDERS_WRM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._BACKORDERS_WRMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BACKORDERS-WRM' in table 'dbo_MasterQueryTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._BACKORDERS_WRMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _BACKORDERS_AWP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._BACKORDERS_AWPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BACKORDERS-AWP' in table 'dbo_MasterQueryTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._BACKORDERS_AWPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _BACKORDERS_TOTAL_BASE_ON_HAND() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._BACKORDERS_TOTAL_BASE_ON_HANDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BACKORDERS-TOTAL+BASE-ON-HAND' in table 'dbo_MasterQuer"& _ 
                            "yTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._BACKORDERS_TOTAL_BASE_ON_HANDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _VARIANCE_BASE_ON_HAND_MINUS_CURRENT_REQUIREMENT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._VARIANCE_BASE_ON_HAND_MINUS_CURRENT_REQUIREMENTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VARIANCE-BASE-ON-HAND-MINUS-CURRENT-REQUIREMENT' in tabl"& _ 
                            "e 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._VARIANCE_BASE_ON_HAND_MINUS_CURRENT_REQUIREMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _CNTL_NR() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._CNTL_NRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNTL-NR' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._CNTL_NRColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
