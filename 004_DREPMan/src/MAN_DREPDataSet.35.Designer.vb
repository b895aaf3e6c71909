Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_spt_resultsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property row_index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.row_indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'row_index' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.row_indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pdn() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.pdnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pdn' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.pdnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prob_repair() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.prob_repairColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prob_repair' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.prob_repairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property repair_res_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.repair_res_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repair_res_code' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.repair_res_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pap() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.papColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pap' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.papColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property carc_avail() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.carc_availColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'carc_avail' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.carc_availColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parts_avail() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.parts_availColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parts_avail' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.parts_availColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hours_avail() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.hours_availColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hours_avail' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.hours_availColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property funds_avail() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.funds_availColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'funds_avail' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.funds_availColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property repair_cost() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.repair_costColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repair_cost' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.repair_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property repair_hours() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.repair_hoursColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repair_hours' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.repair_hoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sort_value() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.sort_valueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sort_value' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.sort_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boa_seq() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.boa_seqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boa_seq' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.boa_seqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boa_priority_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.boa_priority_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boa_priority_code' in table 'dbo_spt_results' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.boa_priority_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boa_document_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.boa_document_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boa_document_date' in table 'dbo_spt_results' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.boa_document_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item_count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.item_countColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item_count' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.item_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property buffer_hours_avail() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.buffer_hours_availColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'buffer_hours_avail' in table 'dbo_spt_results' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.buffer_hours_availColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property slimm_pap() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.slimm_papColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'slimm_pap' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.slimm_papColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sos_alc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.sos_alcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sos_alc' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.sos_alcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sor_alc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.sor_alcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sor_alc' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.sor_alcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateDataPulled() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.DateDataPulledColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateDataPulled' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.DateDataPulledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSMA_TimeStamp() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledbo_spt_results.SSMA_TimeStampColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSMA_TimeStamp' in table 'dbo_spt_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_spt_results.SSMA_TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrow_indexNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.row_indexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrow_indexNull()
            Me(Me.tabledbo_spt_results.row_indexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspdnNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.pdnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpdnNull()
            Me(Me.tabledbo_spt_results.pdnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprob_repairNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.prob_repairColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprob_repairNull()
            Me(Me.tabledbo_spt_results.prob_repairColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrepair_res_codeNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.repair_res_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrepair_res_codeNull()
            Me(Me.tabledbo_spt_results.repair_res_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspapNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.papColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpapNull()
            Me(Me.tabledbo_spt_results.papColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscarc_availNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.carc_availColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcarc_availNull()
            Me(Me.tabledbo_spt_results.carc_availColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isparts_availNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.parts_availColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setparts_availNull()
            Me(Me.tabledbo_spt_results.parts_availColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishours_availNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.hours_availColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethours_availNull()
            Me(Me.tabledbo_spt_results.hours_availColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfunds_availNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.funds_availColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfunds_availNull()
            Me(Me.tabledbo_spt_results.funds_availColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrepair_costNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.repair_costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrepair_costNull()
            Me(Me.tabledbo_spt_results.repair_costColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrepair_hoursNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.repair_hoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrepair_hoursNull()
            Me(Me.tabledbo_spt_results.repair_hoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issort_valueNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.sort_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsort_valueNull()
            Me(Me.tabledbo_spt_results.sort_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isboa_seqNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.boa_seqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setboa_seqNull()
            Me(Me.tabledbo_spt_results.boa_seqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isboa_priority_codeNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.boa_priority_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setboa_priority_codeNull()
            Me(Me.tabledbo_spt_results.boa_priority_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isboa_document_dateNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.boa_document_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setboa_document_dateNull()
            Me(Me.tabledbo_spt_results.boa_document_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitem_countNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.item_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitem_countNull()
            Me(Me.tabledbo_spt_results.item_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbuffer_hours_availNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.buffer_hours_availColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbuffer_hours_availNull()
            Me(Me.tabledbo_spt_results.buffer_hours_availColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isslimm_papNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.slimm_papColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setslimm_papNull()
            Me(Me.tabledbo_spt_results.slimm_papColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issos_alcNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.sos_alcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsos_alcNull()
            Me(Me.tabledbo_spt_results.sos_alcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issor_alcNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.sor_alcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsor_alcNull()
            Me(Me.tabledbo_spt_results.sor_alcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateDataPulledNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.DateDataPulledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateDataPulledNull()
            Me(Me.tabledbo_spt_results.DateDataPulledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSMA_TimeStampNull() As Boolean
            Return Me.IsNull(Me.tabledbo_spt_results.SSMA_TimeStampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSMA_TimeStampNull()
            Me(Me.tabledbo_spt_results.SSMA_TimeStampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dbo_tblDataDatesRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbo_tblDataDates As dbo_tblDataDatesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledbo_tblDataDates = CType(Me.Table,dbo_tblDataDatesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RIDES_Date() As Date
            Get
                Return CType(Me(Me.tabledbo_tblDataDates.RIDES_DateColumn),Date)
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.RIDES_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OC_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledbo_tblDataDates.OC_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OC_Date' in table 'dbo_tblDataDates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.OC_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OO_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledbo_tblDataDates.OO_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OO_Date' in table 'dbo_tblDataDates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.OO_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledbo_tblDataDates.SA_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SA_Date' in table 'dbo_tblDataDates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.SA_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WR_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledbo_tblDataDates.WR_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WR_Date' in table 'dbo_tblDataDates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.WR_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxMICAPDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_tblDataDates.MaxMICAPDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxMICAPDate' in table 'dbo_tblDataDates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.MaxMICAPDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrentQTR() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_tblDataDates.CurrentQTRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentQTR' in table 'dbo_tblDataDates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.CurrentQTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GetOff() As Boolean
            Get
                Return CType(Me(Me.tabledbo_tblDataDates.GetOffColumn),Boolean)
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.GetOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_tblDataDates.MsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Msg' in table 'dbo_tblDataDates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_tblDataDates.MsgColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
