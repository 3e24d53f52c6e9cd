' Stands in for SQL Server: the RecipeToGo database server that the program reaches through
' System.Data.SqlClient (TDS 7.4 over TCP). The data is kept in a SQLite file (Microsoft.Data.Sqlite).
'
' Build:  dotnet build stubs/SqlServerStub.vbproj -c Release
' Start:  dotnet stubs/bin/Release/net10.0/SqlServerStub.dll [port] [database file] [schema file]
'         defaults: 14330, RecipeToGo.sqlite in the current folder, src/RecipeToGo.sql.
' It listens on 127.0.0.1 and prints "listening on 127.0.0.1:PORT" when ready; it runs until killed.
' A database file that does not exist yet is created from the T-SQL schema file.
' Connection string: Data Source=127.0.0.1,PORT;Initial Catalog=RecipeToGo;User ID=sa;Password=x
' (any login and password are accepted).
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module SqlServerStub
    Private Db As SqliteConnection
    ' "table.column" -> declared type, e.g. "nvarchar(50)"
    Private ReadOnly DeclaredTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Sub Main(args As String())
        Dim port = If(args.Length > 0, CInt(args(0)), 14330)
        Dim dbPath = If(args.Length > 1, args(1), "RecipeToGo.sqlite")
        Dim schemaPath = If(args.Length > 2, args(2), Path.Combine("src", "RecipeToGo.sql"))
        Dim isNew = Not File.Exists(dbPath)
        Db = New SqliteConnection("Data Source=" & dbPath)
        Db.Open()
        If isNew Then CreateSchema(File.ReadAllText(schemaPath))
        Using cmd = Db.CreateCommand()
            cmd.CommandText = "SELECT m.name, p.name, p.type FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type = 'table'"
            Using rd = cmd.ExecuteReader()
                While rd.Read()
                    DeclaredTypes(rd.GetString(0) & "." & rd.GetString(1)) = rd.GetString(2)
                End While
            End Using
        End Using

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Dim spid = 50
        Do
            Dim client = listener.AcceptTcpClient()
            spid += 1
            Dim t As New Thread(AddressOf Serve) With {.IsBackground = True}
            t.Start(New TdsConnection(client, spid))
        Loop
    End Sub

    ' The schema's T-SQL in SQLite terms: IDENTITY(1,1) key, nvarchar(n|max) (case-insensitive like
    ' the default SQL Server collation) and varbinary(max) keep their declared type names.
    Private Sub CreateSchema(ddl As String)
        ddl = Regex.Replace(ddl, "--[^\n]*", "")
        ddl = Regex.Replace(ddl, "^\s*GO\s*$", ";", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
        ddl = Regex.Replace(ddl, "\bint\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\)\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
        ddl = Regex.Replace(ddl, "\b(nvarchar\s*\(\s*(\d+|max)\s*\))", "[$1] COLLATE NOCASE", RegexOptions.IgnoreCase)
        ddl = Regex.Replace(ddl, "\b(varbinary\s*\(\s*max\s*\))", "[$1]", RegexOptions.IgnoreCase)
        For Each statement In SplitStatements(Translate(ddl))
            If IsSetOption(statement) Then Continue For
            Using cmd = Db.CreateCommand()
                cmd.CommandText = statement
                cmd.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ' The T-SQL of the program's statements that SQLite reads differently.
    Private Function Translate(sql As String) As String
        sql = Regex.Replace(sql, "(\[dbo\]|\bdbo)\.", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "(?<![\w\]'])N'", "'")
    End Function

    ' SET NOCOUNT OFF and the like: nothing to do in SQLite.
    Private Function IsSetOption(statement As String) As Boolean
        Return Regex.IsMatch(statement, "^SET\s+\w+\s+(ON|OFF)$", RegexOptions.IgnoreCase)
    End Function

    Private Function SplitStatements(sql As String) As List(Of String)
        Dim result As New List(Of String)
        Dim start = 0, closing As Char = Nothing
        For i = 0 To sql.Length - 1
            Dim ch = sql(i)
            If closing <> Nothing Then
                If ch = closing Then closing = Nothing
            ElseIf ch = "'"c OrElse ch = """"c Then
                closing = ch
            ElseIf ch = "["c Then
                closing = "]"c
            ElseIf ch = ";"c Then
                result.Add(sql.Substring(start, i - start))
                start = i + 1
            End If
        Next
        result.Add(sql.Substring(start))
        Return result.Select(Function(s) s.Trim()).Where(Function(s) s <> "").ToList()
    End Function

    Private Sub Serve(state As Object)
        Dim tds = DirectCast(state, TdsConnection)
        Try
            Do
                Dim type As Byte
                Dim message = tds.ReadMessage(type)
                If message Is Nothing Then Exit Do
                Try
                    Select Case type
                        Case &H12 : tds.AnswerPrelogin()
                        Case &H10 : tds.AnswerLogin(message)
                        Case 1 : tds.Send(Execute(TdsConnection.BatchText(message), Nothing))
                        Case 3 : tds.Send(Rpc(message))
                        Case 6 : tds.Send(Tokens(Sub(w) TdsConnection.WriteDone(w, TdsConnection.DONE, TdsConnection.DONE_ATTN, 0, 0)))
                        Case Else : Throw New NotSupportedException("TDS message type " & type & " is not supported.")
                    End Select
                Catch ex As Exception When Not TypeOf ex Is IOException
                    tds.Send(Tokens(Sub(w)
                                        TdsConnection.WriteError(w, ex.Message)
                                        TdsConnection.WriteDone(w, TdsConnection.DONE, TdsConnection.DONE_ERROR, 0, 0)
                                    End Sub))
                End Try
            Loop
        Catch ex As IOException
            ' the client has gone
        Finally
            tds.Close()
        End Try
    End Sub

    Private Function Tokens(write As Action(Of BinaryWriter)) As Byte()
        Dim ms As New MemoryStream()
        write(New BinaryWriter(ms))
        Return ms.ToArray()
    End Function

    ' sp_executesql runs its statement with its parameters; sp_reset_connection has nothing to do.
    Private Function Rpc(message As Byte()) As Byte()
        Dim procedure As String = Nothing
        Dim params = TdsConnection.ParseRpc(message, procedure)
        If procedure.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Return Execute(CStr(params(0).Value), params.Skip(2).ToList())
        End If
        Dim known = procedure.EndsWith("sp_reset_connection", StringComparison.OrdinalIgnoreCase)
        Return Tokens(Sub(w)
                          If Not known Then TdsConnection.WriteError(w, "Could not find stored procedure '" & procedure & "'.")
                          TdsConnection.WriteReturnStatus(w, 0)
                          TdsConnection.WriteDone(w, TdsConnection.DONEPROC, If(known, 0, TdsConnection.DONE_ERROR), 0, 0)
                      End Sub)
    End Function

    ' Runs the statements of a SQL batch (params Nothing) or of sp_executesql and returns the tokens:
    ' per statement its result set and a DONE (DONEINPROC in a procedure) with its row count; the
    ' first failing statement ends the batch with an ERROR carrying SQLite's message.
    Private Function Execute(sql As String, params As List(Of KeyValuePair(Of String, Object))) As Byte()
        Dim ms As New MemoryStream(), w As New BinaryWriter(ms)
        Dim inProc = params IsNot Nothing
        Dim token = If(inProc, TdsConnection.DONEINPROC, TdsConnection.DONE)
        Dim statements = SplitStatements(Translate(sql))
        Dim failed = False
        SyncLock Db
            For i = 0 To statements.Count - 1
                Dim more = If(inProc OrElse i < statements.Count - 1, TdsConnection.DONE_MORE, 0)
                Try
                    RunStatement(w, statements(i), params, token, more)
                Catch ex As Exception
                    TdsConnection.WriteError(w, ex.Message)
                    TdsConnection.WriteDone(w, token, TdsConnection.DONE_ERROR Or If(inProc, TdsConnection.DONE_MORE, 0), 0, 0)
                    failed = True
                    Exit For
                End Try
            Next
        End SyncLock
        If inProc Then
            TdsConnection.WriteReturnStatus(w, 0)
            TdsConnection.WriteDone(w, TdsConnection.DONEPROC, If(failed, TdsConnection.DONE_ERROR, 0), 0, 0)
        ElseIf statements.Count = 0 Then
            TdsConnection.WriteDone(w, TdsConnection.DONE, 0, 0, 0)
        End If
        Return ms.ToArray()
    End Function

    Private Sub RunStatement(w As BinaryWriter, sql As String, params As List(Of KeyValuePair(Of String, Object)), token As Byte, more As Integer)
        If IsSetOption(sql) Then
            TdsConnection.WriteDone(w, token, more, 0, 0)
            Return
        End If
        Using cmd = Db.CreateCommand()
            cmd.CommandText = sql
            If params IsNot Nothing Then
                For Each p In params
                    cmd.Parameters.AddWithValue(p.Key, p.Value)
                Next
            End If
            Using rd = cmd.ExecuteReader()
                If rd.FieldCount = 0 Then
                    ' INSERT 0xC3, DELETE 0xC4, UPDATE 0xC5: the count SqlDataAdapter.Update checks
                    Dim verb = Array.IndexOf({"INSERT", "DELETE", "UPDATE"}, Regex.Match(sql, "^\w+").Value.ToUpperInvariant())
                    If verb < 0 Then
                        TdsConnection.WriteDone(w, token, more, 0, 0)
                    Else
                        TdsConnection.WriteDone(w, token, TdsConnection.DONE_COUNT Or more, &HC3 + verb, rd.RecordsAffected)
                    End If
                    Return
                End If
                Dim hasRow = rd.Read()
                Dim columns = Describe(rd, hasRow)
                TdsConnection.WriteColMetadata(w, columns)
                Dim count = 0L
                Dim values(rd.FieldCount - 1) As Object
                While hasRow
                    rd.GetValues(values)
                    TdsConnection.WriteRow(w, columns, values)
                    count += 1
                    hasRow = rd.Read()
                End While
                TdsConnection.WriteDone(w, token, TdsConnection.DONE_COUNT Or more, &HC1, count)
            End Using
        End Using
    End Sub

    ' Column types: the declared type of the table column a result column comes from (also through
    ' an alias or a UNION, whose first SELECT names it); otherwise from the first row's value.
    Private Function Describe(rd As SqliteDataReader, hasRow As Boolean) As List(Of TdsColumn)
        Dim schema = rd.GetSchemaTable()
        Dim columns As New List(Of TdsColumn)
        For i = 0 To rd.FieldCount - 1
            Dim declared As String = Nothing
            Dim row = schema.Rows(i)
            If Not IsDBNull(row("BaseTableName")) Then DeclaredTypes.TryGetValue(row("BaseTableName") & "." & row("BaseColumnName"), declared)
            Dim c = FromDeclaredType(declared)
            If c Is Nothing Then c = FromValue(If(hasRow, rd.GetValue(i), DBNull.Value))
            c.Name = rd.GetName(i)
            columns.Add(c)
        Next
        Return columns
    End Function

    Private Function FromDeclaredType(declared As String) As TdsColumn
        Dim m = Regex.Match(If(declared, ""), "^(\w+)\s*(?:\(\s*(\w+)\s*\))?")
        Dim size = If(m.Groups(2).Value = "" OrElse m.Groups(2).Value.ToLowerInvariant() = "max", &HFFFF, CInt(m.Groups(2).Value))
        Select Case m.Groups(1).Value.ToLowerInvariant()
            Case "int", "integer" : Return New TdsColumn With {.Type = TdsConnection.INTN, .Size = 4}
            Case "tinyint" : Return New TdsColumn With {.Type = TdsConnection.INTN, .Size = 1}
            Case "bit" : Return New TdsColumn With {.Type = TdsConnection.BITN, .Size = 1}
            Case "nvarchar" : Return New TdsColumn With {.Type = TdsConnection.NVARCHAR, .Size = If(size = &HFFFF, size, size * 2)}
            Case "varbinary" : Return New TdsColumn With {.Type = TdsConnection.VARBINARY, .Size = size}
        End Select
        Return Nothing
    End Function

    Private Function FromValue(value As Object) As TdsColumn
        If TypeOf value Is Long Then Return New TdsColumn With {.Type = TdsConnection.INTN, .Size = 4}
        If TypeOf value Is Double Then Return New TdsColumn With {.Type = TdsConnection.FLTN, .Size = 8}
        If TypeOf value Is Byte() Then Return New TdsColumn With {.Type = TdsConnection.VARBINARY, .Size = &HFFFF}
        Return New TdsColumn With {.Type = TdsConnection.NVARCHAR, .Size = 8000}
    End Function
End Module
