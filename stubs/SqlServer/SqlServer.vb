' SQL Server stand-in. No SQL Server can be had on these machines, so this small TDS 7.x listener stands in for
' the one that holds SI_DB: it answers Mono's SqlClient on 127.0.0.1 and hands each statement to SQLite through
' Microsoft.Data.Sqlite. It covers what the project's jobs send and no more: PRELOGIN (no encryption), LOGIN7,
' SQL batches, RPC sp_executesql, transaction manager requests and attention.
' Usage: SqlServer PORT DATABASE_FILE [T-SQL_SCRIPT_RUN_WHEN_THE_FILE_IS_NEW]
Module Program

    Function Main(ByVal args As String()) As Integer
        Dim port = Integer.Parse(args(0))
        Dim databaseFile = Path.GetFullPath(args(1))
        If Not File.Exists(databaseFile) AndAlso args.Length > 2 Then
            Using db = Session.OpenDatabase(databaseFile), command = db.CreateCommand()
                command.CommandText = File.ReadAllText(args(2))
                command.ExecuteNonQuery()
            End Using
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in on 127.0.0.1:" & port & ", database " & databaseFile)
        Do
            Dim connection As New Session(listener.AcceptTcpClient(), databaseFile)
            Dim worker As New Thread(AddressOf connection.Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Function
End Module

' One client connection: reads TDS messages and answers each with a tabular result.
Class Session
    Private Const PacketSize As Integer = 4096
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly db As SqliteConnection
    Private transactionId As Long

    Sub New(ByVal client As TcpClient, ByVal databaseFile As String)
        Me.client = client
        Me.stream = client.GetStream()
        Me.db = OpenDatabase(databaseFile)
    End Sub

    ' The file is attached as "dbo", so that [dbo].[Table] names its tables as SQL Server's schema would.
    Shared Function OpenDatabase(ByVal databaseFile As String) As SqliteConnection
        Dim db As New SqliteConnection("Data Source=:memory:")
        db.Open()
        Using attach = db.CreateCommand()
            attach.CommandText = "ATTACH DATABASE $file AS dbo"
            attach.Parameters.AddWithValue("$file", databaseFile)
            attach.ExecuteNonQuery()
        End Using
        TSql.AddFunctions(db)
        Return db
    End Function

    Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : Send(PreLoginResponse())
                    ' LOGIN7 is answered without reading its user name, password or database, so
                    ' any login succeeds and the session always reports SI_DB; SQL Server checks
                    ' the login and switches to the database the client names.
                    Case &H10 : Send(LoginResponse())
                    Case &H1
                        Dim start = BitConverter.ToInt32(message, 0)
                        Send(Execute(Encoding.Unicode.GetString(message, start, message.Length - start), New List(Of SqliteParameter)))
                    Case &H3 : Send(ExecuteRpc(message))
                    Case &HE : Send(TransactionResponse(message))
                    Case &H6 : Send(Done(&H20, 0, 0))
                End Select
            Loop
        Catch ex As IOException
        Finally
            db.Dispose()
            client.Close()
        End Try
    End Sub

    ' Joins the packets of one message; Nothing when the client has gone.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadExactly(header) Then Return Nothing
            type = header(0)
            Dim payload(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadExactly(payload) Then Return Nothing
            message.Write(payload, 0, payload.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function ReadExactly(ByVal buffer As Byte()) As Boolean
        Dim offset = 0
        While offset < buffer.Length
            Dim count = stream.Read(buffer, offset, buffer.Length - offset)
            If count = 0 Then Return False
            offset += count
        End While
        Return True
    End Function

    ' Sends a tabular result (type 4), split into packets.
    Private Sub Send(ByVal data As Byte())
        Dim offset = 0
        Dim packetId As Byte = 1
        Do
            Dim size = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last = offset + size = data.Length
            Dim length = size + 8
            stream.Write({4, CByte(If(last, 1, 0)), CByte(length >> 8), CByte(length And &HFF), 0, 0, packetId, 0}, 0, 8)
            stream.Write(data, offset, size)
            offset += size
            packetId = CByte((packetId + 1) And &HFF)
        Loop Until offset = data.Length
    End Sub

    Private Shared Function PreLoginResponse() As Byte()
        ' VERSION, ENCRYPTION (not supported), INSTOPT, MARS, then the terminator; data follows the 21-byte option list.
        Return {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                10, 50, 6, &H40, 0, 0, 2, 0, 0}
    End Function

    Private Shared Function LoginResponse() As Byte()
        Dim token As New MemoryStream()
        Dim w As New BinaryWriter(token)
        Dim name = "Microsoft SQL Server"
        w.Write(CByte(&HAD))
        w.Write(CUShort(1 + 4 + 1 + name.Length * 2 + 4))
        w.Write(CByte(1))
        w.Write(New Byte() {&H73, &HB, 0, 3})
        WriteBVarChar(w, name)
        w.Write(New Byte() {10, 50, 6, &H40})
        WriteEnvChange(w, 1, Encoding.Unicode.GetBytes("SI_DB"), Encoding.Unicode.GetBytes("master"), True)
        WriteEnvChange(w, 7, Collation, New Byte() {}, False)
        ' The packet size is always confirmed as 4096, whatever the client asked for in LOGIN7,
        ' unlike SQL Server, which grants the size requested within its limits.
        WriteEnvChange(w, 4, Encoding.Unicode.GetBytes(CStr(PacketSize)), Encoding.Unicode.GetBytes(CStr(PacketSize)), True)
        w.Write(Done(0, 0, 0))
        Return token.ToArray()
    End Function

    ' ENVCHANGE: text values are B_VARCHAR (length in characters), the others B_VARBYTE.
    Private Shared Sub WriteEnvChange(ByVal w As BinaryWriter, ByVal type As Byte, ByVal newValue As Byte(), ByVal oldValue As Byte(), ByVal text As Boolean)
        Dim divisor = If(text, 2, 1)
        w.Write(CByte(&HE3))
        w.Write(CUShort(3 + newValue.Length + oldValue.Length))
        w.Write(type)
        w.Write(CByte(newValue.Length \ divisor))
        w.Write(newValue)
        w.Write(CByte(oldValue.Length \ divisor))
        w.Write(oldValue)
    End Sub

    Private Shared Sub WriteBVarChar(ByVal w As BinaryWriter, ByVal value As String)
        w.Write(CByte(value.Length))
        w.Write(Encoding.Unicode.GetBytes(value))
    End Sub

    Private Shared Function Done(ByVal status As Integer, ByVal command As Integer, ByVal count As Long) As Byte()
        Dim token As New MemoryStream()
        Dim w As New BinaryWriter(token)
        w.Write(CByte(&HFD))
        w.Write(CUShort(status))
        w.Write(CUShort(command))
        w.Write(count)
        Return token.ToArray()
    End Function

    ' Transaction manager request: begin (5), commit (7) or rollback (8), each mapped to SQLite's.
    Private Function TransactionResponse(ByVal message As Byte()) As Byte()
        Dim request = BitConverter.ToUInt16(message, BitConverter.ToInt32(message, 0))
        Dim token As New MemoryStream()
        Dim w As New BinaryWriter(token)
        Dim descriptor = BitConverter.GetBytes(transactionId)
        Using command = db.CreateCommand()
            Select Case request
                Case 5
                    command.CommandText = "BEGIN"
                    transactionId += 1
                    WriteEnvChange(w, 8, BitConverter.GetBytes(transactionId), New Byte() {}, False)
                Case 7
                    command.CommandText = "COMMIT"
                    WriteEnvChange(w, 9, New Byte() {}, descriptor, False)
                Case Else
                    command.CommandText = "ROLLBACK"
                    WriteEnvChange(w, 10, New Byte() {}, descriptor, False)
            End Select
            Try
                command.ExecuteNonQuery()
            Catch ex As SqliteException When request = 8
                ' SQLite may have ended the transaction itself after an error: there is nothing left to roll back.
            Catch ex As SqliteException
                Return ErrorResponse(ex.Message)
            End Try
        End Using
        w.Write(Done(0, 0, 0))
        Return token.ToArray()
    End Function

    ' RPC: sp_executesql (procedure 10) with the statement, the parameter declarations, then the typed values.
    Private Function ExecuteRpc(ByVal message As Byte()) As Byte()
        Dim r As New BinaryReader(New MemoryStream(message))
        r.BaseStream.Position = r.ReadInt32()
        Dim nameLength = r.ReadUInt16()
        If nameLength = &HFFFF Then r.ReadUInt16() Else r.ReadBytes(nameLength * 2)
        r.ReadUInt16()
        Dim values As New List(Of SqliteParameter)
        While r.BaseStream.Position < message.Length
            Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte()
            values.Add(New SqliteParameter(name, ReadValue(r)))
        End While
        Return Execute(CStr(values(0).Value), values.Skip(2).ToList())
    End Function

    Private Shared Function ReadValue(ByVal r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H26, &H6D, &H68 ' INTN, FLTN, BITN
                r.ReadByte()
                Dim data = r.ReadBytes(r.ReadByte())
                Select Case If(data.Length = 0, 0, type * 100 + data.Length)
                    Case 0 : Return DBNull.Value
                    Case &H26 * 100 + 1 : Return CInt(data(0))
                    Case &H26 * 100 + 2 : Return CInt(BitConverter.ToInt16(data, 0))
                    Case &H26 * 100 + 4 : Return BitConverter.ToInt32(data, 0)
                    Case &H26 * 100 + 8 : Return BitConverter.ToInt64(data, 0)
                    Case &H6D * 100 + 4 : Return CDbl(BitConverter.ToSingle(data, 0))
                    Case &H6D * 100 + 8 : Return BitConverter.ToDouble(data, 0)
                    Case Else : Return data(0) <> 0
                End Select
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD ' NVARCHAR, NCHAR, VARCHAR, CHAR, VARBINARY, BINARY
                Dim maxLength = r.ReadUInt16()
                If type <> &HA5 AndAlso type <> &HAD Then r.ReadBytes(5)
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    If r.ReadUInt64() = UInt64.MaxValue Then Return DBNull.Value
                    Dim chunks As New MemoryStream()
                    Dim chunk = r.ReadInt32()
                    While chunk > 0
                        chunks.Write(r.ReadBytes(chunk), 0, chunk)
                        chunk = r.ReadInt32()
                    End While
                    data = chunks.ToArray()
                Else
                    Dim length = r.ReadUInt16()
                    If length = &HFFFF Then Return DBNull.Value
                    data = r.ReadBytes(length)
                End If
                Select Case type
                    Case &HE7, &HEF : Return Encoding.Unicode.GetString(data)
                    Case &HA7, &HAF : Return Encoding.Latin1.GetString(data)
                    Case Else : Return data
                End Select
            Case Else
                ' A parameter of any other TDS type, such as decimal or datetime, is not read
                ' here, while SQL Server accepts those types.
                Throw New NotSupportedException("The SQL Server stand-in reads no parameter of TDS type 0x" & type.ToString("X2"))
        End Select
    End Function

    ' Runs each statement of a batch; a result set is COLMETADATA and ROWs, and every statement ends in a DONE.
    Private Function Execute(ByVal sql As String, ByVal parameters As List(Of SqliteParameter)) As Byte()
        Dim token As New MemoryStream()
        Dim w As New BinaryWriter(token)
        Dim statements = TSql.Translate(sql)
        For i = 0 To statements.Count - 1
            Dim more = If(i < statements.Count - 1, 1, 0)
            Try
                Using command = db.CreateCommand()
                    command.CommandText = statements(i)
                    For Each p In parameters
                        command.Parameters.Add(New SqliteParameter(p.ParameterName, p.Value))
                    Next
                    Using reader = command.ExecuteReader()
                        If reader.FieldCount > 0 Then
                            Dim count = WriteRows(w, reader, statements(i))
                            w.Write(Done(more Or &H10, &HC1, count))
                        ElseIf reader.RecordsAffected >= 0 Then
                            w.Write(Done(more Or &H10, TSql.CommandCode(statements(i)), reader.RecordsAffected))
                        Else
                            w.Write(Done(more, 0, 0))
                        End If
                    End Using
                End Using
            Catch ex As Exception When TypeOf ex Is SqliteException OrElse TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is FormatException
                w.Write(ErrorResponse(ex.Message))
                ' The rest of the batch is skipped after a failed statement, where SQL Server goes
                ' on with the next statement after most statement-level errors.
                Exit For
            End Try
        Next
        Return token.ToArray()
    End Function

    Private Shared Function ErrorResponse(ByVal text As String) As Byte()
        Dim token As New MemoryStream()
        Dim w As New BinaryWriter(token)
        Dim server = "SI_DB"
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + text.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        ' Every error is sent as number 50000, class 16, state 1, carrying SQLite's message,
        ' whereas SQL Server sends its own error number and text for each failure.
        w.Write(50000)
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CUShort(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
        WriteBVarChar(w, server)
        WriteBVarChar(w, "")
        w.Write(1)
        w.Write(Done(2, 0, 0))
        Return token.ToArray()
    End Function

    ' Column types come from the declared types, or for an expression from the type of its first value that is not
    ' null: integers as INTN 4, floats as FLTN 8, blobs as VARBINARY, else NVARCHAR; a cast to bit goes out as BITN.
    Private Shared Function WriteRows(ByVal w As BinaryWriter, ByVal reader As SqliteDataReader, ByVal statement As String) As Integer
        Dim rows As New List(Of Object())
        Dim typeNames(reader.FieldCount - 1) As String
        While reader.Read()
            Dim values(reader.FieldCount - 1) As Object
            reader.GetValues(values)
            rows.Add(values)
            For i = 0 To values.Length - 1
                If typeNames(i) Is Nothing AndAlso values(i) IsNot DBNull.Value Then typeNames(i) = reader.GetDataTypeName(i)
            Next
        End While
        Dim kinds(reader.FieldCount - 1) As Byte
        w.Write(CByte(&H81))
        w.Write(CUShort(reader.FieldCount))
        For i = 0 To reader.FieldCount - 1
            Dim declared = If(typeNames(i), reader.GetDataTypeName(i)).ToUpperInvariant()
            ' Integer columns are always described as 4-byte INTN whatever their declared width,
            ' unlike SQL Server, which sends bigint as 8 bytes; text columns always go out as
            ' NVARCHAR with an 8000-byte limit rather than their declared length.
            kinds(i) = If(declared.Contains("INT"), &H26, If(declared.Contains("FLOA") OrElse declared.Contains("REAL") OrElse declared.Contains("DOUB"), &H6D, If(declared.Contains("BIN") OrElse declared.Contains("BLOB"), &HA5, &HE7)))
            If TSql.CastsToBit(statement, reader.GetName(i)) Then kinds(i) = &H68
            w.Write(0)
            w.Write(CUShort(1))
            w.Write(kinds(i))
            Select Case kinds(i)
                Case &H68 : w.Write(CByte(1))
                Case &H26 : w.Write(CByte(4))
                Case &H6D : w.Write(CByte(8))
                Case &HA5 : w.Write(CUShort(8000))
                Case Else
                    w.Write(CUShort(8000))
                    w.Write(Collation)
            End Select
            WriteBVarChar(w, reader.GetName(i))
        Next
        For Each values In rows
            w.Write(CByte(&HD1))
            For i = 0 To values.Length - 1
                Dim value = values(i)
                Select Case kinds(i)
                    Case &H26, &H6D, &H68
                        If value Is DBNull.Value Then
                            w.Write(CByte(0))
                        ElseIf kinds(i) = &H68 Then
                            w.Write(CByte(1))
                            w.Write(CByte(If(Convert.ToInt64(value) <> 0, 1, 0)))
                        ElseIf kinds(i) = &H26 Then
                            w.Write(CByte(4))
                            w.Write(Convert.ToInt32(value))
                        Else
                            w.Write(CByte(8))
                            w.Write(Convert.ToDouble(value, Globalization.CultureInfo.InvariantCulture))
                        End If
                    Case Else
                        If value Is DBNull.Value Then
                            w.Write(UShort.MaxValue)
                        Else
                            Dim data = If(kinds(i) = &HA5 AndAlso TypeOf value Is Byte(), CType(value, Byte()), Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)))
                            w.Write(CUShort(data.Length))
                            w.Write(data)
                        End If
                End Select
            Next
        Next
        Return rows.Count
    End Function
End Class

' The one place where the T-SQL that the jobs send is turned into SQLite's: a batch is split into statements at
' semicolons, N'...' literals lose their N, INSERT and DELETE get their optional INTO and FROM, and every
' SELECT TOP (n), also one in a subquery, becomes a LIMIT n at the end of its own SELECT. LEN and CHARINDEX are
' added to SQLite as functions.
Module TSql

    Sub AddFunctions(ByVal db As SqliteConnection)
        db.CreateFunction(Of String, Integer?)("LEN", Function(text) If(text Is Nothing, Nothing, CType(text.TrimEnd(" "c).Length, Integer?)))
        ' CHARINDEX here compares ordinally, so case matters, while SQL Server compares by the
        ' collation in force, and the optional third start argument is not accepted; as there, the
        ' result is 1-based and 0 when not found.
        db.CreateFunction(Of String, String, Integer?)("CHARINDEX", Function(find, text) If(find Is Nothing OrElse text Is Nothing, Nothing, CType(text.IndexOf(find, StringComparison.Ordinal) + 1, Integer?)))
    End Sub

    ' A result column that the statement casts to bit, as in Entity Framework's CASE ... THEN cast(1 as bit) ... END AS [C1].
    Function CastsToBit(ByVal statement As String, ByVal column As String) As Boolean
        Return RegularExpressions.Regex.IsMatch(statement, "\bAS\s+BIT\s*\)\s*(END\s*)?AS\s+\[?" & RegularExpressions.Regex.Escape(column) & "\]?(?!\w)", RegularExpressions.RegexOptions.IgnoreCase)
    End Function

    Function Translate(ByVal sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New StringBuilder()
        Dim depth = 0
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i)
            If c = "'"c OrElse c = "["c Then
                Dim close = If(c = "'"c, "'"c, "]"c)
                Dim j = i + 1
                While j < sql.Length AndAlso (sql(j) <> close OrElse (j + 1 < sql.Length AndAlso sql(j + 1) = close))
                    j += If(sql(j) = close, 2, 1)
                End While
                If c = "'"c AndAlso current.Length > 0 AndAlso Char.ToUpperInvariant(current(current.Length - 1)) = "N"c AndAlso
                   (current.Length = 1 OrElse Not Char.IsLetterOrDigit(current(current.Length - 2)) AndAlso current(current.Length - 2) <> "_"c) Then
                    current.Length -= 1
                End If
                current.Append(sql, i, Math.Min(j + 1, sql.Length) - i)
                i = j + 1
                Continue While
            End If
            If c = "("c Then depth += 1
            If c = ")"c Then depth -= 1
            ' Statements are split only at semicolons outside brackets and quotes; SQL Server
            ' needs no semicolon between statements, so two statements without one stay a single
            ' statement here.
            If c = ";"c AndAlso depth = 0 Then
                AddStatement(statements, current.ToString())
                current.Clear()
            Else
                current.Append(c)
            End If
            i += 1
        End While
        AddStatement(statements, current.ToString())
        Return statements
    End Function

    Private Sub AddStatement(ByVal statements As List(Of String), ByVal statement As String)
        If statement.Trim() = "" Then Return
        statement = RegularExpressions.Regex.Replace(statement, "^\s*INSERT\s+(?!INTO\b)", "INSERT INTO ", RegularExpressions.RegexOptions.IgnoreCase)
        statement = RegularExpressions.Regex.Replace(statement, "^\s*DELETE\s+(?!FROM\b)", "DELETE FROM ", RegularExpressions.RegexOptions.IgnoreCase)
        ' The last SELECT TOP (n) first, so the places of those before it stay as they were found.
        Dim tops = RegularExpressions.Regex.Matches(statement, "\bSELECT\s+TOP\s*\(\s*(\d+)\s*\)", RegularExpressions.RegexOptions.IgnoreCase)
        ' Only TOP with a bracketed number is rewritten; TOP n without brackets or TOP (@p) reach
        ' SQLite unchanged, though SQL Server accepts both.
        For t = tops.Count - 1 To 0 Step -1
            Dim top = tops(t)
            Dim depth = 0
            Dim j = top.Index + top.Length
            While j < statement.Length
                Dim c = statement(j)
                If c = "'"c OrElse c = "["c Then
                    j = statement.IndexOf(If(c = "'"c, "'"c, "]"c), j + 1)
                    If j < 0 Then j = statement.Length
                ElseIf c = "("c Then
                    depth += 1
                ElseIf c = ")"c Then
                    depth -= 1
                    If depth < 0 Then Exit While
                End If
                j += 1
            End While
            statement = statement.Substring(0, top.Index) & "SELECT " & statement.Substring(top.Index + top.Length, j - top.Index - top.Length) &
                " LIMIT " & top.Groups(1).Value & statement.Substring(j)
        Next
        statements.Add(statement)
    End Sub

    ' DONE's CurCmd: INSERT, DELETE or UPDATE.
    Function CommandCode(ByVal statement As String) As Integer
        Select Case statement.TrimStart().Split(" "c, ControlChars.Cr, ControlChars.Lf, "("c)(0).ToUpperInvariant()
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE" : Return &HC5
            Case Else : Return 0
        End Select
    End Function
End Module
