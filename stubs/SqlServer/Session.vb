''' <summary>
''' One client connection of the SQL Server stand-in: reads TDS messages (PRELOGIN, LOGIN7, SQLBatch,
''' RPC sp_executesql, transaction manager, attention) and answers them with TDS tokens, running the
''' statements on the catalog's SQLite connection.
''' </summary>
Friend Class Session

    ' The collation that SQL Server sends for SQL_Latin1_General_CP1_CI_AS.
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Epoch As New Date(1900, 1, 1)

    Private ReadOnly Client As TcpClient
    Private ReadOnly Stream As NetworkStream
    Private ReadOnly Spid As Integer
    Private ReadOnly Output As New MemoryStream
    Private ReadOnly W As New BinaryWriter(Output)
    ' Declared types ("NCHAR(10)", "DECIMAL(14,4)") by "table.column".
    Private ReadOnly Types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private PacketSize As Integer = 4096
    Private Db As SqliteConnection
    Private InTransaction As Boolean
    Private TransactionId As Long

    Sub New(client As TcpClient, spid As Integer)
        Me.Client = client
        Stream = client.GetStream()
        Me.Spid = spid
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim message = ReadMessage(type, status)
                If (status And &H8) <> 0 Then Rollback() ' RESETCONNECTION: a connection taken again from the client's pool
                Select Case type
                    Case &H12 : Prelogin()
                    Case &H10 : Login(message)
                    Case &H1 : Batch(message)
                    Case &H3 : Rpc(message)
                    Case &HE : TransactionRequest(message)
                    Case &H6 : Done(&HFD, &H20, 0, 0) : Flush() ' attention
                End Select
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine(ex)
        Finally
            Db?.Dispose()
            Client.Dispose()
        End Try
    End Sub

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim body As New MemoryStream, header(7) As Byte
        Do
            Stream.ReadExactly(header, 0, 8)
            If body.Length = 0 Then type = header(0) : status = header(1)
            Dim part(header(2) * 256 + header(3) - 9) As Byte
            Stream.ReadExactly(part, 0, part.Length)
            body.Write(part, 0, part.Length)
            If (header(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    ''' <summary>Sends the tokens written so far as one message, cut into packets.</summary>
    Private Sub Flush(Optional type As Byte = &H4)
        Dim data = Output.ToArray(), position = 0, id = 1
        Output.SetLength(0)
        Do
            Dim n = Math.Min(PacketSize - 8, data.Length - position)
            Dim last = position + n = data.Length
            Dim packet(n + 7) As Byte
            packet(0) = type : packet(1) = If(last, 1, 0)
            packet(2) = (n + 8) >> 8 : packet(3) = (n + 8) And 255
            packet(4) = Spid >> 8 : packet(5) = Spid And 255 : packet(6) = id And 255
            Buffer.BlockCopy(data, position, packet, 8, n)
            Stream.Write(packet, 0, packet.Length)
            position += n : id += 1
            If last Then Exit Do
        Loop
    End Sub

    Private Sub Prelogin()
        ' VERSION, ENCRYPTION = 2 (not supported: no TLS), INSTOPT, THREADID (empty), MARS, then their data.
        W.Write(New Byte() {0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 0, 4, 0, 34, 0, 1, &HFF,
                            &HF, 0, &H7, &HD0, 0, 0, 2, 0, 0})
        Flush()
    End Sub

    Private Sub Login(message As Byte())
        PacketSize = BitConverter.ToInt32(message, 8)
        ' Database (Initial Catalog) is the ninth offset/length pair of LOGIN7.
        Dim catalog = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), 2 * BitConverter.ToUInt16(message, 70))
        Dim name = catalog
        ' Only the catalog name is read from LOGIN7. The user name and password are never checked,
        ' so any login to an existing catalog succeeds, unlike SQL Server, which authenticates the
        ' credentials.
        Try
            Db = OpenCatalog(catalog, name)
            If Db Is Nothing Then ErrorToken(4060, 11, $"Cannot open database ""{catalog}"" requested by the login. The login failed.")
        Catch ex As Exception
            ErrorToken(4060, 11, $"Cannot open database ""{catalog}"": {ex.Message}")
        End Try
        If Db Is Nothing Then
            PacketSize = 4096
            Done(&HFD, 2, 0, 0)
            Flush()
            Return
        End If
        EnvChange(1, BVarChar(name), BVarChar("master"))
        EnvChange(7, {5, &H9, &H4, &HD0, &H0, &H34}, {0})
        Dim program = "Microsoft SQL Server"
        W.Write(CByte(&HAD)) : W.Write(CUShort(10 + 2 * program.Length))
        W.Write(New Byte() {1, &H74, 0, 0, 4}) : W.Write(BVarChar(program)) : W.Write(New Byte() {&HF, 0, &H7, &HD0})
        EnvChange(4, BVarChar(PacketSize.ToString()), BVarChar("4096"))
        Done(&HFD, 0, 0, 0)
        Flush()
    End Sub

    Private Sub Batch(message As Byte())
        Dim headers = BitConverter.ToInt32(message, 0) ' ALL_HEADERS
        Execute(Encoding.Unicode.GetString(message, headers, message.Length - headers), New Dictionary(Of String, Object), False)
    End Sub

    ''' <summary>An RPC call of sp_executesql: the statement, the declarations, then the named parameters.</summary>
    Private Sub Rpc(message As Byte())
        Dim reader As New BinaryReader(New MemoryStream(message))
        reader.BaseStream.Position = reader.ReadInt32()
        Dim nameLength = reader.ReadUInt16()
        Dim procedure = If(nameLength = &HFFFF, reader.ReadUInt16().ToString(), Encoding.Unicode.GetString(reader.ReadBytes(2 * nameLength)))
        reader.ReadUInt16() ' option flags
        Dim statement As String = Nothing, parameters As New Dictionary(Of String, Object)
        Try
            ' Only sp_executesql, by name or by procedure id 10, is run. Any other stored
            ' procedure gets error 50000 with SQL Server's wording, whereas SQL Server would run
            ' it or report error 2812.
            If procedure <> "10" AndAlso Not procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException($"Could not find stored procedure '{procedure}'.")
            End If
            Dim unnamed = 0
            While reader.BaseStream.Position < message.Length
                Dim name = Encoding.Unicode.GetString(reader.ReadBytes(2 * reader.ReadByte()))
                ' The status byte is skipped, so an output parameter is bound like an input and no
                ' RETURNVALUE token is ever sent back for it, unlike SQL Server.
                reader.ReadByte() ' status
                Dim value = ReadValue(reader)
                If name <> "" Then
                    parameters(name) = value
                Else
                    If unnamed = 0 Then statement = value
                    unnamed += 1
                End If
            End While
        Catch ex As Exception
            ErrorToken(50000, 16, ex.Message)
            Done(&HFE, 2, 0, 0)
            Flush()
            Return
        End Try
        Execute(statement, parameters, True)
    End Sub

    ''' <summary>Reads an RPC parameter's TYPE_INFO and value, as the value bound in SQLite.</summary>
    Private Function ReadValue(reader As BinaryReader) As Object
        Dim type = reader.ReadByte()
        Select Case type
            Case &H26, &H68, &H6F ' INTN, BITN, DATETIMEN
                reader.ReadByte()
                Dim bytes = reader.ReadBytes(reader.ReadByte())
                If bytes.Length = 0 Then Return DBNull.Value
                If type = &H68 Then Return bytes(0) <> 0
                If type = &H6F Then Return Canonical(Epoch.AddDays(BitConverter.ToInt32(bytes, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(bytes, 4) * 10 / 3.0)))
                Select Case bytes.Length
                    Case 1 : Return CLng(bytes(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(bytes, 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(bytes, 0))
                    Case Else : Return BitConverter.ToInt64(bytes, 0)
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                reader.ReadBytes(2)
                Dim scale = reader.ReadByte(), length = reader.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim positive = reader.ReadByte() = 1
                Dim magnitude = reader.ReadBytes(length - 1)
                ReDim Preserve magnitude(15)
                Return CDbl(New Decimal(BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4), BitConverter.ToInt32(magnitude, 8), Not positive, scale))
            Case &HE7, &HEF, &H63 ' NVARCHAR, NCHAR, NTEXT
                Dim maxLength = If(type = &H63, reader.ReadInt32(), reader.ReadUInt16())
                reader.ReadBytes(5) ' collation
                If type = &H63 Then
                    Dim length = reader.ReadInt32()
                    Return If(length < 0, DBNull.Value, Encoding.Unicode.GetString(reader.ReadBytes(length)))
                End If
                If maxLength = &HFFFF Then ' nvarchar(max): PLP chunks
                    If reader.ReadUInt64() = ULong.MaxValue Then Return DBNull.Value
                    Dim text As New MemoryStream
                    Do
                        Dim chunk = reader.ReadInt32()
                        If chunk = 0 Then Return Encoding.Unicode.GetString(text.ToArray())
                        text.Write(reader.ReadBytes(chunk), 0, chunk)
                    Loop
                End If
                Dim size = reader.ReadUInt16()
                Return If(size = &HFFFF, DBNull.Value, Encoding.Unicode.GetString(reader.ReadBytes(size)))
            Case Else
                Throw New NotSupportedException($"Parameter type 0x{type:X2} is not supported by the stand-in.")
        End Select
    End Function

    ''' <summary>Runs each statement of a batch or sp_executesql call, with a DONE (DONEINPROC) for each.</summary>
    Private Sub Execute(sql As String, parameters As Dictionary(Of String, Object), isRpc As Boolean)
        Dim doneToken As Byte = If(isRpc, &HFF, &HFD)
        Try
            Dim statements = SplitBatch(sql)
            For i = 0 To statements.Count - 1
                Dim more = If(isRpc OrElse i < statements.Count - 1, 1, 0)
                Using command = Db.CreateCommand()
                    command.CommandText = statements(i)
                    For Each parameter In parameters
                        command.Parameters.AddWithValue(parameter.Key, parameter.Value)
                    Next
                    Using reader = command.ExecuteReader()
                        If reader.FieldCount > 0 Then
                            Done(doneToken, more Or &H10, &HC1, WriteResult(reader))
                        Else
                            Dim curCmd = Array.IndexOf({"", "", "", "INSERT", "DELETE", "UPDATE"}, Regex.Match(statements(i), "^\w+").Value.ToUpperInvariant())
                            If curCmd > 0 Then Done(doneToken, more Or &H10, &HC0 + curCmd, reader.RecordsAffected) Else Done(doneToken, more, 0, 0)
                        End If
                    End Using
                End Using
            Next
            If statements.Count = 0 AndAlso Not isRpc Then Done(&HFD, 0, 0, 0)
            If isRpc Then
                W.Write(CByte(&H79)) : W.Write(0) ' RETURNSTATUS
                Done(&HFE, 0, &HE0, 0)
            End If
        Catch ex As Exception
            ' Only SQLite constraint failures (result code 19) are mapped to SQL Server error
            ' numbers, by the wording of their message. Every other failure goes out as 50000,
            ' where SQL Server would report its own number.
            Dim number = 50000, text = ex.Message
            If TypeOf ex Is SqliteException AndAlso CType(ex, SqliteException).SqliteErrorCode = 19 Then
                If text.Contains("length(rtrim(") Then
                    number = 8152 : text = "String or binary data would be truncated."
                ElseIf text.Contains("UNIQUE") Then
                    number = 2627
                ElseIf text.Contains("NOT NULL") Then
                    number = 515
                Else
                    number = 547
                End If
            End If
            ErrorToken(number, 16, text)
            Done(If(isRpc, &HFE, &HFD), 2, 0, 0)
        End Try
        Flush()
    End Sub

    ''' <summary>Writes COLMETADATA and the ROWs of a result; returns the number of rows.</summary>
    Private Function WriteResult(reader As SqliteDataReader) As Integer
        Dim schema = reader.GetSchemaTable()
        Dim rows As New List(Of Object())
        While reader.Read()
            Dim values(reader.FieldCount - 1) As Object
            reader.GetValues(values)
            rows.Add(values)
        End While
        Dim columns(reader.FieldCount - 1) As Column
        W.Write(CByte(&H81)) : W.Write(CUShort(columns.Length))
        For i = 0 To columns.Length - 1
            Dim index = i
            columns(i) = Describe(DeclaredType(schema.Rows(i)("BaseTableName"), schema.Rows(i)("BaseColumnName")), rows.Select(Function(r) r(index)))
            ' Flags 9 set the nullable bit for every column, whatever its declaration, while SQL
            ' Server clears that bit for NOT NULL columns.
            W.Write(0) : W.Write(CUShort(9)) ' user type, flags (nullable)
            Select Case columns(i).Kind
                Case "int" : W.Write(New Byte() {&H26, columns(i).Size})
                Case "bit" : W.Write(New Byte() {&H68, 1})
                Case "decimal" : W.Write(New Byte() {&H6A, 17, columns(i).Precision, columns(i).Scale})
                Case "float" : W.Write(New Byte() {&H6D, 8})
                Case "datetime" : W.Write(New Byte() {&H6F, 8})
                Case "nchar" : W.Write(CByte(&HEF)) : W.Write(CUShort(2 * columns(i).Size)) : W.Write(Collation)
                Case "nvarchar" : W.Write(CByte(&HE7)) : W.Write(CUShort(Math.Min(2 * columns(i).Size, &HFFFF))) : W.Write(Collation)
            End Select
            W.Write(BVarChar(reader.GetName(i)))
        Next
        For Each values In rows
            W.Write(CByte(&HD1))
            For i = 0 To columns.Length - 1
                WriteValue(columns(i), values(i))
            Next
        Next
        Return rows.Count
    End Function

    Private Class Column
        Public Kind As String
        Public Size As Integer ' bytes of an int, characters of a string (&H8000 for MAX)
        Public Precision As Byte
        Public Scale As Byte
    End Class

    Private Function DeclaredType(table As Object, column As Object) As String
        If IsDBNull(table) OrElse IsDBNull(column) Then Return ""
        If Not Types.ContainsKey(table & "." & column) Then
            Using command = Db.CreateCommand()
                command.CommandText = $"PRAGMA table_info(""{table}"")"
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        Types(table & "." & reader.GetString(1)) = reader.GetString(2)
                    End While
                End Using
            End Using
        End If
        Dim type = ""
        Types.TryGetValue(table & "." & column, type)
        Return type
    End Function

    ''' <summary>The TDS type of a column: from its declared type, or for an expression from its values.</summary>
    Private Shared Function Describe(declared As String, values As IEnumerable(Of Object)) As Column
        Dim m = Regex.Match(declared.ToUpperInvariant(), "^(\w+)\s*(\(\s*(\d+)\s*(,\s*(\d+)\s*)?\))?")
        Dim name = m.Groups(1).Value, size = If(m.Groups(3).Success, CInt(m.Groups(3).Value), 0)
        Select Case name
            Case "BIT" : Return New Column With {.Kind = "bit"}
            Case "TINYINT" : Return New Column With {.Kind = "int", .Size = 1}
            Case "SMALLINT" : Return New Column With {.Kind = "int", .Size = 2}
            Case "BIGINT" : Return New Column With {.Kind = "int", .Size = 8}
            Case "INT", "INTEGER" : Return New Column With {.Kind = "int", .Size = 4}
            Case "DECIMAL", "NUMERIC" : Return New Column With {.Kind = "decimal", .Precision = If(size = 0, 18, size), .Scale = If(m.Groups(5).Success, CInt(m.Groups(5).Value), 0)}
            Case "MONEY" : Return New Column With {.Kind = "decimal", .Precision = 19, .Scale = 4}
            Case "FLOAT", "REAL" : Return New Column With {.Kind = "float"}
            ' DATE and SMALLDATETIME go out as 8-byte DATETIME, REAL as 8-byte FLOAT, MONEY as
            ' DECIMAL(19,4), and CHAR, VARCHAR and TEXT as Unicode NCHAR or NVARCHAR, where SQL
            ' Server sends each under its own TDS type.
            Case "DATETIME", "SMALLDATETIME", "DATE" : Return New Column With {.Kind = "datetime"}
            Case "NCHAR", "CHAR" : Return New Column With {.Kind = "nchar", .Size = Math.Max(size, 1)}
            Case "NVARCHAR", "VARCHAR", "NTEXT", "TEXT" : Return New Column With {.Kind = "nvarchar", .Size = If(size = 0, &H8000, size)}
        End Select
        Dim sample = values.FirstOrDefault(Function(v) Not IsDBNull(v))
        If TypeOf sample Is Double Then Return New Column With {.Kind = "float"}
        If TypeOf sample Is String Then Return New Column With {.Kind = "nvarchar", .Size = If(values.Any(Function(v) TypeOf v Is String AndAlso v.Length > 4000), &H8000, 4000)}
        ' Integer expressions such as COUNT(*) are int, as in SQL Server, unless a value needs bigint.
        Return New Column With {.Kind = "int", .Size = If(values.Any(Function(v) TypeOf v Is Long AndAlso (v > Integer.MaxValue OrElse v < Integer.MinValue)), 8, 4)}
    End Function

    Private Sub WriteValue(column As Column, value As Object)
        Dim isMax = column.Kind = "nvarchar" AndAlso column.Size > 4000
        If IsDBNull(value) Then
            If isMax Then
                W.Write(ULong.MaxValue)
            ElseIf column.Kind.StartsWith("n") Then
                W.Write(CUShort(&HFFFF))
            Else
                W.Write(CByte(0))
            End If
            Return
        End If
        Select Case column.Kind
            Case "int"
                W.Write(CByte(column.Size)) : W.Write(BitConverter.GetBytes(Convert.ToInt64(value, CultureInfo.InvariantCulture)), 0, column.Size)
            Case "bit"
                W.Write(CByte(1)) : W.Write(CByte(If(Convert.ToDouble(value, CultureInfo.InvariantCulture) <> 0, 1, 0)))
            Case "decimal"
                ' Stored as REAL: quantized to the declared scale, sent as sign and 128-bit magnitude.
                Dim d = Math.Round(Convert.ToDecimal(value, CultureInfo.InvariantCulture), column.Scale, MidpointRounding.AwayFromZero)
                Dim bits = Decimal.GetBits(Decimal.Truncate(Math.Abs(d) * CDec(10 ^ column.Scale)))
                W.Write(CByte(17)) : W.Write(CByte(If(d < 0, 0, 1)))
                W.Write(bits(0)) : W.Write(bits(1)) : W.Write(bits(2)) : W.Write(0)
            Case "float"
                W.Write(CByte(8)) : W.Write(Convert.ToDouble(value, CultureInfo.InvariantCulture))
            Case "datetime"
                Dim d = Date.Parse(Convert.ToString(value, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)
                W.Write(CByte(8)) : W.Write((d.Date - Epoch).Days) : W.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
            Case Else
                Dim text = Convert.ToString(value, CultureInfo.InvariantCulture)
                If column.Kind = "nchar" Then text = text.TrimEnd(" "c).PadRight(column.Size)
                Dim bytes = Encoding.Unicode.GetBytes(text)
                If isMax Then
                    W.Write(CULng(bytes.Length))
                    If bytes.Length > 0 Then W.Write(bytes.Length) : W.Write(bytes)
                    W.Write(0)
                Else
                    W.Write(CUShort(bytes.Length)) : W.Write(bytes)
                End If
        End Select
    End Sub

    ''' <summary>Transaction manager request: begin, commit or rollback, each answered with its ENVCHANGE.</summary>
    Private Sub TransactionRequest(message As Byte())
        Dim descriptor = {CByte(8)}.Concat(BitConverter.GetBytes(TransactionId)).ToArray()
        Try
            ' Only begin (5), commit (7) and rollback (8) do anything. Any other request, such as
            ' a save point, changes nothing yet is still answered with a DONE and no error, unlike
            ' SQL Server, which carries it out.
            Select Case BitConverter.ToUInt16(message, BitConverter.ToInt32(message, 0))
                Case 5
                    Program.Execute(Db, "BEGIN IMMEDIATE")
                    InTransaction = True
                    TransactionId += 1
                    EnvChange(8, {CByte(8)}.Concat(BitConverter.GetBytes(TransactionId)).ToArray(), {0})
                Case 7
                    Program.Execute(Db, "COMMIT")
                    InTransaction = False
                    EnvChange(9, {0}, descriptor)
                Case 8
                    Rollback()
                    EnvChange(10, {0}, descriptor)
            End Select
            Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            ErrorToken(50000, 16, ex.Message)
            Done(&HFD, 2, 0, 0)
        End Try
        Flush()
    End Sub

    Private Sub Rollback()
        If Not InTransaction Then Return
        InTransaction = False
        Program.Execute(Db, "ROLLBACK")
    End Sub

    Private Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        W.Write(CByte(&HE3)) : W.Write(CUShort(1 + newValue.Length + oldValue.Length))
        W.Write(type) : W.Write(newValue) : W.Write(oldValue)
    End Sub

    Private Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        W.Write(token) : W.Write(CUShort(status)) : W.Write(CUShort(curCmd)) : W.Write(count)
    End Sub

    Private Sub ErrorToken(number As Integer, severity As Byte, text As String)
        W.Write(CByte(&HAA)) : W.Write(CUShort(14 + 2 * text.Length))
        W.Write(number) : W.Write(CByte(1)) : W.Write(severity)
        W.Write(CUShort(text.Length)) : W.Write(Encoding.Unicode.GetBytes(text))
        ' The server and procedure names go out empty and the line number as 1, where SQL Server
        ' sends its server name and the failing line.
        W.Write(CByte(0)) : W.Write(CByte(0)) : W.Write(1) ' server, procedure, line
    End Sub

    Private Shared Function BVarChar(text As String) As Byte()
        Return {CByte(text.Length)}.Concat(Encoding.Unicode.GetBytes(text)).ToArray()
    End Function

End Class
