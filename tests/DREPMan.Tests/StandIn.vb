Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection

' Starts the SQL Server stand-in (stubs/SqlServerStandIn) once for the whole test run, in this process,
' on the port of this assembly's config (MAN_DREPConnectionString), with a new database file made from
' 004_DREPMan/src/MAN_DREP.sql; stops it and deletes the file afterwards.
' Mono's settings provider reads My.Settings from <entry assembly>.config, and NUnit's agent has no entry
' assembly, so the connection string is also handed to DREPMan's My.Settings here for its adapters.
<SetUpFixture>
Public Class StandIn
    Private Shared _server As SqlServerStandIn.StandInServer
    Private Shared _databasePath As String

    ' MAN_DREPConnectionString from this assembly's config: the stand-in's port for the tests.
    Public Shared ReadOnly Property ConnectionString As String
        Get
            Dim settings = CType(ConfigurationManager.GetSection("applicationSettings/DREP_Man.My.MySettings"), ClientSettingsSection)
            Return settings.Settings.Get("MAN_DREPConnectionString").Value.ValueXml.InnerText
        End Get
    End Property

    <OneTimeSetUp>
    Public Sub StartStandIn()
        Dim port = Integer.Parse(New SqlConnectionStringBuilder(ConnectionString).DataSource.Split(","c)(1))
        _databasePath = Path.Combine(Path.GetTempPath(), "MAN_DREP-" & Guid.NewGuid().ToString("N") & ".db")
        _server = New SqlServerStandIn.StandInServer(port, _databasePath, Path.Combine(TestContext.CurrentContext.TestDirectory, "MAN_DREP.sql"))
        _server.Start()
        Dim settingsType = GetType(DREP_Man.MAN_DREPDataSet).Assembly.GetType("DREP_Man.My.MySettings")
        Dim settings = CType(settingsType.GetProperty("Default", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Nothing), ApplicationSettingsBase)
        settings("MAN_DREPConnectionString") = ConnectionString
    End Sub

    <OneTimeTearDown>
    Public Sub StopStandIn()
        SqlConnection.ClearAllPools()
        _server.Dispose()
        File.Delete(_databasePath)
    End Sub

    ' Runs SQL against MAN_DREP (to clear tables or put in setup rows); the values go in as @p0, @p1, ...
    ' Returns the number of rows affected.
    Public Shared Function Execute(sql As String, ParamArray values() As Object) As Integer
        Using connection As New SqlConnection(ConnectionString), command As New SqlCommand(sql, connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            connection.Open()
            Return command.ExecuteNonQuery()
        End Using
    End Function
End Class
