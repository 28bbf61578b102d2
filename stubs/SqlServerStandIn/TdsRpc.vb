' SQL Server stand-in (not SQL Server): reads RPC requests ([MS-TDS] 2.2.6.6): procedure name or id, parameters with their
' TYPE_INFO and values, and turns sp_executesql's into the statement text and a SqlParam list.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Text

Public Class RpcCall
    Public ProcName As String      ' "sp_executesql" for ProcID 10 etc.
    Public Params As New List(Of SqlParam)
End Class

Public Module TdsRpc
    Private ReadOnly ProcIds As New Dictionary(Of Integer, String) From {
        {1, "sp_cursor"}, {2, "sp_cursoropen"}, {3, "sp_cursorprepare"}, {4, "sp_cursorexecute"}, {5, "sp_cursorprepexec"},
        {6, "sp_cursorunprepare"}, {7, "sp_cursorfetch"}, {8, "sp_cursoroption"}, {9, "sp_cursorclose"}, {10, "sp_executesql"},
        {11, "sp_prepare"}, {12, "sp_execute"}, {13, "sp_prepexec"}, {14, "sp_prepexecrpc"}, {15, "sp_unprepare"}}

    ''' <summary>All RPC calls of one RPC message (several when the client batches them).</summary>
    Public Function ParseRpc(body As Byte()) As List(Of RpcCall)
        Dim r As New TdsReader(body)
        r.SkipAllHeaders()
        Dim calls As New List(Of RpcCall)
        Do While Not r.AtEnd
            Dim c As New RpcCall()
            Dim nameLen = r.UShort()
            If nameLen = &HFFFF Then
                Dim id = r.UShort()
                c.ProcName = If(ProcIds.ContainsKey(id), ProcIds(id), "sp_" & id.ToString())
            Else
                c.ProcName = r.Ucs2(nameLen)
            End If
            ' The option flags are read and dropped, so a request such as no-metadata has no
            ' effect here, unlike SQL Server, which honors these flags.
            r.UShort()                                        ' option flags
            Do While Not r.AtEnd
                Dim b = r.Data(r.Pos)
                If b = &H80 OrElse b = &HFF OrElse b = &HFE Then   ' batch separator: next RPC follows
                    r.Pos += 1
                    Exit Do
                End If
                Dim p As New SqlParam()
                p.Name = r.BVarChar()
                ' The status byte is dropped, so by-reference (output) parameters get no
                ' RETURNVALUE token back, unlike SQL Server, which returns their values after the
                ' call.
                r.Byte()                                      ' status flags (by-ref, default)
                ReadTypedValue(r, p)
                c.Params.Add(p)
            Loop
            calls.Add(c)
        Loop
        Return calls
    End Function

    ''' <summary>Reads TYPE_INFO and the value after it; sets TypeName from the TDS type and Value.</summary>
    Public Sub ReadTypedValue(r As TdsReader, p As SqlParam)
        Dim t = r.Byte()
        Select Case t
            ' fixed-length types
            Case &H1F : p.TypeName = "sql_variant" : p.Value = DBNull.Value
            Case &H30 : p.TypeName = "tinyint" : p.Value = r.Byte()
            Case &H32 : p.TypeName = "bit" : p.Value = r.Byte() <> 0
            Case &H34 : p.TypeName = "smallint" : p.Value = BitConverter.ToInt16(r.Bytes(2), 0)
            Case &H38 : p.TypeName = "int" : p.Value = r.Int()
            Case &H7F : p.TypeName = "bigint" : p.Value = r.Long()
            Case &H3B : p.TypeName = "real" : p.Value = BitConverter.ToSingle(r.Bytes(4), 0)
            Case &H3E : p.TypeName = "float" : p.Value = BitConverter.ToDouble(r.Bytes(8), 0)
            Case &H3C : p.TypeName = "money" : p.Value = Money(r.Bytes(8))
            Case &H7A : p.TypeName = "smallmoney" : p.Value = Money(r.Bytes(4))
            Case &H3D : p.TypeName = "datetime" : p.Value = DateTimeOf(r.Bytes(8))
            Case &H3A : p.TypeName = "smalldatetime" : p.Value = DateTimeOf(r.Bytes(4))
            ' BYTELEN types
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                Dim maxLen = r.Byte()
                Dim len = r.Byte()
                Select Case t
                    Case &H26 : p.TypeName = If(maxLen = 8, "bigint", If(maxLen = 2, "smallint", If(maxLen = 1, "tinyint", "int")))
                    Case &H68 : p.TypeName = "bit"
                    Case &H6D : p.TypeName = If(maxLen = 4, "real", "float")
                    Case &H6E : p.TypeName = If(maxLen = 4, "smallmoney", "money")
                    Case &H6F : p.TypeName = If(maxLen = 4, "smalldatetime", "datetime")
                    Case &H24 : p.TypeName = "uniqueidentifier"
                End Select
                If len = 0 Then
                    p.Value = DBNull.Value
                Else
                    Dim b = r.Bytes(len)
                    Select Case t
                        Case &H26
                            Select Case len
                                Case 1 : p.Value = b(0)
                                Case 2 : p.Value = BitConverter.ToInt16(b, 0)
                                Case 4 : p.Value = BitConverter.ToInt32(b, 0)
                                Case Else : p.Value = BitConverter.ToInt64(b, 0)
                            End Select
                        Case &H68 : p.Value = b(0) <> 0
                        Case &H6D : p.Value = If(len = 4, BitConverter.ToSingle(b, 0), BitConverter.ToDouble(b, 0))
                        Case &H6E : p.Value = Money(b)
                        Case &H6F : p.Value = DateTimeOf(b)
                        Case &H24 : p.Value = New Guid(b)
                    End Select
                End If
            Case &H6A, &H6C                                   ' DECIMALN / NUMERICN
                r.Byte()
                Dim precision = r.Byte()
                Dim scale = r.Byte()
                p.TypeName = String.Format(CultureInfo.InvariantCulture, "{0}({1},{2})", If(t = &H6A, "decimal", "numeric"), precision, scale)
                Dim len = r.Byte()
                If len = 0 Then
                    p.Value = DBNull.Value
                Else
                    Dim sign = r.Byte()
                    Dim mag = r.Bytes(len - 1)
                    Dim m(15) As Byte
                    Array.Copy(mag, m, Math.Min(mag.Length, 16))
                    ' A magnitude that needs more than 96 bits raises OverflowException here,
                    ' while SQL Server accepts decimal and numeric values up to precision 38.
                    If BitConverter.ToInt32(m, 12) <> 0 Then Throw New OverflowException("decimal value out of range")
                    p.Value = New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), sign = 0, scale)
                End If
            Case &H28                                          ' DATEN
                p.TypeName = "date"
                Dim len = r.Byte()
                p.Value = If(len = 0, CObj(DBNull.Value), DateOf(r.Bytes(3), 0))
            Case &H29, &H2A, &H2B                              ' TIMEN, DATETIME2N, DATETIMEOFFSETN
                Dim scale = r.Byte()
                p.TypeName = String.Format(CultureInfo.InvariantCulture, "{0}({1})", If(t = &H29, "time", If(t = &H2A, "datetime2", "datetimeoffset")), scale)
                Dim len = r.Byte()
                If len = 0 Then
                    p.Value = DBNull.Value
                Else
                    Dim b = r.Bytes(len)
                    Dim tlen = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                    Dim units As Long = 0
                    For i = tlen - 1 To 0 Step -1
                        units = (units << 8) Or b(i)
                    Next
                    Dim time = New TimeSpan(units * CLng(Math.Pow(10, 7 - scale)))
                    If t = &H29 Then
                        p.Value = time
                    ElseIf t = &H2A Then
                        p.Value = DateOf(b, tlen).Add(time)
                    Else
                        Dim offset = BitConverter.ToInt16(b, tlen + 3)
                        p.Value = New DateTimeOffset(DateOf(b, tlen).Add(time).AddMinutes(offset), TimeSpan.FromMinutes(offset))
                    End If
                End If
            ' USHORTLEN types (PLP when the max length is 0xFFFF)
            Case &HA5, &HA7, &HAD, &HAF, &HE7, &HEF
                Dim maxLen = r.UShort()
                Dim hasCollation = (t = &HA7 OrElse t = &HAF OrElse t = &HE7 OrElse t = &HEF)
                If hasCollation Then r.Bytes(5)
                Dim unicode = (t = &HE7 OrElse t = &HEF)
                Dim isMax = (maxLen = &HFFFF)
                Dim size = If(isMax, "max", CStr(If(unicode, maxLen \ 2, maxLen)))
                Select Case t
                    Case &HA5 : p.TypeName = "varbinary(" & size & ")"
                    Case &HA7 : p.TypeName = "varchar(" & size & ")"
                    Case &HAD : p.TypeName = "binary(" & size & ")"
                    Case &HAF : p.TypeName = "char(" & size & ")"
                    Case &HE7 : p.TypeName = "nvarchar(" & size & ")"
                    Case &HEF : p.TypeName = "nchar(" & size & ")"
                End Select
                Dim b As Byte()
                If isMax Then
                    b = ReadPlp(r)
                Else
                    Dim len = r.UShort()
                    b = If(len = &HFFFF, Nothing, r.Bytes(len))
                End If
                p.Value = BytesToValue(b, t)
            ' LONGLEN types
            Case &H22, &H23, &H63
                r.Int()                                        ' max length
                If t <> &H22 Then r.Bytes(5)                   ' collation
                p.TypeName = If(t = &H22, "image", If(t = &H23, "text", "ntext"))
                Dim len = r.Int()
                p.Value = BytesToValue(If(len = -1, Nothing, r.Bytes(len)), t)
            Case Else
                ' Types without a case here, such as xml and table-valued parameters, end the
                ' whole request with NotSupportedException, while SQL Server accepts them.
                Throw New NotSupportedException("TDS type 0x" & t.ToString("X2") & " is not supported by the stand-in.")
        End Select
    End Sub

    Private Function BytesToValue(b As Byte(), t As Byte) As Object
        If b Is Nothing Then Return DBNull.Value
        Select Case t
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(b)
            ' Single-byte text is decoded with TdsTokens.Ansi whatever collation the parameter
            ' carried, because the five collation bytes were skipped unread; SQL Server decodes
            ' with that collation's code page.
            Case &HA7, &HAF, &H23 : Return TdsTokens.Ansi.GetString(b)
            Case Else : Return b
        End Select
    End Function

    ''' <summary>PLP: 8-byte total length (all 1s = NULL), chunks of 4-byte length, 0 terminator.</summary>
    Private Function ReadPlp(r As TdsReader) As Byte()
        Dim total = r.Long()
        If total = -1 Then Return Nothing
        Dim ms As New IO.MemoryStream()
        Do
            Dim chunk = r.Int()
            If chunk = 0 Then Exit Do
            ms.Write(r.Data, r.Pos, chunk)
            r.Pos += chunk
        Loop
        Return ms.ToArray()
    End Function

    Private Function Money(b As Byte()) As Decimal
        Dim v As Long
        If b.Length = 4 Then
            v = BitConverter.ToInt32(b, 0)
        Else
            v = (CLng(BitConverter.ToInt32(b, 0)) << 32) Or CLng(BitConverter.ToUInt32(b, 4))
        End If
        Return v / 10000D
    End Function

    Private Function DateTimeOf(b As Byte()) As DateTime
        Dim base = New DateTime(1900, 1, 1)
        If b.Length = 4 Then Return base.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
        Dim days = BitConverter.ToInt32(b, 0)
        Dim ticks = BitConverter.ToInt32(b, 4)
        Return base.AddDays(days).AddTicks(CLng(Math.Round(ticks * (TimeSpan.TicksPerSecond / 300.0R))))
    End Function

    Private Function DateOf(b As Byte(), offset As Integer) As DateTime
        Dim days = b(offset) Or (CInt(b(offset + 1)) << 8) Or (CInt(b(offset + 2)) << 16)
        Return DateTime.MinValue.AddDays(days)
    End Function

    ''' <summary>sp_executesql's @params text split into (name, type) pairs: "@a int,@b decimal(18,2) output".</summary>
    Public Function ParseDeclarations(decl As String) As List(Of KeyValuePair(Of String, String))
        Dim result As New List(Of KeyValuePair(Of String, String))
        If String.IsNullOrWhiteSpace(decl) Then Return result
        Dim parts As New List(Of String)
        Dim depth = 0, start = 0
        For i = 0 To decl.Length - 1
            Select Case decl(i)
                Case "("c : depth += 1
                Case ")"c : depth -= 1
                Case ","c
                    If depth = 0 Then
                        parts.Add(decl.Substring(start, i - start))
                        start = i + 1
                    End If
            End Select
        Next
        parts.Add(decl.Substring(start))
        For Each part In parts
            Dim s = part.Trim()
            If s = "" Then Continue For
            Dim sp = s.IndexOfAny(New Char() {" "c, ChrW(9), ChrW(13), ChrW(10)})
            If sp < 0 Then Continue For
            Dim name = s.Substring(0, sp)
            Dim type = s.Substring(sp + 1).Trim()
            For Each suffix In {" output", " out", " readonly"}
                If type.EndsWith(suffix, StringComparison.OrdinalIgnoreCase) Then type = type.Substring(0, type.Length - suffix.Length).Trim()
            Next
            If type.StartsWith("as ", StringComparison.OrdinalIgnoreCase) Then type = type.Substring(3).Trim()
            result.Add(New KeyValuePair(Of String, String)(name, type))
        Next
        Return result
    End Function
End Module
