' SQL Server stand-in (not SQL Server): byte writer and reader for the TDS wire format (little-endian unless named BE).
Imports System.IO
Imports System.Text

''' <summary>Builds a TDS message body (tokens) in memory.</summary>
Public Class TdsWriter
    Public ReadOnly Stream As New MemoryStream()

    Public Sub [Byte](b As Integer)
        Stream.WriteByte(CByte(b And &HFF))
    End Sub

    Public Sub Bytes(data As Byte())
        Stream.Write(data, 0, data.Length)
    End Sub

    Public Sub [UShort](v As Integer)
        [Byte](v)
        [Byte](v >> 8)
    End Sub

    Public Sub Int(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub UInt(v As UInteger)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub [Long](v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    ''' <summary>B_VARCHAR: 1-byte character count, then UCS-2.</summary>
    Public Sub BVarChar(s As String)
        If s Is Nothing Then s = ""
        [Byte](s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>US_VARCHAR: 2-byte character count, then UCS-2.</summary>
    Public Sub USVarChar(s As String)
        If s Is Nothing Then s = ""
        [UShort](s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public ReadOnly Property Length As Integer
        Get
            Return CInt(Stream.Length)
        End Get
    End Property

    Public Function ToArray() As Byte()
        Return Stream.ToArray()
    End Function
End Class

''' <summary>Reads a received TDS message body.</summary>
Public Class TdsReader
    Public ReadOnly Data As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte(), Optional pos As Integer = 0)
        Me.Data = data
        Me.Pos = pos
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= Data.Length
        End Get
    End Property

    Public Function [Byte]() As Byte
        Dim b = Data(Pos)
        Pos += 1
        Return b
    End Function

    Public Function [UShort]() As Integer
        Dim v = Data(Pos) Or (CInt(Data(Pos + 1)) << 8)
        Pos += 2
        Return v
    End Function

    Public Function Int() As Integer
        Dim v = BitConverter.ToInt32(Data, Pos)
        Pos += 4
        Return v
    End Function

    Public Function UInt() As UInteger
        Dim v = BitConverter.ToUInt32(Data, Pos)
        Pos += 4
        Return v
    End Function

    Public Function [Long]() As Long
        Dim v = BitConverter.ToInt64(Data, Pos)
        Pos += 8
        Return v
    End Function

    Public Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(Data, Pos, b, 0, n)
        Pos += n
        Return b
    End Function

    Public Function Ucs2(chars As Integer) As String
        Dim s = Encoding.Unicode.GetString(Data, Pos, chars * 2)
        Pos += chars * 2
        Return s
    End Function

    Public Function BVarChar() As String
        Return Ucs2([Byte]())
    End Function

    ''' <summary>Skips ALL_HEADERS (TDS 7.2+) at the start of a batch or RPC message.</summary>
    Public Sub SkipAllHeaders()
        ' The header content, including any transaction descriptor, is stepped over unread, unlike
        ' SQL Server, which reads it; a total below 4 or past the end of the data skips nothing.
        If Data.Length - Pos >= 4 Then
            Dim total = BitConverter.ToInt32(Data, Pos)
            If total >= 4 AndAlso total <= Data.Length - Pos Then Pos += total
        End If
    End Sub
End Class
