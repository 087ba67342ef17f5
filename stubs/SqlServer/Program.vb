' Stands in for Microsoft SQL Server. A small TDS 7.4 server for the program's System.Data.SqlClient
' (as Mono runs it): a SQL login without TLS, one SQLite file per Initial Catalog, made on first use
' from <schema>/<Catalog>.sql, and the table adapters' SQL run on it through Microsoft.Data.Sqlite.
'   dotnet SqlServer.dll [--port 1433] [--data <folder>] [--schema <folder of <Catalog>.sql>]
' The default data folder is AppendTools-SqlServer in the temporary folder; the default schema folder
' is src/Database of the folder holding AppendTools.sln above the program.
Module Program

    Friend DataDir As String = Path.Combine(Path.GetTempPath(), "AppendTools-SqlServer")
    Friend SchemaDir As String
    Private ReadOnly CreateLock As New Object

    Sub Main(args As String())
        Dim port = 1433
        For i = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--data" : DataDir = Path.GetFullPath(args(i + 1))
                Case "--schema" : SchemaDir = Path.GetFullPath(args(i + 1))
            End Select
        Next
        If SchemaDir Is Nothing Then
            Dim dir = AppContext.BaseDirectory
            Do Until dir Is Nothing OrElse File.Exists(Path.Combine(dir, "AppendTools.sln"))
                dir = Path.GetDirectoryName(dir.TrimEnd(Path.DirectorySeparatorChar))
            Loop
            If dir Is Nothing Then Throw New DirectoryNotFoundException("No AppendTools.sln above the program: give --schema <folder>.")
            SchemaDir = Path.Combine(dir, "src", "Database")
        End If
        Directory.CreateDirectory(DataDir)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine($"SQL Server stand-in on 127.0.0.1,{port}; data {DataDir}; schema {SchemaDir}")
        Dim spid = 50
        Do
            Dim client = listener.AcceptTcpClient()
            spid += 1
            Dim session As New Session(client, spid)
            Dim thread As New Thread(AddressOf session.Run) With {.IsBackground = True}
            thread.Start()
        Loop
    End Sub

    ''' <summary>Opens the catalog's SQLite file, making it from its script on first use; Nothing for an unknown catalog.</summary>
    Function OpenCatalog(name As String, ByRef canonicalName As String) As SqliteConnection
        Dim script = Directory.GetFiles(SchemaDir, "*.sql").FirstOrDefault(
            Function(f) String.Equals(Path.GetFileNameWithoutExtension(f), name, StringComparison.OrdinalIgnoreCase))
        If script Is Nothing Then Return Nothing
        canonicalName = Path.GetFileNameWithoutExtension(script)
        Dim file = Path.Combine(DataDir, canonicalName & ".sqlite3")
        SyncLock CreateLock
            Dim isNew = Not IO.File.Exists(file)
            Dim db = Open(file)
            If isNew Then
                Try
                    Execute(db, "PRAGMA journal_mode=WAL")
                    Dim text = Regex.Replace(IO.File.ReadAllText(script), "^\s*GO\s*$", ";", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                    For Each statement In SplitBatch(text)
                        Execute(db, TableDdl(statement))
                    Next
                Catch
                    db.Dispose()
                    IO.File.Delete(file)
                    Throw
                End Try
            End If
            Return db
        End SyncLock
    End Function

    Private Function Open(file As String) As SqliteConnection
        Dim db As New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = file, .Pooling = False, .DefaultTimeout = 30}.ToString())
        db.Open()
        ' SQL Server compares strings ignoring trailing spaces and (under CI_AS) case.
        db.CreateCollation("SQLSERVER", Function(a, b) String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase))
        Return db
    End Function

    Sub Execute(db As SqliteConnection, sql As String)
        Using command = db.CreateCommand()
            command.CommandText = sql
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Splits T-SQL into statements on ; outside quotes, brackets and comments, dropping the comments,
    ''' the dbo. schema and the N of N'...', and reading SCOPE_IDENTITY() as last_insert_rowid().
    ''' </summary>
    Function SplitBatch(sql As String) As List(Of String)
        Dim statements As New List(Of String), current As New StringBuilder, hasCode = False
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i), j = i + 1
            Dim token As String
            If c = "'"c OrElse c = """"c OrElse c = "["c Then
                Dim close = If(c = "["c, "]"c, c)
                Do
                    j = sql.IndexOf(close, j)
                    If j < 0 Then j = sql.Length : Exit Do
                    j += 1
                    If j < sql.Length AndAlso sql(j) = close Then j += 1 Else Exit Do
                Loop
                token = sql.Substring(i, j - i)
                If token.Equals("[dbo]", StringComparison.OrdinalIgnoreCase) AndAlso j < sql.Length AndAlso sql(j) = "."c Then token = "" : j += 1
            ElseIf c = "-"c AndAlso j < sql.Length AndAlso sql(j) = "-"c Then
                j = sql.IndexOf(vbLf, i)
                If j < 0 Then j = sql.Length
                token = " "
            ElseIf c = "/"c AndAlso j < sql.Length AndAlso sql(j) = "*"c Then
                j = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                j = If(j < 0, sql.Length, j + 2)
                token = " "
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse "_@#$".Contains(sql(j)))
                    j += 1
                End While
                token = sql.Substring(i, j - i)
                Dim nextChar = If(j < sql.Length, sql(j), " "c)
                If token.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso nextChar = "."c Then
                    token = "" : j += 1
                ElseIf (token = "N" OrElse token = "n") AndAlso nextChar = "'"c Then
                    token = ""
                ElseIf token.Equals("SCOPE_IDENTITY", StringComparison.OrdinalIgnoreCase) Then
                    token = "last_insert_rowid"
                End If
            ElseIf c = ";"c Then
                If hasCode Then statements.Add(current.ToString().Trim())
                current.Clear() : hasCode = False
                token = ""
            Else
                token = c
            End If
            If token.Trim() <> "" Then hasCode = True
            current.Append(token)
            i = j
        End While
        If hasCode Then statements.Add(current.ToString().Trim())
        Return statements
    End Function

    ''' <summary>
    ''' Makes a CREATE TABLE of the schema scripts fit SQLite: an INT IDENTITY primary key becomes
    ''' INTEGER PRIMARY KEY AUTOINCREMENT, and string columns get the SQLSERVER collation and a length
    ''' check (error 8152 on a too long value).
    ''' </summary>
    Function TableDdl(statement As String) As String
        If Not Regex.IsMatch(statement, "^CREATE\s+TABLE\b", RegexOptions.IgnoreCase) Then Return statement
        statement = Regex.Replace(statement, "\b(NON)?CLUSTERED\b", "", RegexOptions.IgnoreCase)
        statement = Regex.Replace(statement, "\bINT\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)((\s+NOT\s+NULL)?\s+PRIMARY\s+KEY)?",
            Function(m) "INTEGER" & If(m.Groups(1).Success, m.Groups(1).Value & " AUTOINCREMENT", ""), RegexOptions.IgnoreCase)
        Return Regex.Replace(statement, "(\[[^\]]+\]|\b\w+)\s+(N?VARCHAR|N?CHAR|N?TEXT)\b(\s*\(\s*(\d+|MAX)\s*\))?(\s+COLLATE\s+\w+)?",
            Function(m)
                Dim column = m.Groups(1).Value, size = m.Groups(4).Value
                If size = "" OrElse size.Equals("MAX", StringComparison.OrdinalIgnoreCase) Then Return $"{column} {m.Groups(2).Value} COLLATE SQLSERVER"
                Return $"{column} {m.Groups(2).Value}({size}) COLLATE SQLSERVER CHECK (length(rtrim({column})) <= {size})"
            End Function, RegexOptions.IgnoreCase)
    End Function

    ''' <summary>The one text form of DATETIME values in the SQLite files.</summary>
    Function Canonical(value As Date) As String
        Return value.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

End Module
