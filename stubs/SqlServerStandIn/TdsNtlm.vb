' SQL Server stand-in (not SQL Server): the server side of Integrated Security ([MS-NLMP] NTLM, optionally inside SPNEGO).
' It answers the client's NEGOTIATE with a CHALLENGE and takes the AUTHENTICATE as it comes: no sign-in service is rebuilt.
Imports System.Collections.Generic
Imports System.Text

Public Module TdsNtlm
    Private ReadOnly Signature As Byte() = Encoding.ASCII.GetBytes("NTLMSSP" & ChrW(0))
    Private ReadOnly NtlmOid As Byte() = {&H6, &HA, &H2B, &H6, &H1, &H4, &H1, &H82, &H37, &H2, &H2, &HA}

    Private Const NEGOTIATE_UNICODE As UInteger = &H1UI
    Private Const REQUEST_TARGET As UInteger = &H4UI
    Private Const NEGOTIATE_NTLM As UInteger = &H200UI
    Private Const TARGET_TYPE_DOMAIN As UInteger = &H10000UI
    Private Const NEGOTIATE_TARGET_INFO As UInteger = &H800000UI
    Private Const NEGOTIATE_VERSION As UInteger = &H2000000UI
    ' flags the server may grant when the client asks for them
    Private Const GRANTABLE As UInteger = NEGOTIATE_UNICODE Or REQUEST_TARGET Or &H10UI Or &H20UI Or NEGOTIATE_NTLM Or &H8000UI Or &H80000UI Or
        &H100000UI Or NEGOTIATE_VERSION Or &H20000000UI Or &H40000000UI Or &H80000000UI

    ''' <summary>Offset of "NTLMSSP\0" in a token, -1 if none.</summary>
    Public Function FindNtlm(token As Byte()) As Integer
        For i = 0 To token.Length - Signature.Length
            Dim ok = True
            For j = 0 To Signature.Length - 1
                If token(i + j) <> Signature(j) Then ok = False : Exit For
            Next
            If ok Then Return i
        Next
        Return -1
    End Function

    ''' <summary>The answer to the client's first SSPI token: an NTLM CHALLENGE, wrapped in SPNEGO when the client used it.</summary>
    Public Function ChallengeFor(clientToken As Byte()) As Byte()
        Dim at = FindNtlm(clientToken)
        Dim clientFlags As UInteger = NEGOTIATE_UNICODE Or REQUEST_TARGET Or NEGOTIATE_NTLM
        If at >= 0 AndAlso clientToken.Length >= at + 16 Then clientFlags = BitConverter.ToUInt32(clientToken, at + 12)
        Dim challenge = BuildChallenge(clientFlags)
        If at = 0 Then Return challenge
        Return SpnegoResponse(challenge)
    End Function

    Private Function BuildChallenge(clientFlags As UInteger) As Byte()
        Dim domain = "WORKGROUP"
        Dim computer = Environment.MachineName.ToUpperInvariant()
        Dim flags = (clientFlags And GRANTABLE) Or NEGOTIATE_UNICODE Or NEGOTIATE_NTLM Or REQUEST_TARGET Or
            TARGET_TYPE_DOMAIN Or NEGOTIATE_TARGET_INFO

        Dim info As New TdsWriter()
        AvPair(info, 2, Encoding.Unicode.GetBytes(domain))        ' MsvAvNbDomainName
        AvPair(info, 1, Encoding.Unicode.GetBytes(computer))      ' MsvAvNbComputerName
        AvPair(info, 4, Encoding.Unicode.GetBytes(domain.ToLowerInvariant()))  ' MsvAvDnsDomainName
        AvPair(info, 3, Encoding.Unicode.GetBytes(computer.ToLowerInvariant())) ' MsvAvDnsComputerName
        AvPair(info, 7, BitConverter.GetBytes(DateTime.UtcNow.ToFileTimeUtc()))  ' MsvAvTimestamp
        AvPair(info, 0, New Byte() {})                             ' MsvAvEOL
        Dim infoBytes = info.ToArray()
        Dim target = Encoding.Unicode.GetBytes(domain)

        Dim serverChallenge(7) As Byte
        Dim rnd As New Random()
        rnd.NextBytes(serverChallenge)

        Const HeaderLength = 56
        Dim w As New TdsWriter()
        w.Bytes(Signature)
        w.Int(2)                                      ' CHALLENGE_MESSAGE
        w.UShort(target.Length) : w.UShort(target.Length) : w.Int(HeaderLength)
        w.UInt(flags)
        w.Bytes(serverChallenge)
        w.Bytes(New Byte(7) {})                       ' reserved
        w.UShort(infoBytes.Length) : w.UShort(infoBytes.Length) : w.Int(HeaderLength + target.Length)
        w.Bytes(New Byte() {10, 0, &H61, &H4A, 0, 0, 0, &HF}) ' version 10.0.19041, NTLMSSP revision 15
        w.Bytes(target)
        w.Bytes(infoBytes)
        Return w.ToArray()
    End Function

    Private Sub AvPair(w As TdsWriter, id As Integer, value As Byte())
        w.UShort(id)
        w.UShort(value.Length)
        w.Bytes(value)
    End Sub

    ''' <summary>SPNEGO NegTokenResp: accept-incomplete, mech NTLM, responseToken.</summary>
    Private Function SpnegoResponse(ntlm As Byte()) As Byte()
        Dim negState = Der(&HA0, Der(&HA, New Byte() {1}))
        Dim mech = Der(&HA1, NtlmOid)
        Dim resp = Der(&HA2, Der(&H4, ntlm))
        Dim seq As New List(Of Byte)
        seq.AddRange(negState)
        seq.AddRange(mech)
        seq.AddRange(resp)
        Return Der(&HA1, Der(&H30, seq.ToArray()))
    End Function

    Private Function Der(tag As Integer, content As Byte()) As Byte()
        Dim r As New List(Of Byte)
        r.Add(CByte(tag))
        Dim n = content.Length
        If n < &H80 Then
            r.Add(CByte(n))
        ElseIf n < &H100 Then
            r.Add(&H81) : r.Add(CByte(n))
        Else
            r.Add(&H82) : r.Add(CByte(n >> 8)) : r.Add(CByte(n And &HFF))
        End If
        r.AddRange(content)
        Return r.ToArray()
    End Function

    ''' <summary>The user name and domain of an NTLM AUTHENTICATE message (for the log), or "" when none can be read.</summary>
    Public Function AuthenticatedUser(token As Byte()) As String
        Dim at = FindNtlm(token)
        If at < 0 OrElse token.Length < at + 44 OrElse BitConverter.ToInt32(token, at + 8) <> 3 Then Return ""
        Dim field = Function(off As Integer) As String
                        Dim len = BitConverter.ToUInt16(token, at + off)
                        Dim pos = BitConverter.ToInt32(token, at + off + 4)
                        If len = 0 OrElse at + pos + len > token.Length Then Return ""
                        Return Encoding.Unicode.GetString(token, at + pos, len)
                    End Function
        Return field(28) & "\" & field(36)
    End Function
End Module
