' Stand-in for SQL Server (not Microsoft's server): one client connection, speaking the part of TDS 7.4
' that System.Data.SqlClient sends: PRELOGIN (encryption not supported, so the login comes in clear),
' LOGIN7, SQL batches and RPC calls of sp_executesql. Results go back as COLMETADATA, ROW and DONE tokens,
' SQLite's errors as ERROR tokens.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports Microsoft.Data.Sqlite
Imports SQLitePCL

Friend Class TdsSession

    Private Const DoneMore As UShort = &H1, DoneError As UShort = &H2, DoneCount As UShort = &H10
    Private Const SelectCommand As UShort = &HC1
    ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly db As SqliteConnection
    Private ReadOnly database, user, password As String
    Private ReadOnly reply As New MemoryStream()
    Private ReadOnly w As New BinaryWriter(reply, Encoding.Unicode)
    Private packetSize As Integer = 4096
    Private lastDone As Long

    Public Sub New(client As TcpClient, db As SqliteConnection, database As String, user As String, password As String)
        Me.client = client
        Me.stream = client.GetStream()
        Me.db = db
        Me.database = database
        Me.user = user
        Me.password = password
    End Sub

    Public Sub Run()
        Using client
            Try
                Do
                    Dim type As Byte
                    Dim message As Byte() = ReadMessage(type)
                    If message Is Nothing Then Exit Do
                    Select Case type
                        Case &H12 : PreLogin()
                        Case &H10 : If Not Login(message) Then Send() : Exit Do
                        ' The batch goes to SQLite as it comes, with no translation, so only
                        ' statements that SQLite's dialect also accepts will run; SQL Server runs
                        ' any T-SQL.
                        Case &H1 : Execute(Encoding.Unicode.GetString(message, BitConverter.ToInt32(message, 0), message.Length - BitConverter.ToInt32(message, 0)), {}, False)
                        Case &H3 : Rpc(message)
                        ' An attention packet (type 6, a cancel) also ends up here and gets an
                        ' error, where SQL Server would stop the running request and acknowledge
                        ' it.
                        Case Else
                            ErrorToken(0, 20, "Packet type " & type & " is not supported.")
                            Done(DoneError, 0, 0, &HFD)
                    End Select
                    Send()
                Loop
            Catch ex As IOException
            End Try
        End Using
    End Sub

    ' A message: the payloads of packets up to the one whose status has End Of Message set.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(header) Then Return Nothing
            type = header(0)
            Dim payload((header(2) * 256 + header(3)) - 9) As Byte
            If Not ReadFully(payload) Then Return Nothing
            message.Write(payload, 0, payload.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function ReadFully(buffer As Byte()) As Boolean
        Dim read As Integer = 0
        While read < buffer.Length
            Dim n As Integer = stream.Read(buffer, read, buffer.Length - read)
            If n = 0 Then Return False
            read += n
        End While
        Return True
    End Function

    ' Sends the tokens written so far as one tabular result, in packets of the agreed size.
    Private Sub Send()
        Dim data As Byte() = reply.ToArray()
        Dim offset As Integer = 0
        Dim id As Byte = 1
        Do
            Dim length As Integer = Math.Min(packetSize - 8, data.Length - offset)
            Dim last As Boolean = offset + length = data.Length
            stream.Write({&H4, CByte(If(last, 1, 0)), CByte((length + 8) >> 8), CByte((length + 8) And &HFF), 0, 0, id, 0}, 0, 8)
            stream.Write(data, offset, length)
            offset += length
            id = CByte((id + 1) And &HFF)
        Loop Until offset = data.Length
        reply.SetLength(0)
    End Sub

    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS, terminator; then their data.
        w.Write(New Byte() {0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 0, 4, 0, 34, 0, 1, &HFF,
                            11, 0, 0, 0, 0, 0, 2, 0, 0})
    End Sub

    Private Function Login(message As Byte()) As Boolean
        Dim loginUser As String = LoginText(message, 40, False)
        Dim loginPassword As String = LoginText(message, 44, True)
        Dim loginDatabase As String = LoginText(message, 68, False)
        If loginDatabase = "" Then loginDatabase = database
        If Not String.Equals(loginUser, user, StringComparison.OrdinalIgnoreCase) OrElse loginPassword <> password Then
            ErrorToken(18456, 14, "Login failed for user '" & loginUser & "'.")
        ElseIf Not String.Equals(loginDatabase, database, StringComparison.OrdinalIgnoreCase) Then
            ErrorToken(4060, 11, "Cannot open database """ & loginDatabase & """ requested by the login. The login failed.")
        Else
            packetSize = BitConverter.ToInt32(message, 8)
            EnvChange(1, database)
            w.Write(New Byte() {&HE3, 8, 0, 7, 5}) : w.Write(Collation) : w.Write(CByte(0))
            EnvChange(4, packetSize.ToString())
            Dim name As String = "SQL Server stand-in"
            w.Write(CByte(&HAD)) : w.Write(CUShort(10 + name.Length * 2))
            w.Write(New Byte() {1, &H74, 0, 0, 4}) : BVarChar(name) : w.Write(New Byte() {11, 0, 0, 0})
            Done(0, 0, 0, &HFD)
            Return True
        End If
        Done(DoneError, 0, 0, &HFD)
        Return False
    End Function

    ' A text of LOGIN7 from its offset and length in characters; the password's bytes have their
    ' nibbles swapped and are XORed with A5, which is undone here.
    Private Shared Function LoginText(message As Byte(), at As Integer, scrambled As Boolean) As String
        Dim bytes(BitConverter.ToUInt16(message, at + 2) * 2 - 1) As Byte
        Array.Copy(message, BitConverter.ToUInt16(message, at), bytes, 0, bytes.Length)
        If scrambled Then
            For i As Integer = 0 To bytes.Length - 1
                Dim b As Integer = bytes(i) Xor &HA5
                bytes(i) = CByte(((b << 4) Or (b >> 4)) And &HFF)
            Next
        End If
        Return Encoding.Unicode.GetString(bytes)
    End Function

    ' An RPC request: sp_executesql (procedure id 10) with the statement, the declarations and the values.
    Private Sub Rpc(message As Byte())
        Dim p As Integer = BitConverter.ToInt32(message, 0)
        Dim nameLength As Integer = BitConverter.ToUInt16(message, p)
        Dim procedure As String = If(nameLength = &HFFFF, BitConverter.ToUInt16(message, p + 2).ToString(), Encoding.Unicode.GetString(message, p + 2, nameLength * 2))
        p += If(nameLength = &HFFFF, 4, 2 + nameLength * 2) + 2
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While p < message.Length
            Dim name As String = Encoding.Unicode.GetString(message, p + 1, message(p) * 2)
            p += 2 + message(p) * 2
            values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(message, p)))
        End While
        ' Only sp_executesql runs here, and any other procedure gets error 2812; SQL Server runs
        ' every stored procedure in the database. The return status written below is always 0.
        If procedure = "10" OrElse procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Execute(CStr(values(0).Value), values.Skip(2), True)
        Else
            ErrorToken(2812, 16, "Could not find stored procedure '" & procedure & "'.")
        End If
        w.Write(CByte(&H79)) : w.Write(0)
        Done(0, 0, 0, &HFE)
    End Sub

    Private Shared Function ReadValue(message As Byte(), ByRef p As Integer) As Object
        Dim type As Byte = message(p)
        Select Case type
            Case &H26 ' INTN
                Dim length As Integer = message(p + 2)
                p += 3 + length
                Select Case length
                    Case 1 : Return message(p - 1)
                    Case 2 : Return BitConverter.ToInt16(message, p - 2)
                    Case 4 : Return BitConverter.ToInt32(message, p - 4)
                    Case 8 : Return BitConverter.ToInt64(message, p - 8)
                    Case Else : Return DBNull.Value
                End Select
            Case &HE7, &HEF ' NVARCHAR, NCHAR
                Dim maxLength As Integer = BitConverter.ToUInt16(message, p + 1)
                p += 8
                If maxLength = &HFFFF Then ' PLP: total length, then chunks up to one of length 0
                    If BitConverter.ToInt64(message, p) = -1 Then p += 8 : Return DBNull.Value
                    p += 8
                    Dim text As New StringBuilder()
                    Do
                        Dim chunk As Integer = BitConverter.ToInt32(message, p)
                        text.Append(Encoding.Unicode.GetString(message, p + 4, chunk))
                        p += 4 + chunk
                        If chunk = 0 Then Return text.ToString()
                    Loop
                End If
                Dim length As Integer = BitConverter.ToUInt16(message, p)
                p += 2
                If length = &HFFFF Then Return DBNull.Value
                p += length
                Return Encoding.Unicode.GetString(message, p - length, length)
            Case Else
                ' Only INTN and NVARCHAR/NCHAR parameters are read, while SQL Server also takes
                ' decimals, dates, binary data and its other types.
                Throw New NotSupportedException("Parameter type " & type & " is not supported.")
        End Select
    End Function

    ' Runs each statement of sql on SQLite: its rows and its count in a DONE (DONEINPROC within an RPC).
    ' An error ends the batch.
    Private Sub Execute(sql As String, parameters As IEnumerable(Of KeyValuePair(Of String, Object)), inProc As Boolean)
        Dim token As Byte = If(inProc, CByte(&HFF), CByte(&HFD))
        ' All sessions share one SQLite connection, and this lock runs their statements one at a
        ' time; SQL Server gives each session its own state and runs sessions concurrently.
        SyncLock db
            For Each statement As String In Statements(sql)
                Try
                    Using command As SqliteCommand = db.CreateCommand()
                        command.CommandText = statement
                        For Each parameter As KeyValuePair(Of String, Object) In parameters
                            command.Parameters.AddWithValue(parameter.Key, parameter.Value)
                        Next
                        Using reader As SqliteDataReader = command.ExecuteReader()
                            If reader.FieldCount > 0 Then
                                Done(DoneMore Or DoneCount, SelectCommand, Rows(reader), token)
                            Else
                                Done(DoneMore Or DoneCount, 0, Math.Max(reader.RecordsAffected, 0), token)
                            End If
                        End Using
                    End Using
                Catch ex As SqliteException
                    ' Every SQLite error goes out as number 50000 with severity 16 and ends the
                    ' batch. SQL Server sends each error's own number and carries on after many
                    ' statement-level errors.
                    ErrorToken(50000, 16, ex.Message)
                    Done(DoneMore Or DoneError, 0, 0, token)
                    Exit For
                End Try
            Next
        End SyncLock
        If inProc Then Return
        If reply.Length = 0 Then Done(0, 0, 0, token) Else reply.GetBuffer()(CInt(lastDone)) = CByte(reply.GetBuffer()(CInt(lastDone)) And Not DoneMore)
    End Sub

    ' The statements of a batch, as SQLite's parser ends them.
    Private Iterator Function Statements(sql As String) As IEnumerable(Of String)
        Dim rest As String = sql
        While rest.Trim() <> ""
            Dim statement As sqlite3_stmt = Nothing
            Dim tail As String = Nothing
            If raw.sqlite3_prepare_v2(db.Handle, rest, statement, tail) <> raw.SQLITE_OK Then Yield rest : Return
            Dim empty As Boolean = statement Is Nothing OrElse statement.IsInvalid
            statement?.Dispose()
            If Not empty Then Yield rest.Substring(0, rest.Length - tail.Length)
            rest = tail
        End While
    End Function

    ' COLMETADATA and a ROW a row; column types follow the declared types: integers as INTN of
    ' their size, everything else as NVARCHAR of the declared length.
    Private Function Rows(reader As SqliteDataReader) As Long
        Dim sizes(reader.FieldCount - 1) As Integer
        w.Write(CByte(&H81)) : w.Write(CUShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            Dim declared As String = reader.GetDataTypeName(i).ToLowerInvariant()
            Dim name As String = declared.Split("("c)(0).Trim()
            ' Columns go out only as integers of 1 to 8 bytes or as NVARCHAR of at most 4000
            ' characters, where SQL Server sends decimals, dates, bits and longer text in their
            ' own types.
            sizes(i) = If(name = "tinyint", 1, If(name = "smallint", 2, If(name = "int", 4, If(name.Contains("int"), 8, 0))))
            w.Write(0) : w.Write(CUShort(1))
            If sizes(i) > 0 Then
                w.Write(New Byte() {&H26, CByte(sizes(i))})
            Else
                Dim length As Integer
                If Not Integer.TryParse(declared.Split("("c).Last().TrimEnd(")"c), length) OrElse length > 4000 Then length = 4000
                w.Write(CByte(&HE7)) : w.Write(CUShort(length * 2)) : w.Write(Collation)
            End If
            BVarChar(reader.GetName(i))
        Next
        Dim count As Long = 0
        While reader.Read()
            w.Write(CByte(&HD1))
            For i As Integer = 0 To reader.FieldCount - 1
                Dim value As Object = reader.GetValue(i)
                If sizes(i) > 0 Then
                    w.Write(CByte(If(IsDBNull(value), 0, sizes(i))))
                    If Not IsDBNull(value) Then w.Write(BitConverter.GetBytes(Convert.ToInt64(value)), 0, sizes(i))
                ElseIf IsDBNull(value) Then
                    w.Write(UShort.MaxValue)
                Else
                    Dim text As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
                    w.Write(CUShort(text.Length)) : w.Write(text)
                End If
            Next
            count += 1
        End While
        Return count
    End Function

    Private Sub Done(status As UShort, command As UShort, count As Long, token As Byte)
        w.Write(token)
        lastDone = reply.Position
        w.Write(status) : w.Write(command) : w.Write(count)
    End Sub

    Private Sub ErrorToken(number As Integer, severity As Byte, text As String)
        Dim server As String = "127.0.0.1"
        w.Write(CByte(&HAA)) : w.Write(CUShort(4 + 1 + 1 + 2 + text.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        w.Write(number) : w.Write(CByte(1)) : w.Write(severity)
        w.Write(CUShort(text.Length)) : w.Write(Encoding.Unicode.GetBytes(text))
        BVarChar(server) : BVarChar("") : w.Write(1)
    End Sub

    Private Sub EnvChange(type As Byte, value As String)
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + value.Length * 2)) : w.Write(type)
        BVarChar(value) : w.Write(CByte(0))
    End Sub

    Private Sub BVarChar(text As String)
        w.Write(CByte(text.Length)) : w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

End Class
