' SqlServerStandIn: a stand-in for SQL Server. This part reads and writes TDS data ([MS-TDS] 2.2):
' the values of RPC parameters, and the tokens of a reply (COLMETADATA, ROW, DONE, ERROR, ENVCHANGE, LOGINACK).
Friend Module Tds
    Public Const DoneMore As Integer = &H1, DoneError As Integer = &H2, DoneCount As Integer = &H10, DoneAttention As Integer = &H20
    Public Const TokenDone As Byte = &HFD, TokenDoneProc As Byte = &HFE, TokenDoneInProc As Byte = &HFF
    ' SQL_Latin1_General_CP1_CI_AS
    Public ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Public ReadOnly BaseDate As New Date(1900, 1, 1)
    Public Const TicksPer300th As Double = TimeSpan.TicksPerSecond / 300.0
End Module

' Reads a client message; every message that carries SQL starts with ALL_HEADERS.
Friend Class TdsReader
    Inherits BinaryReader

    Sub New(data As Byte())
        MyBase.New(New MemoryStream(data), Encoding.Unicode)
    End Sub

    Function More() As Boolean
        Return BaseStream.Position < BaseStream.Length
    End Function

    Sub SkipAllHeaders()
        BaseStream.Position = ReadUInt32()
    End Sub

    Function ReadUnicode(chars As Integer) As String
        Return Encoding.Unicode.GetString(ReadBytes(chars * 2))
    End Function

    Function ReadRest() As String
        Return ReadUnicode(CInt((BaseStream.Length - BaseStream.Position) \ 2))
    End Function

    ' A parameter value after its TYPE_INFO, as SQLite takes it: Long, Double, String, Byte() or DBNull.
    Function ReadValue() As Object
        Dim type = ReadByte()
        Select Case type
            Case &H30, &H32 : Return Decode(type, ReadBytes(1))         ' INT1, BIT
            Case &H34 : Return Decode(type, ReadBytes(2))               ' INT2
            Case &H38, &H3B, &H3A : Return Decode(type, ReadBytes(4))    ' INT4, FLT4, DATETIM4
            Case &H7F, &H3E, &H3D : Return Decode(type, ReadBytes(8))    ' INT8, FLT8, DATETIME
            Case &H26, &H68, &H6D, &H6F                                 ' INTN, BITN, FLTN, DATETIMN
                ReadByte()
                Return Decode(type, ReadBytes(ReadByte()))
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD                     ' NVARCHAR, NCHAR, VARCHAR, CHAR, VARBINARY, BINARY
                Dim maxLength = ReadUInt16()
                If type <> &HA5 AndAlso type <> &HAD Then ReadBytes(5)  ' collation
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    data = ReadPlp()
                Else
                    Dim length = ReadUInt16()
                    data = If(length = &HFFFF, Nothing, ReadBytes(length))
                End If
                Return Decode(type, data)
            Case &H63, &H23, &H22                                       ' NTEXT, TEXT, IMAGE
                ReadInt32()
                If type <> &H22 Then ReadBytes(5)
                Dim length = ReadInt32()
                Return Decode(type, If(length < 0, Nothing, ReadBytes(length)))
            Case Else
                ' Parameters of other types, such as decimal, money, uniqueidentifier or the newer
                ' date and time types, end here with an error that the RPC handler reports, where
                ' SQL Server accepts them.
                Throw New NotSupportedException("parameter type 0x" & type.ToString("X2") & " is not supported")
        End Select
    End Function

    ' PLP_BODY: total length, then chunks until a zero-length one.
    Private Function ReadPlp() As Byte()
        If ReadUInt64() = ULong.MaxValue Then Return Nothing
        Dim data As New MemoryStream()
        Do
            Dim chunk = ReadInt32()
            If chunk = 0 Then Return data.ToArray()
            data.Write(ReadBytes(chunk), 0, chunk)
        Loop
    End Function

    Private Shared Function Decode(type As Byte, data As Byte()) As Object
        If data Is Nothing Then Return DBNull.Value
        Select Case type
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(data)
            ' Single-byte text is always read as code page 1252, whatever collation came with the
            ' parameter, where SQL Server decodes it by that collation.
            Case &HA7, &HAF, &H23 : Return Encoding.GetEncoding(1252).GetString(data)
            Case &HA5, &HAD, &H22 : Return data
        End Select
        If data.Length = 0 Then Return DBNull.Value
        Select Case type
            Case &H30, &H34, &H38, &H7F, &H26, &H32, &H68               ' integers and bits, little-endian
                Select Case data.Length
                    Case 1 : Return CLng(data(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(data, 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(data, 0))
                    Case Else : Return BitConverter.ToInt64(data, 0)
                End Select
            Case &H3B, &H3E, &H6D
                Return If(data.Length = 4, CDbl(BitConverter.ToSingle(data, 0)), BitConverter.ToDouble(data, 0))
            Case Else                                                  ' DATETIME, DATETIM4, DATETIMN
                Dim value = If(data.Length = 4,
                               BaseDate.AddDays(BitConverter.ToUInt16(data, 0)).AddMinutes(BitConverter.ToUInt16(data, 2)),
                               BaseDate.AddDays(BitConverter.ToInt32(data, 0)).AddTicks(CLng(BitConverter.ToUInt32(data, 4) * TicksPer300th)))
                Return FormatDate(value)
        End Select
    End Function

    ' Dates are kept as text in SQLite, always in this form so that equal dates compare equal.
    Private Shared Function FormatDate(value As Date) As String
        Return value.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function
End Class

' The TDS type of a result column, from the column's declared type (for an expression, from its first value).
Friend Class TdsColumn
    Public Name As String
    Public Type As Byte          ' &HE7 NVARCHAR, &H26 INTN, &H6D FLTN, &H68 BITN, &H6F DATETIMN, &HA5 VARBINARY, &HAD BINARY
    Public Size As Integer       ' bytes; &HFFFF for a (max) type, sent as PLP

    Sub New(name As String, declared As String, sample As Object)
        Me.Name = name
        If declared = "" Then
            ' A column with no declared type takes its type from its first non-null value, and a
            ' column that is null in every row is sent as int; SQL Server knows an expression's
            ' type from the expression itself.
            declared = If(TypeOf sample Is Long OrElse TypeOf sample Is Integer, "bigint", If(TypeOf sample Is Double, "float",
                       If(TypeOf sample Is Byte(), "varbinary", If(TypeOf sample Is String, "nvarchar", "int"))))
        End If
        Dim m = Regex.Match(declared.ToLowerInvariant(), "^([a-z_ ]+?)\s*(?:\(\s*(\d+)[^)]*\))?$")
        Dim typeName = m.Groups(1).Value
        Dim length = If(m.Groups(2).Success, Long.Parse(m.Groups(2).Value), 0L)
        If typeName.Contains("char") OrElse typeName.Contains("text") Then
            ' Every text column goes out as NVARCHAR, varchar ones too, where SQL Server would
            ' send a single-byte type for a varchar column.
            Type = &HE7 : Size = If(length = 0 OrElse length > 4000 OrElse typeName.Contains("text"), &HFFFF, CInt(length * 2))
        ElseIf typeName = "rowversion" OrElse typeName = "timestamp" Then
            Type = &HAD : Size = 8
        ElseIf typeName.Contains("binary") OrElse typeName = "image" OrElse typeName = "blob" Then
            Type = &HA5 : Size = If(length = 0 OrElse length > 8000, &HFFFF, CInt(length))
        ElseIf typeName.Contains("int") Then
            Type = &H26 : Size = If(typeName = "bigint", 8, If(typeName = "smallint", 2, If(typeName = "tinyint", 1, 4)))
        ElseIf typeName = "float" OrElse typeName.StartsWith("double") OrElse typeName = "real" Then
            Type = &H6D : Size = If(typeName = "real", 4, 8)
        ElseIf typeName = "bit" OrElse typeName = "boolean" Then
            Type = &H68 : Size = 1
        ElseIf typeName.Contains("date") OrElse typeName.Contains("time") Then
            Type = &H6F : Size = 8
        Else
            ' Declared types such as decimal, numeric, money or uniqueidentifier stop the whole
            ' result with this error, though SQL Server returns them.
            Throw New NotSupportedException("column type " & declared & " is not supported")
        End If
    End Sub

    Sub WriteTypeInfo(w As BinaryWriter)
        w.Write(Type)
        Select Case Type
            Case &HE7 : w.Write(CUShort(Size)) : w.Write(Collation)
            Case &HA5, &HAD : w.Write(CUShort(Size))
            Case Else : w.Write(CByte(Size))
        End Select
    End Sub

    Sub WriteValue(w As BinaryWriter, value As Object)
        Dim isNull = value Is Nothing OrElse TypeOf value Is DBNull
        If Type = &HE7 OrElse Type = &HA5 OrElse Type = &HAD Then
            Dim data = If(isNull, Nothing, If(Type = &HE7, Encoding.Unicode.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture)), CType(value, Byte())))
            If Size <> &HFFFF Then
                w.Write(If(isNull, UShort.MaxValue, CUShort(data.Length)))
                If Not isNull Then w.Write(data)
            ElseIf isNull Then
                w.Write(ULong.MaxValue)
            Else
                w.Write(CULng(data.Length))
                If data.Length > 0 Then w.Write(data.Length) : w.Write(data)
                w.Write(0)
            End If
        ElseIf isNull Then
            w.Write(CByte(0))
        Else
            Dim data = FixedBytes(value)
            w.Write(CByte(data.Length))
            w.Write(data)
        End If
    End Sub

    Private Function FixedBytes(value As Object) As Byte()
        Select Case Type
            Case &H26
                Dim number = Convert.ToInt64(value)
                Return BitConverter.GetBytes(number).Take(Size).ToArray()
            Case &H6D
                Return If(Size = 4, BitConverter.GetBytes(Convert.ToSingle(value)), BitConverter.GetBytes(Convert.ToDouble(value)))
            Case &H68
                Return {CByte(If(Convert.ToBoolean(value), 1, 0))}
            Case Else                                                  ' DATETIMN: days since 1900, 1/300 seconds
                Dim d = Convert.ToDateTime(value, CultureInfo.InvariantCulture)
                Dim days = (d.Date - BaseDate).Days
                Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks / TicksPer300th))
                If ticks >= 300L * 86400 Then days += 1 : ticks = 0
                Return BitConverter.GetBytes(days).Concat(BitConverter.GetBytes(CUInt(ticks))).ToArray()
        End Select
    End Function
End Class

' Builds the token stream of a reply.
Friend Class TdsWriter
    Inherits BinaryWriter

    Sub New()
        MyBase.New(New MemoryStream(), Encoding.Unicode)
    End Sub

    Function ToArray() As Byte()
        Return CType(BaseStream, MemoryStream).ToArray()
    End Function

    Shared Function BVarChar(text As String) As Byte()
        Return {CByte(text.Length)}.Concat(Encoding.Unicode.GetBytes(text)).ToArray()
    End Function

    Shared Function BVarByte(data As Byte()) As Byte()
        Return {CByte(data.Length)}.Concat(data).ToArray()
    End Function

    Sub Done(token As Byte, status As Integer, command As Integer, count As Long)
        Write(token) : Write(CUShort(status)) : Write(CUShort(command)) : Write(count)
    End Sub

    ' ENVCHANGE; newValue and oldValue already carry their length prefix (B_VARCHAR or B_VARBYTE).
    Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        Write(CByte(&HE3)) : Write(CUShort(1 + newValue.Length + oldValue.Length))
        Write(type) : Write(newValue) : Write(oldValue)
    End Sub

    Sub LoginAck()
        Dim name = BVarChar("Microsoft SQL Server")
        Write(CByte(&HAD)) : Write(CUShort(1 + 4 + name.Length + 4))
        Write(CByte(1)) : Write(New Byte() {&H74, 0, 0, 4}) : Write(name) : Write(New Byte() {12, 0, 0, 0})
    End Sub

    ' ERROR token (severity 16, the message on one line: SQLite's come as "SQLite error" NEWLINE text),
    ' then the DONE that closes the failed request or statement.
    Sub Failure(message As String, doneToken As Byte, Optional more As Integer = 0)
        Dim text = Regex.Replace(If(message.Length > 4000, message.Substring(0, 4000), message), "\r?\n", ": ")
        Dim server = BVarChar("SqlServerStandIn")
        Write(CByte(&HAA)) : Write(CUShort(4 + 1 + 1 + 2 + text.Length * 2 + server.Length + 1 + 4))
        ' Every error carries number 50000, state 1 and severity 16, whatever SQLite reported, so
        ' a client cannot tell errors apart by number as it can with SQL Server.
        Write(50000) : Write(CByte(1)) : Write(CByte(16))
        Write(CUShort(text.Length)) : Write(Encoding.Unicode.GetBytes(text))
        Write(server) : Write(CByte(0)) : Write(1)
        Done(doneToken, DoneError Or more, 0, 0)
    End Sub

    Sub ColumnMetadata(columns As List(Of TdsColumn))
        Write(CByte(&H81)) : Write(CUShort(columns.Count))
        For Each column In columns
            Write(0) : Write(CUShort(1))                                ' user type; flags: nullable
            column.WriteTypeInfo(Me)
            Write(BVarChar(column.Name))
        Next
    End Sub

    Sub Row(columns As List(Of TdsColumn), values As Object())
        Write(CByte(&HD1))
        For i = 0 To columns.Count - 1
            columns(i).WriteValue(Me, values(i))
        Next
    End Sub

    Sub ReturnStatus(value As Integer)
        Write(CByte(&H79)) : Write(value)
    End Sub
End Class
