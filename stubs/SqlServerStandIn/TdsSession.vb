' SqlServerStandIn: a stand-in for SQL Server. This part serves one client connection:
' PRELOGIN, LOGIN7, SQL batches, RPC sp_executesql, transaction manager requests and attention ([MS-TDS] 2.2.1),
' running each statement on the session's own SQLite connection.
Friend Class TdsSession
    Implements IDisposable

    Private Const PacketSize As Integer = 4096
    Private ReadOnly _net As Stream
    Private ReadOnly _db As SqliteConnection
    Private _transaction As Long          ' descriptor of the open transaction, 0 when there is none
    Private _lastTransaction As Long

    Sub New(net As Stream, databasePath As String)
        _net = net
        _db = SqlStore.Open(databasePath)
    End Sub

    Sub Run()
        Do
            Dim type As Byte, status As Byte
            Dim message = ReadMessage(type, status)
            If message Is Nothing Then Return
            ' A reset only rolls back an open transaction here, while SQL Server also resets the
            ' rest of the session's state.
            If (status And &H18) = &H8 AndAlso _transaction <> 0 Then EndTransaction(False)   ' RESETCONNECTION
            Dim request As New TdsReader(message)
            Dim reply As New TdsWriter()
            Select Case type
                Case 18 : PreLogin(reply)
                Case 16 : Login(message, reply)
                Case 1
                    request.SkipAllHeaders()
                    RunSql(reply, request.ReadRest(), New List(Of SqliteParameter), False)
                Case 3 : Rpc(request, reply)
                Case 14 : TransactionRequest(request, reply)
                Case 6 : reply.Done(TokenDone, DoneAttention, 0, 0)
                Case Else : reply.Failure("message type " & type & " is not supported", TokenDone)
            End Select
            Send(reply.ToArray())
        Loop
    End Sub

    ' A message is one or more packets: 8-byte header (type, status, big-endian length, ...), last one has status bit 1.
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim body As New MemoryStream()
        Do
            Dim header = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            If body.Length = 0 Then type = header(0) : status = header(1)
            Dim data = ReadExactly(header(2) * 256 + header(3) - 8)
            If data Is Nothing Then Return Nothing
            body.Write(data, 0, data.Length)
            If (header(1) And 1) = 1 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadExactly(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done = 0
        While done < count
            Dim n = _net.Read(buffer, done, count - done)
            If n = 0 Then Return Nothing
            done += n
        End While
        Return buffer
    End Function

    Private Sub Send(data As Byte())
        Dim offset = 0, packetId = 1
        Do
            Dim n = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last = offset + n = data.Length
            ' The header's SPID field is always zero here, where SQL Server puts the session's id.
            Dim header As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 0, CByte(packetId And &HFF), 0}
            Dim packet = header.Concat(data.Skip(offset).Take(n)).ToArray()
            _net.Write(packet, 0, packet.Length)         ' one write per packet, so that Nagle's delay does not hold it
            offset += n : packetId += 1
        Loop Until offset = data.Length
        _net.Flush()
    End Sub

    ' PRELOGIN reply: VERSION, ENCRYPTION = not supported (so no TLS follows), INSTOPT = ok, MARS = off.
    Private Sub PreLogin(reply As TdsWriter)
        Dim options = {New Byte() {12, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim ids = {0, 1, 2, 4}
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            reply.Write(New Byte() {CByte(ids(i)), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(options(i).Length)})
            offset += options(i).Length
        Next
        reply.Write(CByte(&HFF))
        For Each optionData In options
            reply.Write(optionData)
        Next
    End Sub

    ' LOGIN7: any user and password are accepted; the reply names the database asked for.
    Private Sub Login(message As Byte(), reply As TdsWriter)
        Dim database = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), BitConverter.ToUInt16(message, 70) * 2)
        ' Whatever database name the client asks for is granted, and every session uses the one
        ' SQLite file; SQL Server fails the login for a database it does not have.
        reply.EnvChange(1, TdsWriter.BVarChar(If(database = "", "master", database)), TdsWriter.BVarChar("master"))
        reply.EnvChange(7, TdsWriter.BVarByte(Collation), TdsWriter.BVarByte({}))
        reply.LoginAck()
        ' Every error carries number 50000, state 1 and severity 16, whatever SQLite reported, so
        ' a client cannot tell errors apart by number as it can with SQL Server.
        reply.EnvChange(4, TdsWriter.BVarChar(PacketSize.ToString()), TdsWriter.BVarChar(PacketSize.ToString()))
        reply.Done(TokenDone, 0, 0, 0)
    End Sub

    ' RPC: only sp_executesql (procedure id 10): its first parameter is the SQL, the second declares the rest.
    Private Sub Rpc(request As TdsReader, reply As TdsWriter)
        request.SkipAllHeaders()
        Dim nameLength = request.ReadUInt16()
        Dim isExecuteSql = If(nameLength = &HFFFF, request.ReadUInt16() = 10,
                              request.ReadUnicode(nameLength).EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase))
        request.ReadUInt16()                                          ' option flags
        Dim values As New List(Of SqliteParameter)
        Try
            While request.More()
                Dim name = request.ReadUnicode(request.ReadByte())
                request.ReadByte()                                    ' status flags
                values.Add(New SqliteParameter(name, request.ReadValue()))
            End While
            If Not isExecuteSql OrElse values.Count = 0 Then Throw New NotSupportedException("only sp_executesql is supported")
        Catch ex As NotSupportedException
            reply.Failure(ex.Message, TokenDoneProc)
            Return
        End Try
        RunSql(reply, CStr(values(0).Value), values.Skip(2).ToList(), True)
    End Sub

    ' Runs a batch statement by statement: a result set or a row count for each, and an ERROR token,
    ' with SQLite's message, for the first statement that fails (the rest of the batch is not run).
    Private Sub RunSql(reply As TdsWriter, sql As String, parameters As List(Of SqliteParameter), inProcedure As Boolean)
        Dim statements = SqlStore.SplitStatements(sql)
        Dim doneToken = If(inProcedure, TokenDoneInProc, TokenDone)
        Dim failed = False
        For i = 0 To statements.Count - 1
            Dim more = If(inProcedure OrElse i < statements.Count - 1, DoneMore, 0)
            Try
                Dim part As New TdsWriter()
                RunStatement(part, statements(i), parameters, doneToken, more)
                reply.Write(part.ToArray())
            Catch ex As Exception
                reply.Failure(ex.Message, doneToken, If(inProcedure, DoneMore, 0))
                failed = True
                Exit For
            End Try
        Next
        If statements.Count = 0 AndAlso Not inProcedure Then reply.Done(TokenDone, 0, 0, 0)
        If inProcedure Then
            reply.ReturnStatus(If(failed, 1, 0))
            reply.Done(TokenDoneProc, If(failed, DoneError, 0), 0, 0)
        End If
    End Sub

    Private Sub RunStatement(reply As TdsWriter, statement As String, parameters As List(Of SqliteParameter), doneToken As Byte, more As Integer)
        Using command = _db.CreateCommand()
            command.CommandText = statement
            For Each p In parameters
                command.Parameters.Add(New SqliteParameter(p.ParameterName, p.Value))
            Next
            Using reader = command.ExecuteReader()
                If reader.FieldCount = 0 Then
                    reader.Close()
                    Dim code = SqlStore.CommandCode(statement)
                    reply.Done(doneToken, more Or If(code = 0, 0, DoneCount), code, If(code = 0, 0, reader.RecordsAffected))
                    Return
                End If
                Dim rows As New List(Of Object())
                While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    reader.GetValues(values)
                    rows.Add(values)
                End While
                Dim columns = Enumerable.Range(0, reader.FieldCount).Select(
                    Function(i) New TdsColumn(reader.GetName(i), reader.GetDataTypeName(i),
                                              rows.Select(Function(r) r(i)).FirstOrDefault(Function(v) Not TypeOf v Is DBNull))).ToList()
                reply.ColumnMetadata(columns)
                For Each values In rows
                    reply.Row(columns, values)
                Next
                reply.Done(doneToken, more Or DoneCount, &HC1, rows.Count)
            End Using
        End Using
    End Sub

    ' Transaction manager request: 5 begin, 7 commit, 8 rollback; the reply's ENVCHANGE carries the descriptor.
    Private Sub TransactionRequest(request As TdsReader, reply As TdsWriter)
        request.SkipAllHeaders()
        Dim kind = request.ReadUInt16()
        Try
            Select Case kind
                Case 5
                    SqlStore.Execute(_db, "BEGIN")
                    _lastTransaction += 1
                    _transaction = _lastTransaction
                    reply.EnvChange(8, TdsWriter.BVarByte(BitConverter.GetBytes(_transaction)), TdsWriter.BVarByte({}))
                Case 7, 8
                    Dim descriptor = BitConverter.GetBytes(_transaction)
                    EndTransaction(kind = 7)
                    reply.EnvChange(CByte(If(kind = 7, 9, 10)), TdsWriter.BVarByte({}), TdsWriter.BVarByte(descriptor))
                Case Else
                    ' Save points and the other transaction manager requests come back as errors
                    ' here, while SQL Server carries out save points.
                    Throw New NotSupportedException("transaction request " & kind & " is not supported")
            End Select
            reply.Done(TokenDone, 0, 0, 0)
        Catch ex As Exception
            reply.Failure(ex.Message, TokenDone)
        End Try
    End Sub

    Private Sub EndTransaction(commit As Boolean)
        _transaction = 0
        SqlStore.Execute(_db, If(commit, "COMMIT", "ROLLBACK"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _db.Dispose()
    End Sub
End Class
