Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_MasterQueryTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _VAR_WW_TOT_ASSETS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._VAR_WW_TOT_ASSETSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAR-WW-TOT-ASSETS' in table 'dbo_MasterQueryTable' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MGR-RVW-CODE' in table 'dbo_MasterQueryTable' is DBNull.",  _
                            e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BACKORDERS-TOTAL+BASE-ON-HAND' in table 'dbo_MasterQuery"& _ 
                            "Table' is DBNull.", e)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _WORKING_LVL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._WORKING_LVLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WORKING-LVL' in table 'dbo_MasterQueryTable' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._WORKING_LVLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _B_O_QUANTITY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._B_O_QUANTITYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B-O-QUANTITY' in table 'dbo_MasterQueryTable' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._B_O_QUANTITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _GO19C_AS_OF_DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._GO19C_AS_OF_DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GO19C-AS-OF-DATE' in table 'dbo_MasterQueryTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._GO19C_AS_OF_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _WRM_LVL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._WRM_LVLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WRM-LVL' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._WRM_LVLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTR1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.QTR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTR1' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.QTR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTR2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.QTR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTR2' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.QTR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTR3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.QTR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTR3' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.QTR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTR4() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.QTR4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTR4' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.QTR4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _QTR_REQ_CURRENT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._QTR_REQ_CURRENTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTR-REQ-CURRENT' in table 'dbo_MasterQueryTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._QTR_REQ_CURRENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _QTR_REQ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._QTR_REQColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTR-REQ' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._QTR_REQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _QTR_NEG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._QTR_NEGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTR-NEG' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable._QTR_NEGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOS() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.SOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOS' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.SOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property flags() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.flagsColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flags' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.flagsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HotPjt() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.HotPjtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HotPjt' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.HotPjtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HP_Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.HP_TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HP_Total' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.HP_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NewBOs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.NewBOsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NewBOs' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.NewBOsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Item_Count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.Item_CountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item_Count' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.Item_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Carc_Avail() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.Carc_AvailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Carc_Avail' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.Carc_AvailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parts_avail() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.Parts_availColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parts_avail' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.Parts_availColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hours_Avail() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.Hours_AvailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hours_Avail' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.Hours_AvailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Funds_Avail() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.Funds_AvailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Funds_Avail' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.Funds_AvailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sort_Value() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.Sort_ValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sort_Value' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.Sort_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pushed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.PushedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pushed' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.PushedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AAC() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.AACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AAC' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.AACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ERRC() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.ERRCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ERRC' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.ERRCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SRC() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.SRCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRC' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.SRCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDGT_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.BDGT_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BDGT_CD' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.BDGT_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MISTR_CNDMN_8() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.MISTR_CNDMN_8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MISTR_CNDMN_8' in table 'dbo_MasterQueryTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.MISTR_CNDMN_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MISTR_CNDMN_4() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.MISTR_CNDMN_4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MISTR_CNDMN_4' in table 'dbo_MasterQueryTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.MISTR_CNDMN_4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
