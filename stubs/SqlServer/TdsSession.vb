' One client connection: reads TDS messages, answers them with TDS tokens.
Class TdsSession

    ' Collation sent with the login and with every NVARCHAR column (Latin1_General_CI_AS).
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly _client As TcpClient
    Private ReadOnly _net As NetworkStream
    Private ReadOnly _store As CatalogStore
    Private ReadOnly _spid As Integer
    Private _packetSize As Integer = 4096
    Private _packetId As Byte = 0
    Private _tdsVersion As UInteger = &H74000004UI
    Private _db As SqlRunner
    Private _transaction As Long = 0
    Private _transactionCount As Long = 0

    Sub New(client As TcpClient, store As CatalogStore, spid As Integer)
        _client = client
        _net = client.GetStream()
        _store = store
        _spid = spid
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Byte = 0, status As Byte = 0
                Dim payload = ReadMessage(type, status)
                If payload Is Nothing Then Exit Do
                If (status And &H8) <> 0 AndAlso _transaction <> 0 AndAlso HeaderTransaction(payload) <> _transaction Then
                    ' The client resets a pooled connection: a transaction that the request is not
                    ' part of ends here.
                    _db.Rollback()
                    _transaction = 0
                End If
                Select Case type
                    Case &H12 : PreLogin()
                    Case &H10 : Login(payload)
                    Case &H1 : Batch(payload)
                    Case &H3 : Rpc(payload)
                    Case &HE : TransactionRequest(payload)
                    ' An attention (cancel) message is answered only with a DONE carrying the
                    ' attention bit (0x20). Each request has already run to its end before the
                    ' next message is read, so nothing is stopped.
                    Case &H6
                        Dim t As New TokenWriter()
                        t.Done(&HFD, &H20, 0, 0)
                        Send(t)
                    Case Else
                        Throw New InvalidDataException("unknown TDS message type " & type)
                End Select
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine("session " & _spid & ": " & ex.ToString())
        Finally
            If _db IsNot Nothing Then _db.Dispose()
            _client.Close()
        End Try
    End Sub

    ' ---- packets ----

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim message As New MemoryStream()
        Do
            Dim header(7) As Byte
            If Not ReadExactly(header, 8) Then Return Nothing
            type = header(0)
            status = status Or header(1)
            Dim length = header(2) * 256 + header(3)
            Dim body(length - 9) As Byte
            If Not ReadExactly(body, length - 8) Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) <> 0 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(buffer As Byte(), count As Integer) As Boolean
        Dim got = 0
        While got < count
            Dim n = _net.Read(buffer, got, count - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    Private Sub Send(tokens As TokenWriter)
        Dim data = tokens.ToArray()
        Dim room = _packetSize - 8
        Dim offset = 0
        Do
            Dim n = Math.Min(room, data.Length - offset)
            Dim last = offset + n >= data.Length
            Dim packet(n + 7) As Byte
            packet(0) = &H4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((n + 8) >> 8)
            packet(3) = CByte((n + 8) And &HFF)
            packet(4) = CByte(_spid >> 8)
            packet(5) = CByte(_spid And &HFF)
            _packetId = CByte((_packetId + 1) And &HFF)
            packet(6) = _packetId
            Buffer.BlockCopy(data, offset, packet, 8, n)
            _net.Write(packet, 0, packet.Length)
            offset += n
            If last Then Exit Do
        Loop
    End Sub

    ' ---- pre-login and login ----

    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS (off), terminator.
        Dim options As Byte()() = {
            New Byte() {&HF, &H0, &H7, &HD0, &H0, &H0},
            New Byte() {&H2},
            New Byte() {&H0},
            New Byte() {},
            New Byte() {&H0}}
        Dim t As New TokenWriter()
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            t.Byte1(CByte(i))
            t.U16BE(offset)
            t.U16BE(options(i).Length)
            offset += options(i).Length
        Next
        t.Byte1(&HFF)
        For Each o In options
            t.Bytes(o)
        Next
        Send(t)
    End Sub

    Private Sub Login(p As Byte())
        ' The login's user name and password are never read or checked, so any credentials are
        ' accepted, unlike SQL Server, which authenticates the login.
        _tdsVersion = BitConverter.ToUInt32(p, 4)
        Dim requested = BitConverter.ToInt32(p, 8)
        Dim database = Encoding.Unicode.GetString(p, BitConverter.ToUInt16(p, 68), BitConverter.ToUInt16(p, 70) * 2)
        Dim t As New TokenWriter()
        Try
            _db = _store.Open(database)
        Catch ex As Exception
            Console.Error.WriteLine("cannot open catalog " & database & ": " & ex.Message)
            t.ErrorToken(4060, 1, 14, "Cannot open database """ & database & """ requested by the login. " & ex.Message)
            t.Done(&HFD, 2, 0, 0)
            Send(t)
            Return
        End Try
        t.EnvChange(1, database, "master")
        t.EnvChangeBytes(7, Collation, New Byte() {})
        t.EnvChange(2, "us_english", "")
        ' LOGINACK: interface, TDS version (high byte first), program name, program version.
        Dim progName = "Microsoft SQL Server"
        Dim ack As New TokenWriter()
        ack.Byte1(1)
        Dim version = If(_tdsVersion >= &H74000000UI OrElse _tdsVersion < &H70000000UI, &H74000004UI, _tdsVersion)
        ack.Bytes({CByte(version >> 24), CByte((version >> 16) And &HFF), CByte((version >> 8) And &HFF), CByte(version And &HFF)})
        ack.BVarChar(progName)
        ack.Bytes({&HF, &H0, &H7, &HD0})
        t.Byte1(&HAD)
        t.U16(ack.Length)
        t.Bytes(ack.ToArray())
        If requested >= 512 AndAlso requested <= 32767 Then
            t.EnvChange(4, requested.ToString(), _packetSize.ToString())
            t.Done(&HFD, 0, 0, 0)
            Send(t)
            _packetSize = requested
        Else
            t.Done(&HFD, 0, 0, 0)
            Send(t)
        End If
    End Sub

    ' ---- requests ----

    Private Function SkipHeaders(p As Byte()) As Integer
        If _tdsVersion < &H72000000UI OrElse p.Length < 4 Then Return 0
        Dim total = BitConverter.ToInt32(p, 0)
        If total < 4 OrElse total > p.Length Then Return 0
        Return total
    End Function

    ' The transaction descriptor in the request's ALL_HEADERS, 0 when none.
    Private Function HeaderTransaction(p As Byte()) As Long
        Dim total = SkipHeaders(p)
        Dim pos = 4
        While pos + 6 <= total
            If BitConverter.ToUInt16(p, pos + 4) = 2 Then Return BitConverter.ToInt64(p, pos + 6)
            pos += BitConverter.ToInt32(p, pos)
        End While
        Return 0
    End Function

    Private Sub Batch(p As Byte())
        Dim start = SkipHeaders(p)
        Dim sql = Encoding.Unicode.GetString(p, start, p.Length - start)
        Dim results As New List(Of StmtResult)()
        Dim t As New TokenWriter()
        Try
            _db.Execute(sql, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), results)
            WriteResults(t, results, &HFD, True)
        Catch ex As Exception
            WriteResults(t, results, &HFD, False)
            WriteError(t, ex, sql)
            t.Done(&HFD, 2, 0, 0)
        End Try
        Send(t)
    End Sub

    Private Sub Rpc(p As Byte())
        Dim r As New PacketReader(p, SkipHeaders(p))
        Dim t As New TokenWriter()
        Do While r.Position < p.Length
            Dim nameLength = r.U16()
            Dim procName As String
            If nameLength = &HFFFF Then
                Dim id = r.U16()
                ' Only the built-in procedure id 10 is recognised. Other ids, such as 13 for
                ' sp_prepexec, are passed on to ExecProc as a name like "#13", where SQL Server
                ' would run the matching system procedure.
                procName = If(id = 10, "sp_executesql", "#" & id)
            Else
                procName = r.Unicode(nameLength)
            End If
            r.U16() ' option flags
            Dim paramValues As New List(Of KeyValuePair(Of String, Object))()
            Dim outputs As New List(Of Integer)()
            Do While r.Position < p.Length
                Dim flag = p(r.Position)
                If flag = &H80 OrElse flag = &HFF OrElse flag = &HFE Then
                    r.Position += 1
                    Exit Do
                End If
                Dim name = r.Unicode(r.Byte1())
                If (r.Byte1() And 1) <> 0 Then outputs.Add(paramValues.Count)
                paramValues.Add(New KeyValuePair(Of String, Object)(name, r.Value()))
            Loop
            Dim more = r.Position < p.Length
            Dim results As New List(Of StmtResult)()
            Dim sql = procName
            Dim args As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            Try
                If procName.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                    sql = CStr(paramValues(0).Value)
                    For i = 2 To paramValues.Count - 1
                        args(paramValues(i).Key) = paramValues(i).Value
                    Next
                    _db.Execute(sql, args, results)
                Else
                    For Each v In paramValues
                        args(v.Key) = v.Value
                    Next
                    _db.ExecProc(procName, args, results)
                End If
                WriteResults(t, results, &HFF, False)
                ' The RETURNSTATUS token always carries 0, whatever the procedure does, where SQL
                ' Server sends the value the procedure returned.
                t.Byte1(&H79)
                t.Int32(0)
                For Each i In outputs
                    ' RETURNVALUE: the output parameter's value after the statement.
                    Dim name = paramValues(i).Key
                    Dim value = If(args.ContainsKey(name), args(name), DBNull.Value)
                    Dim c = Values.ColumnFor(Nothing, New List(Of Object()) From {New Object() {value}}, 0)
                    t.Byte1(&HAC)
                    t.U16(i)
                    t.BVarChar(name)
                    t.Byte1(1)
                    t.Int32(0)
                    t.U16(&H9)
                    WriteTypeInfo(t, c)
                    WriteValue(t, c, value)
                Next
                t.Done(&HFE, If(more, 1, 0), 0, 0)
            Catch ex As Exception
                WriteResults(t, results, &HFF, False)
                WriteError(t, ex, sql)
                t.Done(&HFE, If(more, 3, 2), 0, 0)
            End Try
        Loop
        Send(t)
    End Sub

    Private Sub TransactionRequest(p As Byte())
        Dim r As New PacketReader(p, SkipHeaders(p))
        Dim request = r.U16()
        Dim t As New TokenWriter()
        Try
            Select Case request
                Case 5 ' begin
                    ' The isolation-level byte of a begin request is read and discarded, so the
                    ' transaction keeps SQLite's behaviour; SQL Server would switch the session to
                    ' that isolation level.
                    r.Byte1()
                    r.Unicode(r.Byte1())
                    BeginTransaction(t)
                Case 7, 8 ' commit, rollback
                    Dim name = r.Unicode(r.Byte1())
                    Dim beginAgain = r.Position < p.Length AndAlso r.Byte1() = 1
                    If request = 8 AndAlso name <> "" AndAlso _transaction <> 0 Then
                        _db.RollbackTo(name)
                    Else
                        If request = 7 Then _db.Commit() Else _db.Rollback()
                        t.EnvChangeBytes(If(request = 7, CByte(9), CByte(10)), New Byte() {}, BitConverter.GetBytes(_transaction))
                        _transaction = 0
                        If beginAgain Then
                            r.Byte1()
                            r.Unicode(r.Byte1())
                            BeginTransaction(t)
                        End If
                    End If
                Case 9 ' save
                    _db.Save(r.Unicode(r.Byte1()))
                Case Else
                    ' Requests other than begin, commit, rollback and save fail here, for example
                    ' promotion to a distributed transaction, which SQL Server supports.
                    Throw New NotSupportedException("transaction request " & request & " is not supported")
            End Select
            t.Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            WriteError(t, ex, "transaction request " & request)
            t.Done(&HFD, 2, 0, 0)
        End Try
        Send(t)
    End Sub

    Private Sub BeginTransaction(t As TokenWriter)
        _db.Begin()
        _transactionCount += 1
        _transaction = (CLng(_spid) << 32) Or _transactionCount
        t.EnvChangeBytes(8, BitConverter.GetBytes(_transaction), New Byte() {})
    End Sub

    ' ---- results ----

    Private Sub WriteError(t As TokenWriter, ex As Exception, sql As String)
        Console.Error.WriteLine("error: " & ex.Message & " in: " & sql)
        ' Every failure is reported with error number 50000, state 1 and severity 16. SQL Server
        ' sends the specific number of each error, such as 2627 for a duplicate key, and clients
        ' that test those numbers will not see them.
        t.ErrorToken(50000, 1, 16, ex.Message)
    End Sub

    ' Writes each statement's result (columns and rows, or a row count) closed by a DONE token of
    ' the given kind; the last one is final when lastIsFinal.
    Private Sub WriteResults(t As TokenWriter, results As List(Of StmtResult), doneToken As Byte, lastIsFinal As Boolean)
        For i = 0 To results.Count - 1
            Dim res = results(i)
            If res.Columns IsNot Nothing Then
                t.Byte1(&H81)
                t.U16(res.Columns.Count)
                For Each c In res.Columns
                    t.Int32(0)
                    t.U16(&H9) ' nullable, updatable unknown
                    WriteTypeInfo(t, c)
                    t.BVarChar(c.Name)
                Next
                For Each row In res.Rows
                    t.Byte1(&HD1)
                    For j = 0 To res.Columns.Count - 1
                        WriteValue(t, res.Columns(j), row(j))
                    Next
                Next
            End If
            Dim status = &H10
            If Not (lastIsFinal AndAlso i = results.Count - 1) Then status = status Or 1
            t.Done(doneToken, status, res.Command, res.Count)
        Next
        If results.Count = 0 AndAlso lastIsFinal Then t.Done(doneToken, 0, 0, 0)
    End Sub

    Private Shared Sub WriteTypeInfo(t As TokenWriter, c As ResultColumn)
        Select Case c.Kind
            Case ColKind.Int : t.Byte1(&H26) : t.Byte1(CByte(c.Size))
            Case ColKind.Bit : t.Byte1(&H68) : t.Byte1(1)
            Case ColKind.Float : t.Byte1(&H6D) : t.Byte1(8)
            Case ColKind.Money : t.Byte1(&H6E) : t.Byte1(8)
            Case ColKind.DateTime : t.Byte1(&H6F) : t.Byte1(8)
            Case ColKind.Text
                t.Byte1(&HE7)
                t.U16(If(c.Size = 0, &HFFFF, 8000))
                t.Bytes(Collation)
            Case ColKind.Binary
                t.Byte1(&HA5)
                t.U16(&HFFFF)
        End Select
    End Sub

    Private Shared Sub WriteValue(t As TokenWriter, c As ResultColumn, v As Object)
        v = Values.ForKind(c.Kind, v)
        Select Case c.Kind
            Case ColKind.Int
                If v Is Nothing Then t.Byte1(0) : Return
                Dim n = CLng(v)
                t.Byte1(CByte(c.Size))
                Select Case c.Size
                    Case 1 : t.Byte1(CByte(n And &HFF))
                    Case 2 : t.Bytes(BitConverter.GetBytes(CShort(n)))
                    Case 4 : t.Int32(CInt(n))
                    Case Else : t.Bytes(BitConverter.GetBytes(n))
                End Select
            Case ColKind.Bit
                If v Is Nothing Then t.Byte1(0) : Return
                t.Byte1(1) : t.Byte1(If(CBool(v), CByte(1), CByte(0)))
            Case ColKind.Float
                If v Is Nothing Then t.Byte1(0) : Return
                t.Byte1(8) : t.Bytes(BitConverter.GetBytes(CDbl(v)))
            Case ColKind.Money
                If v Is Nothing Then t.Byte1(0) : Return
                Dim m = Decimal.ToInt64(Math.Round(CDec(v) * 10000D))
                t.Byte1(8) : t.Int32(CInt(m >> 32)) : t.Bytes(BitConverter.GetBytes(CUInt(m And &HFFFFFFFFL)))
            Case ColKind.DateTime
                If v Is Nothing Then t.Byte1(0) : Return
                Dim d = CDate(v)
                Dim ticks = Math.Min(25919999L, CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                t.Byte1(8) : t.Int32((d.Date - New DateTime(1900, 1, 1)).Days) : t.Int32(CInt(ticks))
            Case ColKind.Text
                Dim s = CStr(v)
                If c.Size = 0 Then
                    t.Plp(If(s Is Nothing, Nothing, Encoding.Unicode.GetBytes(s)))
                ElseIf s Is Nothing Then
                    t.U16(&HFFFF)
                Else
                    t.U16(s.Length * 2) : t.Bytes(Encoding.Unicode.GetBytes(s))
                End If
            Case ColKind.Binary
                t.Plp(CType(v, Byte()))
        End Select
    End Sub

End Class

' Builds the bytes of a response.
Class TokenWriter

    Private ReadOnly _ms As New MemoryStream()

    ReadOnly Property Length As Integer
        Get
            Return CInt(_ms.Length)
        End Get
    End Property

    Function ToArray() As Byte()
        Return _ms.ToArray()
    End Function

    Sub Byte1(b As Byte)
        _ms.WriteByte(b)
    End Sub

    Sub Bytes(b As Byte())
        _ms.Write(b, 0, b.Length)
    End Sub

    Sub U16(v As Integer)
        Byte1(CByte(v And &HFF)) : Byte1(CByte((v >> 8) And &HFF))
    End Sub

    Sub U16BE(v As Integer)
        Byte1(CByte((v >> 8) And &HFF)) : Byte1(CByte(v And &HFF))
    End Sub

    Sub Int32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Sub BVarChar(s As String)
        Byte1(CByte(s.Length)) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub UsVarChar(s As String)
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub Plp(data As Byte())
        If data Is Nothing Then
            Bytes(BitConverter.GetBytes(-1L))
            Return
        End If
        Bytes(BitConverter.GetBytes(CLng(data.Length)))
        If data.Length > 0 Then
            Int32(data.Length) : Bytes(data)
        End If
        Int32(0)
    End Sub

    Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        Byte1(&HE3)
        U16(3 + 2 * (newValue.Length + oldValue.Length))
        Byte1(type) : BVarChar(newValue) : BVarChar(oldValue)
    End Sub

    Sub EnvChangeBytes(type As Byte, newValue As Byte(), oldValue As Byte())
        Byte1(&HE3)
        U16(3 + newValue.Length + oldValue.Length)
        Byte1(type)
        Byte1(CByte(newValue.Length)) : Bytes(newValue)
        Byte1(CByte(oldValue.Length)) : Bytes(oldValue)
    End Sub

    Sub Done(token As Byte, status As Integer, command As Integer, count As Long)
        Byte1(token) : U16(status) : U16(command) : Bytes(BitConverter.GetBytes(count))
    End Sub

    Sub ErrorToken(number As Integer, state As Byte, severity As Byte, message As String)
        If message.Length > 2000 Then message = message.Substring(0, 2000)
        Dim server = "standin"
        Byte1(&HAA)
        U16(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4)
        Int32(number) : Byte1(state) : Byte1(severity)
        UsVarChar(message) : BVarChar(server) : BVarChar("") : Int32(1)
    End Sub

End Class

' Reads the parts of a request, among them RPC parameter values of the TDS types the client sends.
Class PacketReader

    Private ReadOnly _p As Byte()
    Public Position As Integer

    Sub New(p As Byte(), start As Integer)
        _p = p
        Position = start
    End Sub

    Function Byte1() As Byte
        Position += 1
        Return _p(Position - 1)
    End Function

    Function U16() As Integer
        Position += 2
        Return BitConverter.ToUInt16(_p, Position - 2)
    End Function

    Function Int32() As Integer
        Position += 4
        Return BitConverter.ToInt32(_p, Position - 4)
    End Function

    Function Take(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Buffer.BlockCopy(_p, Position, b, 0, n)
        Position += n
        Return b
    End Function

    Function Unicode(chars As Integer) As String
        Return Encoding.Unicode.GetString(Take(chars * 2))
    End Function

    Private Function Plp() As Byte()
        Dim total = BitConverter.ToInt64(_p, Position)
        Position += 8
        If total = -1 Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = Int32()
            If n = 0 Then Exit Do
            ms.Write(Take(n), 0, n)
        Loop
        Return ms.ToArray()
    End Function

    ' Reads TYPE_INFO and the value; returns DBNull.Value for NULL.
    Function Value() As Object
        Dim type = Byte1()
        Select Case type
            Case &H1F : Return DBNull.Value
            Case &H30 : Return CLng(Byte1())
            Case &H34 : Return CLng(BitConverter.ToInt16(Take(2), 0))
            Case &H38 : Return CLng(Int32())
            Case &H7F : Return BitConverter.ToInt64(Take(8), 0)
            Case &H32 : Return CLng(If(Byte1() <> 0, 1, 0))
            Case &H3B : Return CDbl(BitConverter.ToSingle(Take(4), 0))
            Case &H3E : Return BitConverter.ToDouble(Take(8), 0)
            Case &H3C, &H7A, &H3D, &H3A
                Return Fixed(type, Take(If(type = &H3C OrElse type = &H3D, 8, 4)))
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                Byte1()
                Dim n = Byte1()
                If n = 0 Then Return DBNull.Value
                Dim b = Take(n)
                Select Case type
                    Case &H26
                        Select Case n
                            Case 1 : Return CLng(b(0))
                            Case 2 : Return CLng(BitConverter.ToInt16(b, 0))
                            Case 4 : Return CLng(BitConverter.ToInt32(b, 0))
                            Case Else : Return BitConverter.ToInt64(b, 0)
                        End Select
                    Case &H68 : Return CLng(If(b(0) <> 0, 1, 0))
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6E : Return Fixed(If(n = 8, CByte(&H3C), CByte(&H7A)), b)
                    Case &H6F : Return Fixed(If(n = 8, CByte(&H3D), CByte(&H3A)), b)
                    Case Else : Return New Guid(b).ToString()
                End Select
            Case &H6A, &H6C, &H37, &H3F
                Byte1()
                Byte1()
                ' DECIMAL and NUMERIC parameters come back as Double here, so digits beyond a
                ' Double's precision are lost, while SQL Server keeps the exact decimal value.
                Dim scale = Byte1()
                Dim n = Byte1()
                If n = 0 Then Return DBNull.Value
                Dim positive = Byte1() = 1
                Dim m(15) As Byte
                Buffer.BlockCopy(Take(n - 1), 0, m, 0, n - 1)
                Dim d As New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), Not positive, scale)
                Return CDbl(d)
            Case &H28, &H29, &H2A, &H2B
                Dim scale = If(type = &H28, CByte(0), Byte1())
                Dim n = Byte1()
                If n = 0 Then Return DBNull.Value
                Dim b = Take(n)
                Dim timeLength = If(type = &H28, 0, If(scale <= 2, 3, If(scale <= 4, 4, 5)))
                Dim time As Long = 0
                For i = timeLength - 1 To 0 Step -1
                    time = time * 256 + b(i)
                Next
                Dim result = TimeSpan.FromTicks(time * CLng(Math.Pow(10, 7 - scale)))
                If type = &H29 Then Return result.ToString()
                Dim days = b(timeLength) + b(timeLength + 1) * 256 + b(timeLength + 2) * 65536
                Return Values.DateText(New DateTime(1, 1, 1).AddDays(days).Add(result))
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                Dim max = U16()
                If type <> &HA5 AndAlso type <> &HAD Then Take(5)
                Dim data As Byte()
                If max = &HFFFF Then
                    data = Plp()
                Else
                    Dim n = U16()
                    data = If(n = &HFFFF, Nothing, Take(n))
                End If
                If data Is Nothing Then Return DBNull.Value
                If type = &HE7 OrElse type = &HEF Then Return Encoding.Unicode.GetString(data)
                If type = &HA7 OrElse type = &HAF Then Return Encoding.UTF8.GetString(data)
                Return data
            Case &H63, &H23, &H22
                Int32()
                If type <> &H22 Then Take(5)
                Dim n = Int32()
                If n = -1 Then Return DBNull.Value
                Dim data = Take(n)
                If type = &H63 Then Return Encoding.Unicode.GetString(data)
                If type = &H23 Then Return Encoding.UTF8.GetString(data)
                Return data
            Case Else
                ' Types not listed above, such as table-valued or xml parameters, end the request
                ' with this error, whereas SQL Server accepts them.
                Throw New NotSupportedException("parameter type 0x" & type.ToString("X2") & " is not supported")
        End Select
    End Function

    ' MONEY, SMALLMONEY, DATETIME, SMALLDATETIME from their bytes.
    Private Shared Function Fixed(type As Byte, b As Byte()) As Object
        Select Case type
            Case &H3C : Return CDbl((CLng(BitConverter.ToInt32(b, 0)) << 32 Or BitConverter.ToUInt32(b, 4)) / 10000D)
            Case &H7A : Return CDbl(BitConverter.ToInt32(b, 0) / 10000D)
            Case &H3D
                Dim d = New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0))
                Return Values.DateText(d.AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) / 0.3)))
            Case Else
                Dim d = New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0))
                Return Values.DateText(d.AddMinutes(BitConverter.ToUInt16(b, 2)))
        End Select
    End Function

End Class
