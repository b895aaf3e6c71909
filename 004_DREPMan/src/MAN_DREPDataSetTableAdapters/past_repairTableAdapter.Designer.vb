Option Strict Off
Option Explicit On

Namespace MAN_DREPDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class past_repairTableAdapter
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
            tableMapping.DataSetTable = "past_repair"
            tableMapping.ColumnMappings.Add("NIIN", "NIIN")
            tableMapping.ColumnMappings.Add("FirstQuarterPastRepair", "FirstQuarterPastRepair")
            tableMapping.ColumnMappings.Add("SecondQuarterPastRepair", "SecondQuarterPastRepair")
            tableMapping.ColumnMappings.Add("ThirdQuarterPastRepair", "ThirdQuarterPastRepair")
            tableMapping.ColumnMappings.Add("FirstQuarterPastAddlRepair", "FirstQuarterPastAddlRepair")
            tableMapping.ColumnMappings.Add("SecondQuarterPastAddlRepair", "SecondQuarterPastAddlRepair")
            tableMapping.ColumnMappings.Add("ThirdQuarterPastAddlRepair", "ThirdQuarterPastAddlRepair")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[past_repair] WHERE (([NIIN] = @Original_NIIN) AND ((@IsNull_Fi"& _ 
                "rstQuarterPastRepair = 1 AND [FirstQuarterPastRepair] IS NULL) OR ([FirstQuarter"& _ 
                "PastRepair] = @Original_FirstQuarterPastRepair)) AND ((@IsNull_SecondQuarterPast"& _ 
                "Repair = 1 AND [SecondQuarterPastRepair] IS NULL) OR ([SecondQuarterPastRepair] "& _ 
                "= @Original_SecondQuarterPastRepair)) AND ((@IsNull_ThirdQuarterPastRepair = 1 A"& _ 
                "ND [ThirdQuarterPastRepair] IS NULL) OR ([ThirdQuarterPastRepair] = @Original_Th"& _ 
                "irdQuarterPastRepair)) AND ((@IsNull_FirstQuarterPastAddlRepair = 1 AND [FirstQu"& _ 
                "arterPastAddlRepair] IS NULL) OR ([FirstQuarterPastAddlRepair] = @Original_First"& _ 
                "QuarterPastAddlRepair)) AND ((@IsNull_SecondQuarterPastAddlRepair = 1 AND [Secon"& _ 
                "dQuarterPastAddlRepair] IS NULL) OR ([SecondQuarterPastAddlRepair] = @Original_S"& _ 
                "econdQuarterPastAddlRepair)) AND ((@IsNull_ThirdQuarterPastAddlRepair = 1 AND [T"& _ 
                "hirdQuarterPastAddlRepair] IS NULL) OR ([ThirdQuarterPastAddlRepair] = @Original"& _ 
                "_ThirdQuarterPastAddlRepair)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIIN", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIIN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_FirstQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstQuarterPastRepair", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FirstQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstQuarterPastRepair", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SecondQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecondQuarterPastRepair", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SecondQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecondQuarterPastRepair", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ThirdQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThirdQuarterPastRepair", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ThirdQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThirdQuarterPastRepair", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_FirstQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FirstQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SecondQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecondQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SecondQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecondQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ThirdQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThirdQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ThirdQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThirdQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[past_repair] ([NIIN], [FirstQuarterPastRepair], [SecondQuarter"& _ 
                "PastRepair], [ThirdQuarterPastRepair], [FirstQuarterPastAddlRepair], [SecondQuar"& _ 
                "terPastAddlRepair], [ThirdQuarterPastAddlRepair]) VALUES (@NIIN, @FirstQuarterPa"& _ 
                "stRepair, @SecondQuarterPastRepair, @ThirdQuarterPastRepair, @FirstQuarterPastAd"& _ 
                "dlRepair, @SecondQuarterPastAddlRepair, @ThirdQuarterPastAddlRepair);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT NIIN, FirstQuarterPastRepair, SecondQuarterP"& _ 
                "astRepair, ThirdQuarterPastRepair, FirstQuarterPastAddlRepair, SecondQuarterPast"& _ 
                "AddlRepair, ThirdQuarterPastAddlRepair FROM past_repair WHERE (NIIN = @NIIN)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIIN", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIIN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstQuarterPastRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecondQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecondQuarterPastRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ThirdQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThirdQuarterPastRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecondQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecondQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ThirdQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThirdQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[past_repair] SET [NIIN] = @NIIN, [FirstQuarterPastRepair] = @First"& _ 
                "QuarterPastRepair, [SecondQuarterPastRepair] = @SecondQuarterPastRepair, [ThirdQ"& _ 
                "uarterPastRepair] = @ThirdQuarterPastRepair, [FirstQuarterPastAddlRepair] = @Fir"& _ 
                "stQuarterPastAddlRepair, [SecondQuarterPastAddlRepair] = @SecondQuarterPastAddlR"& _ 
                "epair, [ThirdQuarterPastAddlRepair] = @ThirdQuarterPastAddlRepair WHERE (([NIIN]"& _ 
                " = @Original_NIIN) AND ((@IsNull_FirstQuarterPastRepair = 1 AND [FirstQuarterPas"& _ 
                "tRepair] IS NULL) OR ([FirstQuarterPastRepair] = @Original_FirstQuarterPastRepair"& _ 
                ")) AND ((@IsNull_SecondQuarterPastRepair = 1 AND [SecondQuarterPastRepair] IS NUL"& _ 
                "L) OR ([SecondQuarterPastRepair] = @Original_SecondQuarterPastRepair)) AND ((@Is"& _ 
                "Null_ThirdQuarterPastRepair = 1 AND [ThirdQuarterPastRepair] IS NULL) OR ([Third"& _ 
                "QuarterPastRepair] = @Original_ThirdQuarterPastRepair)) AND ((@IsNull_FirstQuart"& _ 
                "erPastAddlRepair = 1 AND [FirstQuarterPastAddlRepair] IS NULL) OR ([FirstQuarter"& _ 
                "PastAddlRepair] = @Original_FirstQuarterPastAddlRepair)) AND ((@IsNull_SecondQuar"& _ 
                "terPastAddlRepair = 1 AND [SecondQuarterPastAddlRepair] IS NULL) OR ([SecondQuar"& _ 
                "terPastAddlRepair] = @Original_SecondQuarterPastAddlRepair)) AND ((@IsNull_Third"& _ 
                "QuarterPastAddlRepair = 1 AND [ThirdQuarterPastAddlRepair] IS NULL) OR ([ThirdQu"& _ 
                "arterPastAddlRepair] = @Original_ThirdQuarterPastAddlRepair)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SEL"& _ 
                "ECT NIIN, FirstQuarterPastRepair, SecondQuarterPastRepair, ThirdQuarterPastRepai"& _ 
                "r, FirstQuarterPastAddlRepair, SecondQuarterPastAddlRepair, ThirdQuarterPastAddl"& _ 
                "Repair FROM past_repair WHERE (NIIN = @NIIN)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIIN", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIIN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstQuarterPastRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecondQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecondQuarterPastRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ThirdQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThirdQuarterPastRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecondQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecondQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ThirdQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThirdQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIIN", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIIN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_FirstQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstQuarterPastRepair", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FirstQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstQuarterPastRepair", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SecondQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecondQuarterPastRepair", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SecondQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecondQuarterPastRepair", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ThirdQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThirdQuarterPastRepair", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ThirdQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThirdQuarterPastRepair", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_FirstQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FirstQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SecondQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecondQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SecondQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecondQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ThirdQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThirdQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ThirdQuarterPastAddlRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThirdQuarterPastAddlRepair", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT NIIN, FirstQuarterPastRepair, SecondQuarterPastRepair, ThirdQuarterPastRep"& _ 
                "air, FirstQuarterPastAddlRepair, SecondQuarterPastAddlRepair, ThirdQuarterPastAd"& _ 
                "dlRepair FROM dbo.past_repair"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As MAN_DREPDataSet.past_repairDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As MAN_DREPDataSet.past_repairDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As MAN_DREPDataSet.past_repairDataTable = New MAN_DREPDataSet.past_repairDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As MAN_DREPDataSet.past_repairDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As MAN_DREPDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "past_repair")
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
        Public Overloads Overridable Function Delete(ByVal Original_NIIN As String, ByVal Original_FirstQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal Original_SecondQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal Original_ThirdQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal Original_FirstQuarterPastAddlRepair As Global.System.Nullable(Of Integer), ByVal Original_SecondQuarterPastAddlRepair As Global.System.Nullable(Of Integer), ByVal Original_ThirdQuarterPastAddlRepair As Global.System.Nullable(Of Integer)) As Integer
            If (Original_NIIN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NIIN")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_NIIN,String)
            End If
            If (Original_FirstQuarterPastRepair.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_FirstQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_SecondQuarterPastRepair.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_SecondQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_ThirdQuarterPastRepair.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ThirdQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_FirstQuarterPastAddlRepair.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_FirstQuarterPastAddlRepair.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_SecondQuarterPastAddlRepair.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_SecondQuarterPastAddlRepair.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_ThirdQuarterPastAddlRepair.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_ThirdQuarterPastAddlRepair.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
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
        Public Overloads Overridable Function Insert(ByVal NIIN As String, ByVal FirstQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal SecondQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal ThirdQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal FirstQuarterPastAddlRepair As Global.System.Nullable(Of Integer), ByVal SecondQuarterPastAddlRepair As Global.System.Nullable(Of Integer), ByVal ThirdQuarterPastAddlRepair As Global.System.Nullable(Of Integer)) As Integer
            If (NIIN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NIIN")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(NIIN,String)
            End If
            If (FirstQuarterPastRepair.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(FirstQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SecondQuarterPastRepair.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SecondQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ThirdQuarterPastRepair.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ThirdQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (FirstQuarterPastAddlRepair.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(FirstQuarterPastAddlRepair.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (SecondQuarterPastAddlRepair.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(SecondQuarterPastAddlRepair.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (ThirdQuarterPastAddlRepair.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ThirdQuarterPastAddlRepair.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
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
        Public Overloads Overridable Function Update(ByVal NIIN As String, ByVal FirstQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal SecondQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal ThirdQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal FirstQuarterPastAddlRepair As Global.System.Nullable(Of Integer), ByVal SecondQuarterPastAddlRepair As Global.System.Nullable(Of Integer), ByVal ThirdQuarterPastAddlRepair As Global.System.Nullable(Of Integer), ByVal Original_NIIN As String, ByVal Original_FirstQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal Original_SecondQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal Original_ThirdQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal Original_FirstQuarterPastAddlRepair As Global.System.Nullable(Of Integer), ByVal Original_SecondQuarterPastAddlRepair As Global.System.Nullable(Of Integer), ByVal Original_ThirdQuarterPastAddlRepair As Global.System.Nullable(Of Integer)) As Integer
            If (NIIN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NIIN")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(NIIN,String)
            End If
            If (FirstQuarterPastRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(FirstQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SecondQuarterPastRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SecondQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ThirdQuarterPastRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ThirdQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (FirstQuarterPastAddlRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(FirstQuarterPastAddlRepair.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (SecondQuarterPastAddlRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SecondQuarterPastAddlRepair.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (ThirdQuarterPastAddlRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ThirdQuarterPastAddlRepair.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_NIIN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NIIN")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_NIIN,String)
            End If
            If (Original_FirstQuarterPastRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_FirstQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Original_SecondQuarterPastRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_SecondQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Original_ThirdQuarterPastRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_ThirdQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Original_FirstQuarterPastAddlRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_FirstQuarterPastAddlRepair.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_SecondQuarterPastAddlRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_SecondQuarterPastAddlRepair.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_ThirdQuarterPastAddlRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_ThirdQuarterPastAddlRepair.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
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
        Public Overloads Overridable Function Update(ByVal FirstQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal SecondQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal ThirdQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal FirstQuarterPastAddlRepair As Global.System.Nullable(Of Integer), ByVal SecondQuarterPastAddlRepair As Global.System.Nullable(Of Integer), ByVal ThirdQuarterPastAddlRepair As Global.System.Nullable(Of Integer), ByVal Original_NIIN As String, ByVal Original_FirstQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal Original_SecondQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal Original_ThirdQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal Original_FirstQuarterPastAddlRepair As Global.System.Nullable(Of Integer), ByVal Original_SecondQuarterPastAddlRepair As Global.System.Nullable(Of Integer), ByVal Original_ThirdQuarterPastAddlRepair As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(Original_NIIN, FirstQuarterPastRepair, SecondQuarterPastRepair, ThirdQuarterPastRepair, FirstQuarterPastAddlRepair, SecondQuarterPastAddlRepair, ThirdQuarterPastAddlRepair, Original_NIIN, Original_FirstQuarterPastRepair, Original_SecondQuarterPastRepair, Original_ThirdQuarterPastRepair, Original_FirstQuarterPastAddlRepair, Original_SecondQuarterPastAddlRepair, Original_ThirdQuarterPastAddlRepair)
        End Function
    End Class
    
End Namespace
