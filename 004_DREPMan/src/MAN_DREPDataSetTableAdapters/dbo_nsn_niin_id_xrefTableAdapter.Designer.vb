Option Strict Off
Option Explicit On

Namespace MAN_DREPDataSetTableAdapters
    
    Partial Public Class dbo_MasterQueryTableTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal StockClass As String, ByVal Master_NSN As String, ByVal Noun As String, ByVal IMS As String, ByVal PMS As String, ByVal MMAC As String, ByVal SOR As String, ByVal Shop As String, ByVal WSPITSorEXPRESS As String, ByVal WW_Serviceable As Global.System.Nullable(Of Integer), ByVal Serviceable_Intransit As Global.System.Nullable(Of Integer), ByVal RO As Global.System.Nullable(Of Integer), ByVal PlusorMinusRO As Global.System.Nullable(Of Integer), ByVal QuarterlyDemandRate As Global.System.Nullable(Of Double), ByVal FirstQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal SecondQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal ThirdQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal PlusOrMinusDemand As Global.System.Nullable(Of Integer), ByVal ProjectedthisQuarter As Global.System.Nullable(Of Integer), ByVal ProducedthisQuarter As Global.System.Nullable(Of Integer), ByVal On_Work_Order As Global.System.Nullable(Of Integer), ByVal BackordersMICAP As Global.System.Nullable(Of Integer), ByVal MICAP_JCS_Flag As Global.System.Nullable(Of Double), ByVal BackordersYBQ As Global.System.Nullable(Of Integer), ByVal BackordersPriority As Global.System.Nullable(Of Integer), ByVal BackordersRoutine As Global.System.Nullable(Of Integer), ByVal BackordersFMS As Global.System.Nullable(Of Integer), ByVal BackordersTotal As Global.System.Nullable(Of Integer), ByVal ShopFlowDays As Global.System.Nullable(Of Integer), ByVal ShopFlowDaysSRC As String, ByVal CompMonthNYear As String, ByVal p1 As Global.System.Nullable(Of Double), ByVal p4 As String, ByVal p7 As Global.System.Nullable(Of Integer), ByVal p10 As String, ByVal p13 As Global.System.Nullable(Of Integer), ByVal p16 As String, ByVal p19 As Global.System.Nullable(Of Double), ByVal p22 As Global.System.Nullable(Of Double), ByVal p25 As Global.System.Nullable(Of Double), ByVal p28 As Global.System.Nullable(Of Double), ByVal p31 As Global.System.Nullable(Of Double), ByVal p34 As Global.System.Nullable(Of Double), ByVal p37 As Global.System.Nullable(Of Double), ByVal p40 As Global.System.Nullable(Of Double), ByVal DLM_PROG_8 As Global.System.Nullable(Of Double), ByVal DLM_PROG_4 As Global.System.Nullable(Of Double), ByVal BaseRepGen_4cast As Global.System.Nullable(Of Double), ByVal NRTS_4cast As Global.System.Nullable(Of Double), ByVal RTS_4cast As Global.System.Nullable(Of Double), ByVal DepRepGen_4cast As Global.System.Nullable(Of Double), ByVal OIM_4cast As Global.System.Nullable(Of Double), ByVal DLM_4cast As Global.System.Nullable(Of Double), ByVal MISTR_4cast As Global.System.Nullable(Of Double), ByVal PDM_4cast As Global.System.Nullable(Of Double), ByVal EOH_4cast As Global.System.Nullable(Of Double), ByVal AVG_MTBD_8 As Global.System.Nullable(Of Double), ByVal AVG_MTBD_4 As Global.System.Nullable(Of Double), ByVal p43 As Global.System.Nullable(Of Integer), ByVal p46 As Global.System.Nullable(Of Integer), ByVal p49 As Global.System.Nullable(Of Integer), ByVal p52 As Global.System.Nullable(Of Integer), ByVal p55 As Global.System.Nullable(Of Integer), ByVal p58 As Global.System.Nullable(Of Integer), ByVal p61 As Global.System.Nullable(Of Double), ByVal p64 As Global.System.Nullable(Of Double), ByVal p67 As String, ByVal p70 As Global.System.Nullable(Of Integer), ByVal p73 As Global.System.Nullable(Of Integer), ByVal p76 As Global.System.Nullable(Of Integer), ByVal p79 As Global.System.Nullable(Of Integer), ByVal DOTM As Global.System.Nullable(Of Integer), ByVal p82 As Global.System.Nullable(Of Integer), ByVal p85 As Global.System.Nullable(Of Integer), ByVal p88 As Global.System.Nullable(Of Integer), ByVal p91 As Global.System.Nullable(Of Integer), ByVal p94 As Global.System.Nullable(Of Integer), ByVal p97 As Global.System.Nullable(Of Integer), ByVal p100 As Global.System.Nullable(Of Integer), ByVal p103 As Global.System.Nullable(Of Integer), ByVal p106 As Global.System.Nullable(Of Integer), ByVal p109 As Global.System.Nullable(Of Integer), ByVal p112 As Global.System.Nullable(Of Integer), ByVal p115 As Global.System.Nullable(Of Integer), ByVal p118 As Global.System.Nullable(Of Integer), ByVal p121 As Global.System.Nullable(Of Integer), ByVal p124 As Global.System.Nullable(Of Integer), ByVal ES As String, ByVal p127 As String, ByVal NAME As String, ByVal ORG As String, ByVal PHONE As String, ByVal p130 As Global.System.Nullable(Of Integer), ByVal p133 As Global.System.Nullable(Of Integer), ByVal p136 As Global.System.Nullable(Of Integer), ByVal p139 As Global.System.Nullable(Of Integer), ByVal p142 As Global.System.Nullable(Of Integer), ByVal p145 As String, ByVal p148 As Global.System.Nullable(Of Integer), ByVal p151 As Global.System.Nullable(Of Integer), ByVal p154 As String, ByVal p157 As Global.System.Nullable(Of Integer), ByVal QTR1 As String, ByVal QTR2 As String, ByVal QTR3 As String, ByVal QTR4 As String, ByVal p160 As Global.System.Nullable(Of Integer), ByVal p163 As Global.System.Nullable(Of Integer), ByVal p166 As Global.System.Nullable(Of Integer), ByVal SOS As String, ByVal flags As Global.System.Nullable(Of Byte), ByVal HotPjt As String, ByVal HP_Total As Global.System.Nullable(Of Integer), ByVal NewBOs As Global.System.Nullable(Of Integer), ByVal Item_Count As Global.System.Nullable(Of Integer), ByVal Carc_Avail As String, ByVal Parts_avail As String, ByVal Hours_Avail As String, ByVal Funds_Avail As String, ByVal Sort_Value As Global.System.Nullable(Of Double), ByVal Pushed As Global.System.Nullable(Of Integer), ByVal AAC As String, ByVal ERRC As String, ByVal SRC As String, ByVal BDGT_CD As String, ByVal MISTR_CNDMN_8 As Global.System.Nullable(Of Double), ByVal MISTR_CNDMN_4 As Global.System.Nullable(Of Double), ByVal DEPOT_CNDMN_8 As Global.System.Nullable(Of Double), ByVal DEPOT_CNDMN_4 As Global.System.Nullable(Of Double), ByVal SPARE_CUR_QTR As Global.System.Nullable(Of Integer), ByVal SPARE_PAST_1_QTR As Global.System.Nullable(Of Integer), ByVal SPARE_PAST_2_QTR As Global.System.Nullable(Of Integer), ByVal SPARE_PAST_3_QTR As Global.System.Nullable(Of Integer), ByVal BackorderCommentStatus As Global.System.Nullable(Of Byte), ByVal HAS_MRT As Global.System.Nullable(Of Boolean), ByVal BASE_CNDMN_8 As Global.System.Nullable(Of Double), ByVal BASE_CNDMN_4 As Global.System.Nullable(Of Double), ByVal LAST_PROCUR_DATE As Global.System.Nullable(Of Date), ByVal Original_NIIN As String, ByVal Original_SSMA_TimeStamp As Byte()) As Integer
            Return Me.Update(Original_NIIN, StockClass, Master_NSN, Noun, IMS, PMS, MMAC, SOR, Shop, WSPITSorEXPRESS, WW_Serviceable, Serviceable_Intransit, RO, PlusorMinusRO, QuarterlyDemandRate, FirstQuarterPastRepair, SecondQuarterPastRepair, ThirdQuarterPastRepair, PlusOrMinusDemand, ProjectedthisQuarter, ProducedthisQuarter, On_Work_Order, BackordersMICAP, MICAP_JCS_Flag, BackordersYBQ, BackordersPriority, BackordersRoutine, BackordersFMS, BackordersTotal, ShopFlowDays, ShopFlowDaysSRC, CompMonthNYear, p1, p4, p7, p10, p13, p16, p19, p22, p25, p28, p31, p34, p37, p40, DLM_PROG_8, DLM_PROG_4, BaseRepGen_4cast, NRTS_4cast, RTS_4cast, DepRepGen_4cast, OIM_4cast, DLM_4cast, MISTR_4cast, PDM_4cast, EOH_4cast, AVG_MTBD_8, AVG_MTBD_4, p43, p46, p49, p52, p55, p58, p61, p64, p67, p70, p73, p76, p79, DOTM, p82, p85, p88, p91, p94, p97, p100, p103, p106, p109, p112, p115, p118, p121, p124, ES, p127, NAME, ORG, PHONE, p130, p133, p136, p139, p142, p145, p148, p151, p154, p157, QTR1, QTR2, QTR3, QTR4, p160, p163, p166, SOS, flags, HotPjt, HP_Total, NewBOs, Item_Count, Carc_Avail, Parts_avail, Hours_Avail, Funds_Avail, Sort_Value, Pushed, AAC, ERRC, SRC, BDGT_CD, MISTR_CNDMN_8, MISTR_CNDMN_4, DEPOT_CNDMN_8, DEPOT_CNDMN_4, SPARE_CUR_QTR, SPARE_PAST_1_QTR, SPARE_PAST_2_QTR, SPARE_PAST_3_QTR, BackorderCommentStatus, HAS_MRT, BASE_CNDMN_8, BASE_CNDMN_4, LAST_PROCUR_DATE, Original_NIIN, Original_SSMA_TimeStamp)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class dbo_nsn_niin_id_xrefTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "dbo_nsn_niin_id_xref"
            tableMapping.ColumnMappings.Add("nsn", "nsn")
            tableMapping.ColumnMappings.Add("niin_id", "niin_id")
            tableMapping.ColumnMappings.Add("least_preferred_nsn", "least_preferred_nsn")
            tableMapping.ColumnMappings.Add("time_stamp", "time_stamp")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[dbo_nsn_niin_id_xref] WHERE (([nsn] = @Original_nsn) AND ([nii"& _ 
                "n_id] = @Original_niin_id) AND ([least_preferred_nsn] = @Original_least_preferre"& _ 
                "d_nsn) AND ([time_stamp] = @Original_time_stamp))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nsn", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nsn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_niin_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "niin_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_least_preferred_nsn", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "least_preferred_nsn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_time_stamp", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "time_stamp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[dbo_nsn_niin_id_xref] ([nsn], [niin_id], [least_preferred_nsn]"& _ 
                ", [time_stamp]) VALUES (@nsn, @niin_id, @least_preferred_nsn, @time_stamp);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT nsn, niin_id, least_prefe"& _ 
                "rred_nsn, time_stamp FROM dbo_nsn_niin_id_xref WHERE (nsn = @nsn)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nsn", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nsn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@niin_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "niin_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@least_preferred_nsn", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "least_preferred_nsn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@time_stamp", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "time_stamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[dbo_nsn_niin_id_xref] SET [nsn] = @nsn, [niin_id] = @niin_id, [leas"& _ 
                "t_preferred_nsn] = @least_preferred_nsn, [time_stamp] = @time_stamp WHERE (([nsn]"& _ 
                " = @Original_nsn) AND ([niin_id] = @Original_niin_id) AND ([least_preferred_nsn]"& _ 
                " = @Original_least_preferred_nsn) AND ([time_stamp] = @Original_time_stamp));"& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT nsn, niin_id, least_preferred_nsn, time_stamp FROM dbo_nsn_niin_id_xref"& _ 
                " WHERE (nsn = @nsn)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nsn", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nsn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@niin_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "niin_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@least_preferred_nsn", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "least_preferred_nsn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@time_stamp", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "time_stamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nsn", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nsn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_niin_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "niin_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_least_preferred_nsn", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "least_preferred_nsn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_time_stamp", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "time_stamp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.DREP_Man.My.MySettings.Default.MAN_DREPConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT nsn, niin_id, least_preferred_nsn, time_stamp FROM dbo.dbo_nsn_niin_id_xref"& _ 
                ""
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As MAN_DREPDataSet.dbo_nsn_niin_id_xrefDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As MAN_DREPDataSet.dbo_nsn_niin_id_xrefDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As MAN_DREPDataSet.dbo_nsn_niin_id_xrefDataTable = New MAN_DREPDataSet.dbo_nsn_niin_id_xrefDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As MAN_DREPDataSet.dbo_nsn_niin_id_xrefDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As MAN_DREPDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "dbo_nsn_niin_id_xref")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_nsn As String, ByVal Original_niin_id As Integer, ByVal Original_least_preferred_nsn As String, ByVal Original_time_stamp As Date) As Integer
            If (Original_nsn Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_nsn")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_nsn,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_niin_id,Integer)
            If (Original_least_preferred_nsn Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_least_preferred_nsn")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_least_preferred_nsn,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_time_stamp,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal nsn As String, ByVal niin_id As Integer, ByVal least_preferred_nsn As String, ByVal time_stamp As Date) As Integer
            If (nsn Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nsn")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(nsn,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(niin_id,Integer)
            If (least_preferred_nsn Is Nothing) Then
                Throw New Global.System.ArgumentNullException("least_preferred_nsn")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(least_preferred_nsn,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(time_stamp,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal nsn As String, ByVal niin_id As Integer, ByVal least_preferred_nsn As String, ByVal time_stamp As Date, ByVal Original_nsn As String, ByVal Original_niin_id As Integer, ByVal Original_least_preferred_nsn As String, ByVal Original_time_stamp As Date) As Integer
            If (nsn Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nsn")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(nsn,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(niin_id,Integer)
            If (least_preferred_nsn Is Nothing) Then
                Throw New Global.System.ArgumentNullException("least_preferred_nsn")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(least_preferred_nsn,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(time_stamp,Date)
            If (Original_nsn Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_nsn")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Original_nsn,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Original_niin_id,Integer)
            If (Original_least_preferred_nsn Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_least_preferred_nsn")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_least_preferred_nsn,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_time_stamp,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal niin_id As Integer, ByVal least_preferred_nsn As String, ByVal time_stamp As Date, ByVal Original_nsn As String, ByVal Original_niin_id As Integer, ByVal Original_least_preferred_nsn As String, ByVal Original_time_stamp As Date) As Integer
            Return Me.Update(Original_nsn, niin_id, least_preferred_nsn, time_stamp, Original_nsn, Original_niin_id, Original_least_preferred_nsn, Original_time_stamp)
        End Function
    End Class
    
End Namespace
