' SQL Server stand-in (not SQL Server): writes the TDS tokens SQL Server sends (LOGINACK, ENVCHANGE, COLMETADATA, ROW,
' DONE, ERROR...) and SQL Server's column types and value formats.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Numerics
Imports System.Text

Public Module TdsTokens
    Public Const DONE_FINAL As Integer = &H0
    Public Const DONE_MORE As Integer = &H1
    Public Const DONE_ERROR As Integer = &H2
    Public Const DONE_COUNT As Integer = &H10
    Public Const DONE_ATTN As Integer = &H20

    Public Const TOKEN_DONE As Integer = &HFD
    Public Const TOKEN_DONEPROC As Integer = &HFE
    Public Const TOKEN_DONEINPROC As Integer = &HFF

    Public Const CMD_SELECT As Integer = &HC1
    Public Const CMD_DML As Integer = &HC3

    Public ServerName As String = Environment.MachineName
    ''' <summary>Latin1_General_CI_AS: LCID 0x0409, ignore case/kana/width, sort id 52.</summary>
    Public ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private _ansi As Encoding
    ''' <summary>Code page 1252 (the collation's) for varchar/char/text.</summary>
    Public ReadOnly Property Ansi As Encoding
        Get
            If _ansi Is Nothing Then
                Try
                    _ansi = Encoding.GetEncoding(1252)
                Catch
                    _ansi = Encoding.GetEncoding(28591)
                End Try
            End If
            Return _ansi
        End Get
    End Property

    Public Sub WriteDone(w As TdsWriter, token As Integer, status As Integer, curCmd As Integer, count As Long)
        w.Byte(token)
        w.UShort(status)
        w.UShort(curCmd)
        w.Long(count)
    End Sub

    ''' <summary>ERROR (0xAA) or, below class 11, INFO (0xAB).</summary>
    Public Sub WriteError(w As TdsWriter, number As Integer, state As Byte, severity As Byte, message As String, Optional procName As String = "", Optional line As Integer = 1)
        Dim t As New TdsWriter()
        t.Int(number)
        t.Byte(state)
        t.Byte(severity)
        t.USVarChar(message)
        t.BVarChar(ServerName)
        t.BVarChar(procName)
        t.Int(line)
        w.Byte(If(severity >= 11, &HAA, &HAB))
        w.UShort(t.Length)
        w.Bytes(t.ToArray())
    End Sub

    ''' <summary>ENVCHANGE with B_VARCHAR values (database 1, language 2, packet size 4).</summary>
    Public Sub WriteEnvChange(w As TdsWriter, type As Integer, newValue As String, oldValue As String)
        Dim t As New TdsWriter()
        t.Byte(type)
        t.BVarChar(newValue)
        t.BVarChar(oldValue)
        w.Byte(&HE3)
        w.UShort(t.Length)
        w.Bytes(t.ToArray())
    End Sub

    ''' <summary>ENVCHANGE with B_VARBYTE values (collation 7, transactions 8/9/10).</summary>
    Public Sub WriteEnvChangeBinary(w As TdsWriter, type As Integer, newValue As Byte(), oldValue As Byte())
        Dim t As New TdsWriter()
        t.Byte(type)
        t.Byte(newValue.Length)
        t.Bytes(newValue)
        t.Byte(oldValue.Length)
        t.Bytes(oldValue)
        w.Byte(&HE3)
        w.UShort(t.Length)
        w.Bytes(t.ToArray())
    End Sub

    ''' <summary>LOGINACK: TDS 7.4, "Microsoft SQL Server" 16.0.1000.</summary>
    Public Sub WriteLoginAck(w As TdsWriter)
        Dim t As New TdsWriter()
        t.Byte(1)
        t.Bytes(New Byte() {&H74, &H0, &H0, &H4})
        t.BVarChar("Microsoft SQL Server")
        t.Bytes(New Byte() {16, 0, &H3, &HE8})
        w.Byte(&HAD)
        w.UShort(t.Length)
        w.Bytes(t.ToArray())
    End Sub

    Public Sub WriteReturnStatus(w As TdsWriter, value As Integer)
        w.Byte(&H79)
        w.Int(value)
    End Sub

    ' ---- column types ----

    Private Function IsMax(c As SqlColumn) As Boolean
        Return c.Length < 0 OrElse c.Length > 8000
    End Function

    Private Function SqlTypeOf(c As SqlColumn) As String
        Return If(c.SqlType, "nvarchar").ToLowerInvariant().Trim()
    End Function

    Private Function DecimalBytes(precision As Integer) As Integer
        If precision <= 9 Then Return 5
        If precision <= 19 Then Return 9
        If precision <= 28 Then Return 13
        Return 17
    End Function

    Private Function TimeBytes(scale As Integer) As Integer
        If scale <= 2 Then Return 3
        If scale <= 4 Then Return 4
        Return 5
    End Function

    Private Function Prec(c As SqlColumn) As Integer
        Return If(c.Precision = 0, 18, c.Precision)
    End Function

    Private Function TimeScale(c As SqlColumn) As Integer
        ' time/datetime2 without a given scale are time(7)/datetime2(7)
        Return If(c.Scale = 0 AndAlso c.Precision = 0, 7, c.Scale)
    End Function

    ''' <summary>COLMETADATA (0x81) for the columns of a result set.</summary>
    Public Sub WriteColMetadata(w As TdsWriter, cols As List(Of SqlColumn))
        w.Byte(&H81)
        w.UShort(cols.Count)
        For Each c In cols
            ' UserType is always 0 here; SQL Server sends 80 in this field for timestamp and
            ' rowversion columns.
            w.Int(0)                                  ' UserType
            w.UShort(If(c.Nullable, &H1, 0) Or &H8)   ' fNullable, updatable unknown
            Dim charLen = If(c.Length <= 0, 1, c.Length)
            Dim fixedType = FixedTypeOf(c)
            If fixedType <> 0 Then
                w.Byte(fixedType)
                w.BVarChar(c.Name)
                Continue For
            End If
            Select Case SqlTypeOf(c)
                Case "int" : w.Byte(&H26) : w.Byte(4)
                Case "bigint" : w.Byte(&H26) : w.Byte(8)
                Case "smallint" : w.Byte(&H26) : w.Byte(2)
                Case "tinyint" : w.Byte(&H26) : w.Byte(1)
                Case "bit" : w.Byte(&H68) : w.Byte(1)
                Case "decimal", "numeric"
                    w.Byte(If(SqlTypeOf(c) = "numeric", &H6C, &H6A))
                    w.Byte(DecimalBytes(Prec(c)))
                    w.Byte(Prec(c))
                    w.Byte(c.Scale)
                Case "float" : w.Byte(&H6D) : w.Byte(8)
                Case "real" : w.Byte(&H6D) : w.Byte(4)
                Case "money" : w.Byte(&H6E) : w.Byte(8)
                Case "smallmoney" : w.Byte(&H6E) : w.Byte(4)
                Case "date" : w.Byte(&H28)
                Case "datetime" : w.Byte(&H6F) : w.Byte(8)
                Case "smalldatetime" : w.Byte(&H6F) : w.Byte(4)
                Case "datetime2" : w.Byte(&H2A) : w.Byte(TimeScale(c))
                Case "datetimeoffset" : w.Byte(&H2B) : w.Byte(TimeScale(c))
                Case "time" : w.Byte(&H29) : w.Byte(TimeScale(c))
                Case "uniqueidentifier" : w.Byte(&H24) : w.Byte(16)
                Case "nchar" : w.Byte(&HEF) : w.UShort(Math.Min(charLen, 4000) * 2) : w.Bytes(Collation)
                Case "char" : w.Byte(&HAF) : w.UShort(Math.Min(charLen, 8000)) : w.Bytes(Collation)
                ' text goes out as varchar(max), with BIGVARCHR length 0xFFFF and the values as
                ' PLP. SQL Server instead describes a text column with the legacy TEXT type and
                ' its table name.
                Case "varchar", "text"
                    w.Byte(&HA7)
                    w.UShort(If(IsMax(c) OrElse SqlTypeOf(c) = "text", &HFFFF, If(c.Length = 0, 8000, charLen)))
                    w.Bytes(Collation)
                Case "binary" : w.Byte(&HAD) : w.UShort(Math.Min(charLen, 8000))
                ' timestamp and rowversion are described as varbinary here, while SQL Server sends
                ' them as binary(8).
                Case "varbinary", "timestamp", "rowversion"
                    w.Byte(&HA5)
                    w.UShort(If(IsMax(c), &HFFFF, If(c.Length = 0, 8000, charLen)))
                Case "image"
                    w.Byte(&H22)
                    w.Int(&H7FFFFFFF)
                    w.Byte(0)                                 ' table name: no parts
                ' ntext, like any nvarchar longer than 4000, is sent as nvarchar(max) here. SQL
                ' Server sends an ntext column with the legacy NTEXT type instead.
                Case Else ' nvarchar, ntext and anything else as text
                    w.Byte(&HE7)
                    If SqlTypeOf(c) = "nvarchar" AndAlso Not IsMax(c) AndAlso c.Length <= 4000 Then
                        w.UShort(If(c.Length = 0, 8000, charLen * 2))
                    Else
                        w.UShort(&HFFFF)
                    End If
                    w.Bytes(Collation)
            End Select
            w.BVarChar(c.Name)
        Next
    End Sub

    ''' <summary>The fixed-length type SQL Server sends for a NOT NULL column of these types (no length bytes), else 0.</summary>
    Private Function FixedTypeOf(c As SqlColumn) As Integer
        If c.Nullable Then Return 0
        Select Case SqlTypeOf(c)
            Case "int" : Return &H38
            Case "bigint" : Return &H7F
            Case "smallint" : Return &H34
            Case "tinyint" : Return &H30
            Case "bit" : Return &H32
            Case "float" : Return &H3E
            Case "real" : Return &H3B
            Case "money" : Return &H3C
            Case "smallmoney" : Return &H7A
            Case "datetime" : Return &H3D
            Case "smalldatetime" : Return &H3A
        End Select
        Return 0
    End Function

    ''' <summary>ROW (0xD1) with one value per column in the format COLMETADATA announced.</summary>
    Public Sub WriteRow(w As TdsWriter, cols As List(Of SqlColumn), row As Object())
        w.Byte(&HD1)
        For i = 0 To cols.Count - 1
            WriteValue(w, cols(i), If(i < row.Length, row(i), DBNull.Value))
        Next
    End Sub

    Private Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Private Sub WriteValue(w As TdsWriter, c As SqlColumn, v As Object)
        Dim null = IsNull(v)
        Dim bare = FixedTypeOf(c) <> 0
        If null AndAlso bare Then   ' a fixed-length type has no NULL: send its zero
            null = False
            v = If(SqlTypeOf(c).EndsWith("datetime"), CObj(New DateTime(1900, 1, 1)), CObj(0))
        End If
        Select Case SqlTypeOf(c)
            Case "int" : WriteFixed(w, null, bare, Function() BitConverter.GetBytes(Convert.ToInt32(v)))
            Case "bigint" : WriteFixed(w, null, bare, Function() BitConverter.GetBytes(Convert.ToInt64(v)))
            Case "smallint" : WriteFixed(w, null, bare, Function() BitConverter.GetBytes(Convert.ToInt16(v)))
            Case "tinyint" : WriteFixed(w, null, bare, Function() New Byte() {Convert.ToByte(v)})
            Case "bit" : WriteFixed(w, null, bare, Function() New Byte() {If(ToBool(v), CByte(1), CByte(0))})
            Case "decimal", "numeric"
                If null Then w.Byte(0) Else WriteDecimal(w, Convert.ToDecimal(v, CultureInfo.InvariantCulture), Prec(c), c.Scale)
            Case "float" : WriteFixed(w, null, bare, Function() BitConverter.GetBytes(Convert.ToDouble(v, CultureInfo.InvariantCulture)))
            Case "real" : WriteFixed(w, null, bare, Function() BitConverter.GetBytes(Convert.ToSingle(v, CultureInfo.InvariantCulture)))
            Case "money" : WriteFixed(w, null, bare, Function() MoneyBytes(Convert.ToDecimal(v, CultureInfo.InvariantCulture)))
            Case "smallmoney" : WriteFixed(w, null, bare, Function() BitConverter.GetBytes(CInt(Decimal.Round(Convert.ToDecimal(v, CultureInfo.InvariantCulture) * 10000D))))
            Case "date" : WriteFixed(w, null, False, Function() DateBytes(ToDate(v)))
            Case "datetime" : WriteFixed(w, null, bare, Function() DateTimeBytes(ToDate(v)))
            Case "smalldatetime" : WriteFixed(w, null, bare, Function() SmallDateTimeBytes(ToDate(v)))
            Case "datetime2"
                WriteFixed(w, null, False, Function() Concat(TimeBytesOf(ToDate(v).TimeOfDay, TimeScale(c)), DateBytes(ToDate(v))))
            Case "datetimeoffset"
                WriteFixed(w, null, False, Function()
                                        Dim dto = If(TypeOf v Is DateTimeOffset, CType(v, DateTimeOffset), New DateTimeOffset(DateTime.SpecifyKind(ToDate(v), DateTimeKind.Utc)))
                                        Dim u = dto.UtcDateTime
                                        Return Concat(Concat(TimeBytesOf(u.TimeOfDay, TimeScale(c)), DateBytes(u)), BitConverter.GetBytes(CShort(dto.Offset.TotalMinutes)))
                                    End Function)
            Case "time" : WriteFixed(w, null, False, Function() TimeBytesOf(ToTime(v), TimeScale(c)))
            Case "uniqueidentifier"
                WriteFixed(w, null, False, Function() If(TypeOf v Is Guid, CType(v, Guid), New Guid(Convert.ToString(v))).ToByteArray())
            Case "nchar"
                If null Then w.UShort(&HFFFF) Else WriteUShortBytes(w, Encoding.Unicode.GetBytes(PadTo(ToText(v), c.Length)))
            Case "char"
                If null Then w.UShort(&HFFFF) Else WriteUShortBytes(w, Ansi.GetBytes(PadTo(ToText(v), c.Length)))
            Case "varchar", "text"
                If IsMax(c) OrElse SqlTypeOf(c) = "text" Then
                    WritePlp(w, If(null, Nothing, Ansi.GetBytes(ToText(v))))
                ElseIf null Then
                    w.UShort(&HFFFF)
                Else
                    WriteUShortBytes(w, Ansi.GetBytes(ToText(v)))
                End If
            Case "binary"
                If null Then
                    w.UShort(&HFFFF)
                Else
                    Dim b = ToBytes(v)
                    If c.Length > b.Length Then ReDim Preserve b(c.Length - 1)
                    WriteUShortBytes(w, b)
                End If
            Case "varbinary", "timestamp", "rowversion"
                If IsMax(c) Then
                    WritePlp(w, If(null, Nothing, ToBytes(v)))
                ElseIf null Then
                    w.UShort(&HFFFF)
                Else
                    WriteUShortBytes(w, ToBytes(v))
                End If
            Case "image"
                If null Then
                    w.Byte(0)
                Else
                    ' The text pointer and timestamp sent below are all zero bytes here, where SQL
                    ' Server sends the value's real text pointer and timestamp.
                    Dim b = ToBytes(v)
                    w.Byte(16)
                    w.Bytes(New Byte(15) {})      ' text pointer
                    w.Bytes(New Byte(7) {})       ' timestamp
                    w.Int(b.Length)
                    w.Bytes(b)
                End If
            Case Else
                If SqlTypeOf(c) = "nvarchar" AndAlso Not IsMax(c) AndAlso c.Length <= 4000 Then
                    If null Then w.UShort(&HFFFF) Else WriteUShortBytes(w, Encoding.Unicode.GetBytes(ToText(v)))
                Else
                    WritePlp(w, If(null, Nothing, Encoding.Unicode.GetBytes(ToText(v))))
                End If
        End Select
    End Sub

    ''' <summary>A BYTELEN value: 1-byte length (0 = NULL), then the bytes; bare (fixed-length type): the bytes alone.</summary>
    Private Sub WriteFixed(w As TdsWriter, null As Boolean, bare As Boolean, value As Func(Of Byte()))
        If null Then
            w.Byte(0)
        Else
            Dim b = value()
            If Not bare Then w.Byte(b.Length)
            w.Bytes(b)
        End If
    End Sub

    Private Sub WriteUShortBytes(w As TdsWriter, b As Byte())
        w.UShort(b.Length)
        w.Bytes(b)
    End Sub

    ''' <summary>PLP (max types): total length, chunks, 0 terminator; Nothing = NULL.</summary>
    Private Sub WritePlp(w As TdsWriter, b As Byte())
        If b Is Nothing Then
            w.Long(-1)
            Return
        End If
        w.Long(b.Length)
        If b.Length > 0 Then
            w.Int(b.Length)
            w.Bytes(b)
        End If
        w.Int(0)
    End Sub

    Private Function Concat(a As Byte(), b As Byte()) As Byte()
        Dim r(a.Length + b.Length - 1) As Byte
        a.CopyTo(r, 0)
        b.CopyTo(r, a.Length)
        Return r
    End Function

    Private Function PadTo(s As String, n As Integer) As String
        If n > 0 AndAlso s.Length < n Then Return s.PadRight(n)
        Return s
    End Function

    Private Function ToText(v As Object) As String
        If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(CType(v, Byte()))
        If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
        ' A DateTime written into a char, varchar or nvarchar column is formatted as yyyy-MM-dd
        ' HH:mm:ss.fff. SQL Server's default conversion of datetime to text uses the mon dd yyyy
        ' hh:miAM style instead.
        If TypeOf v Is DateTime Then Return CType(v, DateTime).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    Private Function ToBool(v As Object) As Boolean
        If TypeOf v Is String Then
            Dim s = CStr(v).Trim()
            Return Not (s = "0" OrElse s.Equals("false", StringComparison.OrdinalIgnoreCase) OrElse s = "")
        End If
        If TypeOf v Is Byte() Then Return CType(v, Byte()).Length > 0 AndAlso CType(v, Byte())(0) <> 0
        Return Convert.ToBoolean(v)
    End Function

    Private Function ToBytes(v As Object) As Byte()
        If TypeOf v Is Byte() Then Return CType(v, Byte())
        If TypeOf v Is Guid Then Return CType(v, Guid).ToByteArray()
        Return Encoding.UTF8.GetBytes(Convert.ToString(v, CultureInfo.InvariantCulture))
    End Function

    Private Function ToDate(v As Object) As DateTime
        If TypeOf v Is DateTime Then Return CType(v, DateTime)
        If TypeOf v Is DateTimeOffset Then Return CType(v, DateTimeOffset).DateTime
        If TypeOf v Is String Then Return DateTime.Parse(CStr(v), CultureInfo.InvariantCulture)
        Return Convert.ToDateTime(v, CultureInfo.InvariantCulture)
    End Function

    Private Function ToTime(v As Object) As TimeSpan
        If TypeOf v Is TimeSpan Then Return CType(v, TimeSpan)
        If TypeOf v Is DateTime Then Return CType(v, DateTime).TimeOfDay
        If TypeOf v Is String Then Return TimeSpan.Parse(CStr(v), CultureInfo.InvariantCulture)
        Return ToDate(v).TimeOfDay
    End Function

    Private Function DateBytes(d As DateTime) As Byte()
        Dim days = CInt((d.Date - DateTime.MinValue).TotalDays)
        Return New Byte() {CByte(days And &HFF), CByte((days >> 8) And &HFF), CByte((days >> 16) And &HFF)}
    End Function

    ''' <summary>datetime: days since 1900-01-01, then 1/300 seconds since midnight.</summary>
    Private Function DateTimeBytes(d As DateTime) As Byte()
        Dim days = CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)
        Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0R / TimeSpan.TicksPerSecond))
        If ticks >= 300L * 86400L Then
            days += 1
            ticks = 0
        End If
        Return Concat(BitConverter.GetBytes(days), BitConverter.GetBytes(CInt(ticks)))
    End Function

    Private Function SmallDateTimeBytes(d As DateTime) As Byte()
        Dim days = CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)
        Dim mins = CInt(Math.Round(d.TimeOfDay.TotalMinutes))
        Return Concat(BitConverter.GetBytes(CUShort(days)), BitConverter.GetBytes(CUShort(mins)))
    End Function

    ''' <summary>time(scale): units of 10^-scale seconds, in 3 to 5 bytes.</summary>
    Public Function TimeBytesOf(t As TimeSpan, scale As Integer) As Byte()
        Dim units = t.Ticks \ CLng(Math.Pow(10, 7 - scale))
        Dim n = TimeBytes(scale)
        Dim all = BitConverter.GetBytes(units)
        Dim r(n - 1) As Byte
        Array.Copy(all, r, n)
        Return r
    End Function

    Private Function MoneyBytes(d As Decimal) As Byte()
        Dim v = CLng(Decimal.Round(d * 10000D))
        Return Concat(BitConverter.GetBytes(CInt(v >> 32)), BitConverter.GetBytes(CUInt(v And &HFFFFFFFFL)))
    End Function

    ''' <summary>DECIMALN value: length, sign (1 = positive), magnitude scaled to the column's scale.</summary>
    Private Sub WriteDecimal(w As TdsWriter, d As Decimal, precision As Integer, scale As Integer)
        d = Decimal.Round(d, Math.Min(scale, 28), MidpointRounding.AwayFromZero)
        Dim bits = Decimal.GetBits(d)
        Dim valueScale = (bits(3) >> 16) And &HFF
        Dim mag = (New BigInteger(CUInt(bits(2) And &HFFFFFFFFL)) << 64) + (New BigInteger(CUInt(bits(1) And &HFFFFFFFFL)) << 32) + New BigInteger(CUInt(bits(0) And &HFFFFFFFFL))
        If scale > valueScale Then mag *= BigInteger.Pow(10, scale - valueScale)
        Dim n = DecimalBytes(precision) - 1
        Dim raw = mag.ToByteArray()
        Dim outb(n - 1) As Byte
        Array.Copy(raw, outb, Math.Min(raw.Length, n))
        w.Byte(n + 1)
        w.Byte(If(d < 0D, 0, 1))
        w.Bytes(outb)
    End Sub
End Module
