' Stand-in for Microsoft SQL Server, which can't run here: it lets the program's
' own System.Data.SqlClient code run against PostgreSQL. This file: one client
' connection speaking TDS 7.x (no TLS), with its own PostgreSQL connection.

Public Class TdsSession
    ' Packet types
    Private Const PT_BATCH As Byte = 1, PT_RPC As Byte = 3, PT_REPLY As Byte = 4, PT_ATTENTION As Byte = 6
    Private Const PT_TRANSACTION As Byte = 14, PT_LOGIN7 As Byte = 16, PT_PRELOGIN As Byte = 18
    ' Tokens
    Private Const TK_COLMETADATA As Byte = &H81, TK_ERROR As Byte = &HAA, TK_LOGINACK As Byte = &HAD
    Private Const TK_ROW As Byte = &HD1, TK_ENVCHANGE As Byte = &HE3, TK_RETURNSTATUS As Byte = &H79
    Private Const TK_DONE As Byte = &HFD, TK_DONEPROC As Byte = &HFE, TK_DONEINPROC As Byte = &HFF
    ' DONE status bits
    Private Const DONE_MORE = 1, DONE_ERROR = 2, DONE_COUNT = &H10, DONE_ATTN = &H20

    ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly client As TcpClient
    Private ReadOnly net As NetworkStream
    Private ReadOnly settings As ServerSettings
    Private ReadOnly id As Integer
    Private packetSize As Integer = 4096
    Private pg As NpgsqlConnection
    Private transaction As Long = 0   ' descriptor of the open transaction, 0 = none
    Private lastTransaction As Long = 0
    Private attention As Boolean        ' the client cancelled the running request

    Public Sub New(client As TcpClient, settings As ServerSettings, id As Integer)
        Me.client = client
        Me.settings = settings
        Me.id = id
        client.NoDelay = True
        net = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                ' 0x08/0x10: reset the connection (pooled reuse) before this request
                If (status And &H18) <> 0 AndAlso transaction <> 0 Then EndTransaction("ROLLBACK")
                Select Case type
                    Case PT_PRELOGIN : Prelogin()
                    Case PT_LOGIN7 : If Not Login(msg) Then Exit Do
                    Case PT_BATCH : Batch(msg)
                    Case PT_RPC : Rpc(msg)
                    Case PT_ATTENTION
                        Dim w = NewReply()
                        AcknowledgeAttention(w)
                        EndReply(w)
                    Case PT_TRANSACTION : TransactionRequest(msg)
                    Case Else
                        SendError($"Unsupported TDS packet type {type}.", TK_DONE)
                End Select
            Loop
        Catch ex As IOException
            ' client went away
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Log($"[{id}] {ex}")
        Finally
            If pg IsNot Nothing Then pg.Dispose()
            client.Close()
        End Try
    End Sub

    ' ---------------------------------------------------------------- packets

    Private Function ReadExactly(buffer As Byte(), count As Integer) As Boolean
        Dim got = 0
        While got < count
            Dim n = net.Read(buffer, got, count - got)
            If n = 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ' One whole message (all its packets), or Nothing when the client closed.
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim body As New MemoryStream()
        Dim header(7) As Byte
        Dim first = True
        Do
            If Not ReadExactly(header, 8) Then Return Nothing
            Dim length = (CInt(header(2)) << 8) Or header(3)
            If length < 8 Then Throw New IOException("bad TDS packet length")
            If first Then type = header(0) : status = header(1) : first = False
            Dim payload(length - 9) As Byte
            If Not ReadExactly(payload, length - 8) Then Return Nothing
            body.Write(payload, 0, payload.Length)
            If (header(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Function NewReply() As BinaryWriter
        Return New BinaryWriter(New PacketStream(net, packetSize, PT_REPLY))
    End Function

    Private Sub EndReply(w As BinaryWriter)
        DirectCast(w.BaseStream, PacketStream).EndMessage()
    End Sub

    ' Offset of the data after ALL_HEADERS (TDS 7.2+ batches, RPCs, TM requests).
    Private Shared Function SkipAllHeaders(m As Byte()) As Integer
        If m.Length < 4 Then Return 0
        Dim total = BitConverter.ToInt32(m, 0)
        Return If(total >= 4 AndAlso total <= m.Length, total, 0)
    End Function

    ' ---------------------------------------------------------------- tokens

    Private Shared Sub BVarchar(w As BinaryWriter, s As String)
        If s.Length > 255 Then s = s.Substring(0, 255)
        w.Write(CByte(s.Length))
        w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Shared Sub UsVarchar(w As BinaryWriter, s As String)
        w.Write(CUShort(s.Length))
        w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    ' A token whose body starts with its USHORT length.
    Private Shared Sub WriteToken(w As BinaryWriter, token As Byte, fill As Action(Of BinaryWriter))
        Dim ms As New MemoryStream()
        fill(New BinaryWriter(ms))
        w.Write(token)
        w.Write(CUShort(ms.Length))
        w.Write(ms.ToArray())
    End Sub

    Private Shared Sub EnvChange(w As BinaryWriter, type As Byte, newValue As String, oldValue As String)
        WriteToken(w, TK_ENVCHANGE, Sub(b)
                                        b.Write(type)
                                        BVarchar(b, newValue)
                                        BVarchar(b, oldValue)
                                    End Sub)
    End Sub

    Private Shared Sub EnvChangeBinary(w As BinaryWriter, type As Byte, newValue As Byte(), oldValue As Byte())
        WriteToken(w, TK_ENVCHANGE, Sub(b)
                                        b.Write(type)
                                        b.Write(CByte(newValue.Length)) : b.Write(newValue)
                                        b.Write(CByte(oldValue.Length)) : b.Write(oldValue)
                                    End Sub)
    End Sub

    Private Shared Sub WriteDone(w As BinaryWriter, token As Byte, status As Integer, curCmd As Integer, count As Long)
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(CUShort(curCmd))
        w.Write(count)
    End Sub

    Private Shared Sub WriteError(w As BinaryWriter, number As Integer, cls As Byte, message As String)
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        WriteToken(w, TK_ERROR, Sub(b)
                                    b.Write(number)
                                    b.Write(CByte(1))     ' state
                                    b.Write(cls)
                                    UsVarchar(b, message)
                                    BVarchar(b, "SqlServer")  ' server name
                                    BVarchar(b, "")           ' procedure name
                                    b.Write(1)                ' line number
                                End Sub)
    End Sub

    Private Sub SendError(message As String, doneToken As Byte)
        Dim w = NewReply()
        ' These errors always use number 50000 and class 16, so the client's SqlException.Number
        ' never shows the specific error numbers SQL Server would report.
        WriteError(w, 50000, 16, message)
        WriteDone(w, doneToken, DONE_ERROR, 0, 0)
        EndReply(w)
    End Sub

    ' ---------------------------------------------------------------- login

    Private Sub Prelogin()
        ' VERSION, ENCRYPTION = NOT_SUP, INSTOPT, MARS = off
        Dim w = NewReply()
        Dim options = {(CByte(0), New Byte() {15, 0, &H7, &HD0, 0, 0}), (CByte(1), New Byte() {2}),
                       (CByte(2), New Byte() {0}), (CByte(4), New Byte() {0})}
        Dim offset = options.Length * 5 + 1
        For Each o In options
            w.Write(o.Item1)
            w.Write(CByte(offset >> 8)) : w.Write(CByte(offset And &HFF))
            w.Write(CByte(0)) : w.Write(CByte(o.Item2.Length))
            offset += o.Item2.Length
        Next
        w.Write(CByte(&HFF))
        For Each o In options
            w.Write(o.Item2)
        Next
        EndReply(w)
    End Sub

    Private Function Login(m As Byte()) As Boolean
        Dim tdsVersion = BitConverter.ToUInt32(m, 4)
        Dim requestedPacketSize = BitConverter.ToInt32(m, 8)
        Dim field = Function(index As Integer) As Byte()
                        Dim offset = BitConverter.ToUInt16(m, 36 + index * 4)
                        Dim chars = BitConverter.ToUInt16(m, 38 + index * 4)
                        Dim bytes(chars * 2 - 1) As Byte
                        Array.Copy(m, offset, bytes, 0, chars * 2)
                        Return bytes
                    End Function
        Dim user = Encoding.Unicode.GetString(field(1))
        Dim password = field(2)
        For i = 0 To password.Length - 1   ' undo the protocol's password scrambling
            Dim b = password(i) Xor &HA5
            password(i) = CByte(((b And &HF) << 4) Or (b >> 4))
        Next
        Dim database = Encoding.Unicode.GetString(field(8))
        ' An empty database in LOGIN7 falls back to the user name. SQL Server uses the login's
        ' configured default database instead.
        If database = "" Then database = user

        Dim w = NewReply()
        Try
            If user = "" Then Throw New InvalidOperationException("only SQL Server authentication (User ID, Password) is supported")
            Dim csb As New NpgsqlConnectionStringBuilder() With {
                .Host = settings.PgHost, .Port = settings.PgPort, .Database = database,
                .Username = user, .Password = Encoding.Unicode.GetString(password),
                .Pooling = False, .ApplicationName = "SqlClient via TDS"}
            pg = New NpgsqlConnection(csb.ConnectionString)
            pg.Open()
        Catch ex As Exception
            WriteError(w, 18456, 14, $"Login failed for user '{user}'. {ErrorText(ex)}")
            WriteDone(w, TK_DONE, DONE_ERROR, 0, 0)
            EndReply(w)
            Return False
        End Try

        Dim newPacketSize = If(requestedPacketSize < 512, 4096, Math.Min(requestedPacketSize, 32767))
        ' The old database is always given as master, and the language below is fixed at
        ' us_english, whatever the PostgreSQL server's settings are.
        EnvChange(w, 1, database, "master")
        EnvChangeBinary(w, 7, Collation, Array.Empty(Of Byte)())
        EnvChange(w, 2, "us_english", "")
        EnvChange(w, 4, newPacketSize.ToString(CultureInfo.InvariantCulture), packetSize.ToString(CultureInfo.InvariantCulture))
        WriteToken(w, TK_LOGINACK, Sub(b)
                                       b.Write(CByte(1))   ' T-SQL
                                       ' TDS version, big-endian: the one the client asked for
                                       b.Write(CByte(tdsVersion >> 24)) : b.Write(CByte((tdsVersion >> 16) And &HFF))
                                       b.Write(CByte((tdsVersion >> 8) And &HFF)) : b.Write(CByte(tdsVersion And &HFF))
                                       BVarchar(b, "Microsoft SQL Server")
                                       b.Write(New Byte() {15, 0, &H7, &HD0})   ' 15.0.2000
                                   End Sub)
        WriteDone(w, TK_DONE, 0, 0, 0)
        EndReply(w)
        packetSize = newPacketSize
        Log($"[{id}] login {user}@{database} (TDS {tdsVersion:X8}, packet size {packetSize})")
        Return True
    End Function

    ' ---------------------------------------------------------------- requests

    ' A statement ready for PostgreSQL with its positional ($n) values.
    Private Class PgStatement
        Public Sql As String
        Public Values As New List(Of Object)()
    End Class

    Private Sub Batch(m As Byte())
        Dim start = SkipAllHeaders(m)
        Dim text = Encoding.Unicode.GetString(m, start, m.Length - start)
        Dim w = NewReply()
        Dim statements As List(Of PgStatement) = Nothing
        Try
            statements = Prepare(text, Nothing)
        Catch ex As Exception
            WriteError(w, 50000, 16, ex.Message)
            WriteDone(w, TK_DONE, DONE_ERROR, 0, 0)
            EndReply(w)
            Return
        End Try
        If RunStatements(w, statements, TK_DONE) Then
            WriteDone(w, TK_DONE, 0, 0, 0)
        ElseIf attention Then
            AcknowledgeAttention(w)
        Else
            WriteDone(w, TK_DONE, DONE_ERROR, 0, 0)
        End If
        EndReply(w)
    End Sub

    ' The statements of T-SQL text, translated, with @name parameters bound.
    Private Function Prepare(text As String, named As Dictionary(Of String, Object)) As List(Of PgStatement)
        Dim result As New List(Of PgStatement)()
        For Each part In SqlText.SplitStatements(text)
            Dim translated = SqlText.Translate(part)
            If translated Is Nothing Then Continue For
            Dim st As New PgStatement()
            st.Sql = SqlText.BindParameters(translated, named, st.Values)
            result.Add(st)
        Next
        Return result
    End Function

    Private Class RpcCall
        Public Name As String
        Public ProcId As Integer = -1
        Public Params As New List(Of KeyValuePair(Of String, Object))()
    End Class

    Private Sub Rpc(m As Byte())
        Dim w = NewReply()
        Dim calls As New List(Of RpcCall)()
        Try
            Dim r As New TdsReader(m, SkipAllHeaders(m))
            Do
                Dim c As New RpcCall()
                Dim nameLength = r.U16()
                If nameLength = &HFFFF Then c.ProcId = r.U16() Else c.Name = r.Unicode(nameLength)
                r.U16()   ' option flags
                While Not r.AtEnd AndAlso r.Peek <> &HFF AndAlso r.Peek <> &H80
                    Dim name = r.Unicode(r.U8())
                    r.U8()    ' status flags (output parameters are passed as input)
                    c.Params.Add(New KeyValuePair(Of String, Object)(name, r.TypedValue()))
                End While
                calls.Add(c)
                If r.AtEnd Then Exit Do
                r.U8()   ' batch separator
            Loop Until r.AtEnd
        Catch ex As Exception
            WriteError(w, 50000, 16, "Could not read the RPC request: " & ex.Message)
            WriteDone(w, TK_DONEPROC, DONE_ERROR, 0, 0)
            EndReply(w)
            Return
        End Try

        For i = 0 To calls.Count - 1
            Dim c = calls(i)
            Dim statements As List(Of PgStatement)
            Try
                statements = PrepareRpc(c)
            Catch ex As Exception
                WriteError(w, 50000, 16, ex.Message)
                WriteDone(w, TK_DONEPROC, DONE_ERROR, 0, 0)
                Exit For
            End Try
            If Not RunStatements(w, statements, TK_DONEINPROC) Then
                If attention Then AcknowledgeAttention(w) Else WriteDone(w, TK_DONEPROC, DONE_ERROR, 0, 0)
                Exit For
            End If
            ' The return status is always 0. SQL Server returns the value of the procedure's
            ' RETURN statement here.
            w.Write(TK_RETURNSTATUS) : w.Write(0)
            WriteDone(w, TK_DONEPROC, If(i < calls.Count - 1, DONE_MORE, 0), 0, 0)
        Next
        EndReply(w)
    End Sub

    Private Function PrepareRpc(c As RpcCall) As List(Of PgStatement)
        Dim name = If(c.Name, "")
        If name.Contains("."c) Then name = name.Substring(name.LastIndexOf("."c) + 1)
        name = name.Trim("["c, "]"c)
        If c.ProcId = 10 OrElse name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            ' sp_executesql @stmt, @params, @name1 = value1, ...
            If c.Params.Count = 0 OrElse Not TypeOf c.Params(0).Value Is String Then Throw New ArgumentException("sp_executesql without a statement")
            Dim named As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For Each p In c.Params.Skip(2)
                named(p.Key.TrimStart("@"c)) = p.Value
            Next
            Return Prepare(CStr(c.Params(0).Value), named)
        End If
        ' Only sp_executesql is accepted by ID. SQL Server also runs other system procedures
        ' called by ID, such as its prepare and execute ones.
        If c.ProcId >= 0 Then Throw New NotSupportedException($"System procedure {c.ProcId} is not supported by this SQL Server stand-in.")
        If Not Regex.IsMatch(name, "^[A-Za-z_][\w$]*$") Then Throw New ArgumentException("Invalid procedure name: " & c.Name)
        ' A procedure by name: its parameters by position.
        Dim st As New PgStatement()
        ' Parameter names are ignored and values go to the PostgreSQL function by position. SQL
        ' Server binds named RPC parameters to the procedure's parameters by name, whatever their
        ' order.
        st.Sql = "SELECT * FROM " & name & "(" & String.Join(", ", Enumerable.Range(1, c.Params.Count).Select(Function(n) "$" & n)) & ")"
        st.Values.AddRange(c.Params.Select(Function(p) p.Value))
        Return New List(Of PgStatement) From {st}
    End Function

    ' Runs statements, writing their results each closed by doneToken with
    ' DONE_MORE. On an error writes the ERROR token and returns False; the
    ' caller then closes the reply with an error DONE.
    Private Sub AcknowledgeAttention(w As BinaryWriter)
        attention = False
        WriteDone(w, TK_DONE, DONE_ATTN, 0, 0)
    End Sub

    ' True when the client has sent ATTENTION (cancel) meanwhile; reads it.
    Private Function AttentionArrived() As Boolean
        If Not attention AndAlso net.DataAvailable Then
            Dim type As Byte, status As Byte
            Dim msg = ReadMessage(type, status)
            If msg Is Nothing Then Throw New IOException("client closed the connection")
            If type = PT_ATTENTION Then attention = True
        End If
        Return attention
    End Function

    Private Function RunStatements(w As BinaryWriter, statements As List(Of PgStatement), doneToken As Byte) As Boolean
        For Each st In statements
            If settings.Verbose Then Log($"[{id}] {st.Sql}" & If(st.Values.Count > 0, " -- " & String.Join(", ", st.Values.Select(AddressOf Shown)), ""))
            Try
                EnsureConnection()
                RunStatement(w, st, doneToken)
                If attention Then Return False
            Catch ex As Exception When attention
                Return False
            Catch ex As Exception When Not TypeOf ex Is IOException
                If settings.Verbose Then Log($"[{id}] error: {ErrorText(ex)}")
                ' PostgreSQL's own error code is dropped here; the client gets the message text
                ' under number 50000.
                WriteError(w, 50000, 16, ErrorText(ex))
                Return False
            End Try
        Next
        Return True
    End Function

    Private Shared Function Shown(v As Object) As String
        If v Is DBNull.Value Then Return "NULL"
        If TypeOf v Is Byte() Then Return $"<{DirectCast(v, Byte()).Length} bytes>"
        Return "'" & v.ToString() & "'"
    End Function

    Private Shared Function ErrorText(ex As Exception) As String
        Dim pgEx = TryCast(ex, PostgresException)
        If pgEx IsNot Nothing Then Return pgEx.MessageText
        Return ex.Message
    End Function

    Private Sub EnsureConnection()
        If pg.State <> ConnectionState.Open Then
            transaction = 0
            pg.Close()
            pg.Open()
        End If
    End Sub

    Private Sub RunStatement(w As BinaryWriter, st As PgStatement, doneToken As Byte)
        Using cmd As New NpgsqlCommand(st.Sql, pg) With {.CommandTimeout = 0}
            For Each v In st.Values
                cmd.Parameters.Add(ToPgParameter(v))
            Next
            ' The client's own timeout sends ATTENTION: cancel PostgreSQL's work then.
            Dim running = cmd.ExecuteReaderAsync()
            While Task.WaitAny({running}, 20) < 0
                If AttentionArrived() Then cmd.Cancel()
            End While
            Using rd = running.GetAwaiter().GetResult()
                Do
                    If rd.FieldCount > 0 AndAlso Not (rd.FieldCount = 1 AndAlso rd.GetDataTypeName(0) = "void") Then
                        Dim columns = ResultColumns.Describe(rd)
                        ResultColumns.WriteMetadata(w, columns, Collation)
                        Dim rows As Long = 0
                        ' each row is built first, so a failing value leaves no half row behind
                        Dim rowBuffer As New MemoryStream()
                        Dim rowWriter As New BinaryWriter(rowBuffer)
                        While rd.Read()
                            rowBuffer.SetLength(0)
                            ResultColumns.WriteRow(rowWriter, rd, columns)
                            w.Write(rowBuffer.GetBuffer(), 0, CInt(rowBuffer.Length))
                            rows += 1
                            If rows Mod 256 = 0 AndAlso AttentionArrived() Then Return
                        End While
                        WriteDone(w, doneToken, DONE_MORE Or DONE_COUNT, &HC1, rows)
                    Else
                        While rd.Read()
                        End While
                        Dim curCmd = CommandCode(st.Sql)
                        If rd.RecordsAffected >= 0 AndAlso curCmd <> 0 Then
                            WriteDone(w, doneToken, DONE_MORE Or DONE_COUNT, curCmd, rd.RecordsAffected)
                        Else
                            WriteDone(w, doneToken, DONE_MORE, curCmd, 0)
                        End If
                    End If
                Loop While rd.NextResult()
            End Using
        End Using
    End Sub

    Private Shared Function CommandCode(sql As String) As Integer
        Dim m = Regex.Match(sql, "^\s*(\w+)")
        Select Case m.Groups(1).Value.ToUpperInvariant()
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE" : Return &HC5
            Case "MERGE" : Return &HF9
            Case Else : Return 0
        End Select
    End Function

    ' Values reach PostgreSQL as untyped text (it infers the type from the
    ' statement, e.g. a function's uuid or numeric argument), bytes as bytea.
    Private Shared Function ToPgParameter(v As Object) As NpgsqlParameter
        If TypeOf v Is Byte() Then Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Bytea, .Value = v}
        Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Unknown, .Value = If(v, DBNull.Value)}
    End Function

    ' ---------------------------------------------------------------- transactions

    Private Sub TransactionRequest(m As Byte())
        Dim r As New TdsReader(m, SkipAllHeaders(m))
        Dim request = r.U16()
        Dim w = NewReply()
        Try
            Select Case request
                Case 5   ' begin
                    EnsureConnection()
                    Using cmd As New NpgsqlCommand("BEGIN", pg) : cmd.ExecuteNonQuery() : End Using
                    lastTransaction += 1
                    transaction = lastTransaction
                    EnvChangeBinary(w, 8, BitConverter.GetBytes(transaction), Array.Empty(Of Byte)())
                Case 7, 8   ' commit, rollback
                    Dim old = transaction
                    EndTransaction(If(request = 7, "COMMIT", "ROLLBACK"))
                    EnvChangeBinary(w, If(request = 7, CByte(9), CByte(10)), Array.Empty(Of Byte)(), BitConverter.GetBytes(old))
                Case 0   ' DTC address: none
                Case Else
                    ' Only begin, commit and rollback are served, with no isolation level or
                    ' transaction name applied. SQL Server also handles other transaction manager
                    ' requests, such as save points.
                    Throw New NotSupportedException($"Transaction request {request} is not supported by this SQL Server stand-in.")
            End Select
            WriteDone(w, TK_DONE, 0, 0, 0)
        Catch ex As Exception When TypeOf ex Is NpgsqlException OrElse TypeOf ex Is NotSupportedException
            WriteError(w, 50000, 16, ErrorText(ex))
            WriteDone(w, TK_DONE, DONE_ERROR, 0, 0)
        End Try
        EndReply(w)
    End Sub

    Private Sub EndTransaction(sql As String)
        transaction = 0
        If pg.State <> ConnectionState.Open Then Return
        Using cmd As New NpgsqlCommand(sql, pg) : cmd.ExecuteNonQuery() : End Using
    End Sub
End Class

' Writes a TDS message as packets of the negotiated size.
Friend Class PacketStream
    Inherits Stream

    Private ReadOnly net As Stream
    Private ReadOnly buf As Byte()
    Private ReadOnly type As Byte
    Private pos As Integer = 8
    Private packetId As Integer = 1

    Public Sub New(net As Stream, packetSize As Integer, type As Byte)
        Me.net = net
        Me.type = type
        buf = New Byte(packetSize - 1) {}
    End Sub

    Public Overrides Sub Write(data As Byte(), offset As Integer, count As Integer)
        While count > 0
            If pos = buf.Length Then SendPacket(False)
            Dim n = Math.Min(count, buf.Length - pos)
            Buffer.BlockCopy(data, offset, buf, pos, n)
            pos += n : offset += n : count -= n
        End While
    End Sub

    Private Sub SendPacket(last As Boolean)
        buf(0) = type
        buf(1) = If(last, CByte(1), CByte(0))
        buf(2) = CByte(pos >> 8) : buf(3) = CByte(pos And &HFF)
        ' Bytes 4 and 5 stay 0. SQL Server puts the session's process ID there in its replies,
        ' while this session's id is never written.
        buf(4) = 0 : buf(5) = 0
        buf(6) = CByte(packetId And &HFF) : buf(7) = 0
        net.Write(buf, 0, pos)
        packetId += 1
        pos = 8
    End Sub

    Public Sub EndMessage()
        SendPacket(True)
        net.Flush()
    End Sub

    Public Overrides ReadOnly Property CanRead As Boolean = False
    Public Overrides ReadOnly Property CanSeek As Boolean = False
    Public Overrides ReadOnly Property CanWrite As Boolean = True
    Public Overrides ReadOnly Property Length As Long
        Get
            Throw New NotSupportedException()
        End Get
    End Property
    Public Overrides Property Position As Long
        Get
            Throw New NotSupportedException()
        End Get
        Set(value As Long)
            Throw New NotSupportedException()
        End Set
    End Property
    Public Overrides Sub Flush()
    End Sub
    Public Overrides Function Read(data As Byte(), offset As Integer, count As Integer) As Integer
        Throw New NotSupportedException()
    End Function
    Public Overrides Function Seek(offset As Long, origin As SeekOrigin) As Long
        Throw New NotSupportedException()
    End Function
    Public Overrides Sub SetLength(value As Long)
        Throw New NotSupportedException()
    End Sub
End Class
