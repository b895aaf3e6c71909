Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_MasterQueryTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _WORKING_LVL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable._WORKING_LVLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WORKING-LVL' in table 'dbo_MasterQueryTable' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B-O-QUANTITY' in table 'dbo_MasterQueryTable' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MISTR_CNDMN_8' in table 'dbo_MasterQueryTable' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MISTR_CNDMN_4' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.MISTR_CNDMN_4Column) = value
            End Set
        End Property
        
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPARE_PAST_1_QTR' in table 'dbo_MasterQueryTable' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPARE_PAST_2_QTR' in table 'dbo_MasterQueryTable' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPARE_PAST_3_QTR' in table 'dbo_MasterQueryTable' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackorderCommentStatus' in table 'dbo_MasterQueryTable' "& _ 
                            "is DBNull.", e)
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
        
    End Class
    
End Class
