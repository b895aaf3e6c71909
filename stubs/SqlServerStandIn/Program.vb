' SqlServerStandIn: a stand-in for SQL Server, for DREPMan's MAN_DREP database where no SQL Server can be had.
' It listens on 127.0.0.1, speaks enough TDS for System.Data.SqlClient and runs the statements in SQLite.
' Usage: SqlServerStandIn.exe <port> <database file> <schema script>
'   A database file that does not exist yet is created and gets the schema script (T-SQL CREATE TABLEs) applied.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class StandInServer
    Implements IDisposable

    Private ReadOnly _listener As TcpListener
    Private ReadOnly _databasePath As String
    Private ReadOnly _clients As New List(Of TcpClient)

    Public Sub New(port As Integer, databasePath As String, schemaPath As String)
        _databasePath = databasePath
        If Not File.Exists(databasePath) Then SqlStore.CreateDatabase(databasePath, File.ReadAllText(schemaPath))
        _listener = New TcpListener(IPAddress.Loopback, port)
    End Sub

    ' Starts listening; each client connection is served on its own background thread.
    Public Sub Start()
        _listener.Start()
        Dim acceptThread As New Thread(AddressOf AcceptClients) With {.IsBackground = True}
        acceptThread.Start()
    End Sub

    Private Sub AcceptClients()
        Try
            Do
                Dim client = _listener.AcceptTcpClient()
                SyncLock _clients
                    _clients.Add(client)
                End SyncLock
                Dim clientThread As New Thread(Sub() Serve(client)) With {.IsBackground = True}
                clientThread.Start()
            Loop
        Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
            ' the listener was stopped
        End Try
    End Sub

    Private Sub Serve(client As TcpClient)
        Try
            Using session As New TdsSession(client.GetStream(), _databasePath)
                session.Run()
            End Using
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is ObjectDisposedException
            ' the client went away, or the server was stopped
        Finally
            client.Close()
            SyncLock _clients
                _clients.Remove(client)
            End SyncLock
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _listener.Stop()
        SyncLock _clients
            For Each client In _clients
                client.Close()
            Next
        End SyncLock
    End Sub
End Class

Module Program
    Function Main(args As String()) As Integer
        If args.Length <> 3 Then
            Console.Error.WriteLine("usage: SqlServerStandIn.exe <port> <database file> <schema script>")
            Return 2
        End If
        Using server As New StandInServer(Integer.Parse(args(0)), args(1), args(2))
            server.Start()
            Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & args(0) & ", database " & args(1))
            Thread.Sleep(Timeout.Infinite)
        End Using
        Return 0
    End Function
End Module
