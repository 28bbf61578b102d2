' SQL Server stand-in (not SQL Server): the TDS listener ([MS-TDS]) on 127.0.0.1. One thread and one Session per connection:
' PRELOGIN, LOGIN7 (SQL login or Integrated Security over NTLM), SQL batches, RPC (sp_executesql), attention, transactions.
Imports System.Collections.Generic
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Class TdsServer
    Private ReadOnly _listener As TcpListener
    Private ReadOnly _mysql As String
    Private _nextSpid As Integer = 50

    Public Sub New(port As Integer, mysqlConnectionString As String)
        ' Only loopback connections can reach this listener, whereas SQL Server can listen on any
        ' interface.
        _listener = New TcpListener(IPAddress.Loopback, port)
        _mysql = mysqlConnectionString
    End Sub

    Public Sub Start()
        _listener.Start()
    End Sub

    ''' <summary>Accepts connections for ever.</summary>
    Public Sub Run()
        Do
            Dim client = _listener.AcceptTcpClient()
            Dim conn As New TdsConnection(client, _mysql, Interlocked.Increment(_nextSpid))
            Dim t As New Thread(AddressOf conn.Run)
            t.IsBackground = True
            t.Start()
        Loop
    End Sub
End Class

Public Class TdsConnection
    Private Const PT_BATCH As Integer = 1
    Private Const PT_RPC As Integer = 3
    Private Const PT_REPLY As Integer = 4
    Private Const PT_ATTENTION As Integer = 6
    Private Const PT_TRANSACTION As Integer = 14
    Private Const PT_LOGIN7 As Integer = 16
    Private Const PT_SSPI As Integer = 17
    Private Const PT_PRELOGIN As Integer = 18

    Private ReadOnly _client As TcpClient
    Private ReadOnly _mysql As String
    Private ReadOnly _spid As Integer
    Private _stream As NetworkStream
    Private _session As Session
    Private _packetSize As Integer = 4096
    Private _packetId As Integer
    Private _database As String = ""
    Private _loginDatabase As String = ""
    Private _transactionId As Long

    Public Sub New(client As TcpClient, mysql As String, spid As Integer)
        _client = client
        _mysql = mysql
        _spid = spid
    End Sub

    Public Sub Run()
        Try
            _client.NoDelay = True
            _stream = _client.GetStream()
            Do
                Dim type As Integer, status As Integer
                Dim body = ReadMessage(type, status)
                If body Is Nothing Then Exit Do
                If (status And &H18) <> 0 AndAlso _session IsNot Nothing Then ResetSession()   ' RESETCONNECTION(SKIPTRAN)
                Select Case type
                    Case PT_PRELOGIN : SendPrelogin()
                    Case PT_LOGIN7 : If Not Login(body) Then Exit Do
                    Case PT_BATCH : Batch(body)
                    Case PT_RPC : Rpc(body)
                    Case PT_ATTENTION
                        Dim w As New TdsWriter()
                        WriteDone(w, TOKEN_DONE, DONE_ATTN, 0, 0)
                        Send(w)
                    Case PT_TRANSACTION : Transaction(body)
                    Case Else
                        ' Packet types such as bulk load data (7) and federated authentication
                        ' tokens (8) end up here and close the connection, unlike SQL Server,
                        ' which accepts them.
                        Console.Error.WriteLine("spid {0}: packet type {1} not handled, closing", _spid, type)
                        Exit Do
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Console.Error.WriteLine("spid {0}: {1}", _spid, ex)
        Finally
            If _session IsNot Nothing Then
                Try
                    _session.Close()
                Catch
                End Try
            End If
            _client.Close()
        End Try
    End Sub

    ' ---- packets ----

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        Do While got < n
            Dim k = _stream.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        Loop
        Return b
    End Function

    ''' <summary>One message: the packets up to the one with the EOM status bit; status is the first packet's.</summary>
    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim body As New MemoryStream()
        Dim first = True
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            Dim length = (CInt(h(2)) << 8) Or h(3)
            If first Then
                type = h(0)
                status = h(1)
                first = False
            End If
            If length > 8 Then
                Dim data = ReadExact(length - 8)
                If data Is Nothing Then Return Nothing
                body.Write(data, 0, data.Length)
            End If
            If (h(1) And &H1) <> 0 Then Exit Do
        Loop
        Return body.ToArray()
    End Function

    ''' <summary>Sends a reply message split into packets of the negotiated size.</summary>
    Private Sub Send(w As TdsWriter)
        Dim data = w.ToArray()
        Dim max = _packetSize - 8
        Dim pos = 0
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = (pos + n >= data.Length)
            Dim p(n + 7) As Byte
            p(0) = PT_REPLY
            p(1) = CByte(If(last, 1, 0))
            p(2) = CByte((n + 8) >> 8)
            p(3) = CByte((n + 8) And &HFF)
            p(4) = CByte((_spid >> 8) And &HFF)
            p(5) = CByte(_spid And &HFF)
            _packetId = (_packetId + 1) And &HFF
            p(6) = CByte(_packetId)
            Array.Copy(data, pos, p, 8, n)
            _stream.Write(p, 0, p.Length)
            pos += n
            If last Then Exit Do
        Loop
        _stream.Flush()
    End Sub

    ' ---- login ----

    Private Sub SendPrelogin()
        ' options: VERSION, ENCRYPTION (NOT_SUP), INSTOPT, THREADID, MARS
        Dim values = New Byte()() {
            New Byte() {16, 0, &H3, &HE8, 0, 6},
            New Byte() {2},
            New Byte() {0},
            New Byte() {},
            New Byte() {0}}
        ' The PRELOGIN answer always reports encryption as not supported (2) and MARS off, unlike
        ' SQL Server, which can offer TLS and MARS.
        Dim w As New TdsWriter()
        Dim offset = values.Length * 5 + 1
        For i = 0 To values.Length - 1
            w.Byte(i)
            w.Byte(offset >> 8) : w.Byte(offset And &HFF)
            w.Byte(values(i).Length >> 8) : w.Byte(values(i).Length And &HFF)
            offset += values(i).Length
        Next
        w.Byte(&HFF)
        For Each v In values
            w.Bytes(v)
        Next
        Send(w)
    End Sub

    Private Function LoginString(body As Byte(), at As Integer) As String
        Dim ib = BitConverter.ToUInt16(body, at)
        Dim cch = BitConverter.ToUInt16(body, at + 2)
        If cch = 0 OrElse ib + cch * 2 > body.Length Then Return ""
        Return Encoding.Unicode.GetString(body, ib, cch * 2)
    End Function

    ''' <summary>LOGIN7: answers an SSPI token with an NTLM challenge, then opens the login's database.</summary>
    Private Function Login(body As Byte()) As Boolean
        Dim requested = BitConverter.ToInt32(body, 8)
        ' A SQL login's password is never read or compared here, unlike SQL Server, which refuses
        ' the login when the password does not match.
        Dim user = LoginString(body, 40)
        Dim database = LoginString(body, 68)
        Dim ibSspi As Integer = BitConverter.ToUInt16(body, 78)
        Dim cbSspi As Integer = BitConverter.ToUInt16(body, 80)
        If cbSspi = &HFFFF AndAlso body.Length >= 94 Then cbSspi = BitConverter.ToInt32(body, 90)
        If cbSspi > 0 Then
            Dim token(cbSspi - 1) As Byte
            Array.Copy(body, ibSspi, token, 0, cbSspi)
            Dim challenge = TdsNtlm.ChallengeFor(token)
            Dim sspi As New TdsWriter()
            sspi.Byte(&HED)
            sspi.UShort(challenge.Length)
            sspi.Bytes(challenge)
            Send(sspi)
            Dim type As Integer, status As Integer
            Dim auth = ReadMessage(type, status)
            If auth Is Nothing OrElse type <> PT_SSPI Then Return False
            ' The AUTHENTICATE message is taken without any check of its response, unlike SQL
            ' Server, which has Windows validate it before accepting the login; the name read from
            ' it only goes to the console.
            user = TdsNtlm.AuthenticatedUser(auth)
        End If
        If database = "" Then database = "master"

        Dim w As New TdsWriter()
        Dim result As SqlResult
        Try
            _session = New Session(_mysql)
            result = _session.Login(database)
        Catch ex As Exception
            Console.Error.WriteLine("spid {0}: login: {1}", _spid, ex)
            result = New SqlResult() With {.Kind = ResultKind.Error, .ErrorNumber = 4060, .Severity = 11,
                .ErrorMessage = "Cannot open database """ & database & """ requested by the login. The login failed."}
        End Try
        If result IsNot Nothing AndAlso result.Kind = ResultKind.Error Then
            WriteError(w, result.ErrorNumber, result.State, result.Severity, result.ErrorMessage)
            WriteDone(w, TOKEN_DONE, DONE_ERROR, 0, 0)
            Send(w)
            Return False
        End If
        _database = If(String.IsNullOrEmpty(_session.Database), database, _session.Database)
        _loginDatabase = _database
        Dim size = If(requested >= 512 AndAlso requested <= 32767, requested, 4096)
        WriteEnvChange(w, 1, _database, "master")
        WriteEnvChangeBinary(w, 7, Collation, New Byte() {})
        WriteEnvChange(w, 2, "us_english", "")
        WriteLoginAck(w)
        WriteEnvChange(w, 4, size.ToString(), "4096")
        WriteDone(w, TOKEN_DONE, DONE_FINAL, 0, 0)
        Send(w)
        _packetSize = size
        Console.WriteLine("spid {0}: login {1}, database {2}", _spid, user, _database)
        Return True
    End Function

    Private Sub ResetSession()
        _session.Reset()
        _database = _loginDatabase
    End Sub

    ' ---- requests ----

    Private Function Execute(sql As String, params As List(Of SqlParam)) As List(Of SqlResult)
        Try
            Return _session.Execute(sql, params)
        Catch ex As Exception
            Console.Error.WriteLine("spid {0}: {1}", _spid, ex)
            Return New List(Of SqlResult) From {New SqlResult() With {.Kind = ResultKind.Error, .ErrorNumber = 50000, .ErrorMessage = ex.Message}}
        End Try
    End Function

    Private Sub Batch(body As Byte())
        Dim r As New TdsReader(body)
        r.SkipAllHeaders()
        Dim sql = Encoding.Unicode.GetString(body, r.Pos, body.Length - r.Pos)
        Dim w As New TdsWriter()
        Dim pending As Long() = Nothing
        WriteResults(w, Execute(sql, New List(Of SqlParam)), TOKEN_DONE, pending)
        If pending Is Nothing Then
            WriteDone(w, TOKEN_DONE, DONE_FINAL, 0, 0)
        Else
            WriteDone(w, TOKEN_DONE, CInt(pending(0)), CInt(pending(1)), pending(2))
        End If
        Send(w)
    End Sub

    ''' <summary>Tokens of the results; each DONE waits in pending (status, curcmd, count) until it is known whether more follow.</summary>
    Private Sub WriteResults(w As TdsWriter, results As List(Of SqlResult), doneToken As Integer, ByRef pending As Long(), Optional ByRef hadError As Boolean = False)
        For Each res In results
            If res.Kind = ResultKind.Done Then Continue For
            If pending IsNot Nothing Then WriteDone(w, doneToken, CInt(pending(0)) Or DONE_MORE, CInt(pending(1)), pending(2))
            pending = Nothing
            Select Case res.Kind
                Case ResultKind.ResultSet
                    WriteColMetadata(w, res.Columns)
                    For Each row In res.Rows
                        WriteRow(w, res.Columns, row)
                    Next
                    pending = {DONE_COUNT, CMD_SELECT, CLng(res.Rows.Count)}
                Case ResultKind.RowCount
                    pending = {DONE_COUNT, CMD_DML, Math.Max(0L, res.RowCount)}
                Case ResultKind.Error
                    WriteError(w, res.ErrorNumber, res.State, res.Severity, res.ErrorMessage)
                    If res.Severity >= 11 Then
                        pending = {DONE_ERROR, 0L, 0L}
                        hadError = True
                    End If
                Case ResultKind.DatabaseChanged
                    WriteEnvChange(w, 1, res.NewDatabase, _database)
                    _database = res.NewDatabase
            End Select
        Next
    End Sub

    Private Sub Rpc(body As Byte())
        Dim calls As List(Of RpcCall)
        Dim w As New TdsWriter()
        Try
            calls = ParseRpc(body)
        Catch ex As Exception
            WriteError(w, 8009, 1, 16, "The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. " & ex.Message)
            WriteDone(w, TOKEN_DONEPROC, DONE_ERROR, 0, 0)
            Send(w)
            Return
        End Try
        For i = 0 To calls.Count - 1
            Dim c = calls(i)
            Dim results As List(Of SqlResult)
            If c.ProcName.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) AndAlso c.Params.Count > 0 Then
                Dim values = c.Params.GetRange(1, c.Params.Count - 1)
                If values.Count > 0 Then
                    Dim decls = ParseDeclarations(TryCast(values(0).Value, String))
                    values = values.GetRange(1, values.Count - 1)
                    For j = 0 To values.Count - 1
                        Dim p = values(j)
                        Dim k = decls.FindIndex(Function(d) d.Key.Equals(p.Name, StringComparison.OrdinalIgnoreCase))
                        If p.Name = "" AndAlso j < decls.Count Then k = j
                        If k >= 0 Then
                            p.Name = decls(k).Key
                            p.TypeName = decls(k).Value
                        End If
                    Next
                End If
                results = Execute(Convert.ToString(c.Params(0).Value), values)
            ElseIf c.ProcName.Equals("sp_reset_connection", StringComparison.OrdinalIgnoreCase) Then
                ResetSession()
                results = New List(Of SqlResult)
            Else
                ' any other procedure goes to the engine as EXEC with its arguments
                Dim args As New List(Of String)
                For j = 0 To c.Params.Count - 1
                    If c.Params(j).Name = "" Then c.Params(j).Name = "@P" & (j + 1).ToString()
                    args.Add(c.Params(j).Name & " = " & c.Params(j).Name)
                Next
                results = Execute("EXEC " & c.ProcName & " " & String.Join(", ", args), c.Params)
            End If
            Dim pending As Long() = Nothing
            Dim hadError = False
            WriteResults(w, results, TOKEN_DONEINPROC, pending, hadError)
            If pending IsNot Nothing Then WriteDone(w, TOKEN_DONEINPROC, CInt(pending(0)) Or DONE_MORE, CInt(pending(1)), pending(2))
            ' The return status is always 0, unlike SQL Server, which sends the procedure's own
            ' RETURN value.
            WriteReturnStatus(w, 0)
            WriteDone(w, TOKEN_DONEPROC, If(i < calls.Count - 1, DONE_MORE, DONE_FINAL) Or If(hadError, DONE_ERROR, 0), &HE0, 0)
        Next
        Send(w)
    End Sub

    ''' <summary>Transaction manager request: begin, commit, rollback as T-SQL, with SQL Server's ENVCHANGE.</summary>
    Private Sub Transaction(body As Byte())
        Dim r As New TdsReader(body)
        r.SkipAllHeaders()
        Dim request = r.UShort()
        Dim w As New TdsWriter()
        Dim sql As String = Nothing
        ' Only begin (5), commit (7) and rollback (8) are acted on; other requests, such as save
        ' or promote, get a bare final DONE, unlike SQL Server, which carries them out. The
        ' isolation level and transaction name after the request type are not read.
        Select Case request
            Case 5 : sql = "BEGIN TRANSACTION"
            Case 7 : sql = "COMMIT TRANSACTION"
            Case 8 : sql = "ROLLBACK TRANSACTION"
        End Select
        Dim pending As Long() = Nothing
        Dim hadError = False
        If sql IsNot Nothing Then WriteResults(w, Execute(sql, New List(Of SqlParam)), TOKEN_DONE, pending, hadError)
        If Not hadError Then
            Select Case request
                Case 5
                    _transactionId += 1
                    WriteEnvChangeBinary(w, 8, BitConverter.GetBytes(_transactionId), New Byte() {})
                Case 7 : WriteEnvChangeBinary(w, 9, New Byte() {}, BitConverter.GetBytes(_transactionId))
                Case 8 : WriteEnvChangeBinary(w, 10, New Byte() {}, BitConverter.GetBytes(_transactionId))
            End Select
        End If
        WriteDone(w, TOKEN_DONE, If(hadError, DONE_ERROR, DONE_FINAL), 0, 0)
        Send(w)
    End Sub
End Class
