' SqlServerStandIn: a stand-in for SQL Server. This part is its SQLite side: the database file,
' the schema script, and the few changes that make T-SQL statements run in SQLite.
Friend Module SqlStore

    Function Open(path As String) As SqliteConnection
        Dim connection As New SqliteConnection("Data Source=" & path & ";Version=3")
        connection.Open()
        Return connection
    End Function

    ' Applies the schema script to a new database file. SQL Server gives a timestamp (rowversion) column
    ' a new value on every insert and update; here two triggers per such column do that.
    Sub CreateDatabase(path As String, schemaScript As String)
        Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.GetFullPath(path)))
        Using db = Open(path)
            For Each statement In SplitStatements(schemaScript)
                Execute(db, statement)
            Next
            Dim rowversions As New List(Of String())
            Using query = db.CreateCommand()
                query.CommandText = "SELECT m.name, c.name FROM sqlite_master m JOIN pragma_table_info(m.name) c " &
                                    "WHERE m.type = 'table' AND lower(c.type) = 'rowversion'"
                Using reader = query.ExecuteReader()
                    While reader.Read()
                        rowversions.Add({reader.GetString(0), reader.GetString(1)})
                    End While
                End Using
            End Using
            For Each tableAndColumn In rowversions
                For Each change In {"INSERT", "UPDATE"}
                    Execute(db, String.Format("CREATE TRIGGER [{0}_{1}_{2}] AFTER {2} ON [{0}] BEGIN " &
                                              "UPDATE [{0}] SET [{1}] = randomblob(8) WHERE rowid = NEW.rowid; END", tableAndColumn(0), tableAndColumn(1), change))
                Next
            Next
        End Using
    End Sub

    Sub Execute(db As SqliteConnection, sql As String)
        Using command = db.CreateCommand()
            command.CommandText = sql
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Splits a batch at the semicolons outside quotes and brackets, leaving out -- comments;
    ' each statement comes back translated.
    Function SplitStatements(sql As String) As List(Of String)
        Dim parts As New List(Of String)
        Dim current As New StringBuilder()
        Dim closing As Char = Nothing
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i)
            If closing <> Nothing Then
                If c = closing Then closing = Nothing
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                While i < sql.Length AndAlso sql(i) <> vbLf
                    i += 1
                End While
                Continue While
            ElseIf c = "'"c OrElse c = """"c Then
                closing = c
            ElseIf c = "["c Then
                closing = "]"c
            ElseIf c = ";"c Then
                parts.Add(current.ToString())
                current.Clear()
                i += 1
                Continue While
            End If
            current.Append(c)
            i += 1
        End While
        parts.Add(current.ToString())
        Return parts.Select(Function(p) Translate(p.Trim())).Where(Function(p) p <> "").ToList()
    End Function

    ' T-SQL to SQLite: dbo.X, [dbo].[X] and X name the same table; SQLite takes no (max) length, so
    ' nvarchar(max) becomes nvarchar(1073741823), its most characters; N'...' literals; SCOPE_IDENTITY();
    ' a timestamp column is declared rowversion (its T-SQL synonym), which Mono.Data.Sqlite hands back
    ' as bytes rather than as a date.
    Function Translate(statement As String) As String
        statement = Regex.Replace(statement, "(\[dbo\]|\bdbo)\s*\.\s*", "", RegexOptions.IgnoreCase)
        statement = Regex.Replace(statement, "\(\s*max\s*\)", "(1073741823)", RegexOptions.IgnoreCase)
        statement = Regex.Replace(statement, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        statement = Regex.Replace(statement, "(?<![\w'])N'", "'")
        If Regex.IsMatch(statement, "^CREATE\s+TABLE\b", RegexOptions.IgnoreCase) Then
            statement = Regex.Replace(statement, "\btimestamp\b", "rowversion", RegexOptions.IgnoreCase)
        End If
        Return statement
    End Function

    ' The TDS "current command" code of a statement (DONE token), 0 when it reports no row count.
    Function CommandCode(statement As String) As Integer
        Select Case Regex.Match(statement, "^\w+").Value.ToUpperInvariant()
            Case "SELECT" : Return &HC1
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE" : Return &HC5
            Case Else : Return 0
        End Select
    End Function
End Module
