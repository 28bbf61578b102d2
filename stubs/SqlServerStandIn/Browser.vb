' SQL Server stand-in (not SQL Server): the SQL Server Browser's answer ([MC-SQLR]) on UDP, so that a client given
' ".\SQLEXPRESS" learns the stand-in's TCP port.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Class Browser
    Private ReadOnly _udp As UdpClient
    Private ReadOnly _instance As String
    Private ReadOnly _tdsPort As Integer

    Public Sub New(port As Integer, instance As String, tdsPort As Integer)
        _udp = New UdpClient(New IPEndPoint(IPAddress.Loopback, port))
        _instance = instance
        _tdsPort = tdsPort
    End Sub

    ''' <summary>Answers CLNT_BCAST_EX (2), CLNT_UCAST_EX (3) and CLNT_UCAST_INST (4) for our instance, for ever.</summary>
    Public Sub Run()
        Do
            Dim remote As IPEndPoint = Nothing
            Dim data As Byte()
            Try
                data = _udp.Receive(remote)
            Catch ex As SocketException
                Continue Do    ' e.g. ICMP port unreachable from an earlier answer
            End Try
            If data.Length = 0 Then Continue Do
            Dim answer = False
            Select Case data(0)
                Case 2, 3 : answer = True
                Case 4
                    Dim name = Encoding.ASCII.GetString(data, 1, data.Length - 1).TrimEnd(ChrW(0))
                    answer = name.Equals(_instance, StringComparison.OrdinalIgnoreCase)
            End Select
            If Not answer Then Continue Do
            Dim text = String.Format("ServerName;{0};InstanceName;{1};IsClustered;No;Version;16.0.1000.6;tcp;{2};;",
                                     Environment.MachineName.ToUpperInvariant(), _instance.ToUpperInvariant(), _tdsPort)
            Dim body = Encoding.ASCII.GetBytes(text)
            Dim reply(body.Length + 2) As Byte
            reply(0) = 5
            reply(1) = CByte(body.Length And &HFF)
            reply(2) = CByte(body.Length >> 8)
            body.CopyTo(reply, 3)
            _udp.Send(reply, reply.Length, remote)
        Loop
    End Sub
End Class
