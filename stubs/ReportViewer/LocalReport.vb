' Stand-in for Microsoft.Reporting.WinForms.LocalReport. It reads no .rdlc layout: a report here is its name, its
' parameters (name = value) and the rows of each data source, laid out as plain text tables in a fixed-pitch font.
' The same lines go to the screen, to the printer, into a PDF (hand-written, Courier), into PNG/EMF page images and,
' as cells, into an .xlsx.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports System.IO.Compression
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    Public Class LocalReport
        Public ReadOnly Property DataSources As New ReportDataSourceCollection()
        Public Property ReportEmbeddedResource As String
        ''' <summary>
        ''' Stored but never read here; in the real class, setting it lets the report load images
        ''' from external locations.
        ''' </summary>
        Public Property EnableExternalImages As Boolean
        Private ReadOnly _parameters As New List(Of ReportParameter)
        Friend Viewer As ReportViewer
        Friend PageSettings As PageSettings

        ' Text metrics in points: Courier/monospace 8 pt, 10 pt lines, half-inch margins.
        Friend Const FontPt As Single = 8, LinePt As Single = 10, CharPt As Single = 4.8F, MarginPt As Single = 36
        Private Const CellMax As Integer = 24

        ' The same parameter set again replaces its value.
        Public Sub SetParameters(parameter As ReportParameter)
            _parameters.RemoveAll(Function(p) p.Name = parameter.Name)
            _parameters.Add(parameter)
        End Sub

        ' In this order; the program picks PDF as (3) and EXCELOPENXML as (1). Both Excel entries write .xlsx.
        Public Function ListRenderingExtensions() As RenderingExtension()
            ' In the real class, the "Excel" entry writes the older binary .xls format, and only
            ' "EXCELOPENXML" writes .xlsx; the real list also offers Word renderers, which this
            ' one lacks.
            Return {New RenderingExtension("Excel", "Excel", "xlsx"),
                    New RenderingExtension("EXCELOPENXML", "Excel", "xlsx"),
                    New RenderingExtension("IMAGE", "Image", "png"),
                    New RenderingExtension("PDF", "PDF", "pdf")}
        End Function

        Public Sub Refresh()
            If Viewer IsNot Nothing Then Viewer.ShowReport()
        End Sub

        ' "PDF" gives a PDF file, "Excel"/"EXCELOPENXML" an .xlsx, "IMAGE" the first page as PNG (or EMF when deviceInfo
        ' asks for <OutputFormat>EMF</OutputFormat>).
        Public Function Render(format As String, deviceInfo As String) As Byte()
            Select Case format.ToUpperInvariant()
                Case "PDF" : Return Pdf()
                Case "EXCEL", "EXCELOPENXML" : Return Xlsx()
                ' Only the first page is rendered, and it is a PNG unless EMF is asked for. The
                ' real IMAGE renderer, when no OutputFormat is given, returns a TIFF holding every
                ' page.
                Case "IMAGE" : Return PageImage(Pages(PageSizePt())(0), IsEmf(deviceInfo))
            End Select
            Throw New NotSupportedException("This ReportViewer stand-in does not render " & format & ".")
        End Function

        ' "IMAGE" hands each page to its own stream; other formats write one stream.
        Public Sub Render(format As String, deviceInfo As String, createStream As CreateStreamCallback, ByRef warnings As Warning())
            ' This is always an empty array here, while the real class hands back the warnings it
            ' meets while processing the report.
            warnings = New Warning() {}
            If format.ToUpperInvariant() = "IMAGE" Then
                Dim emf = IsEmf(deviceInfo)
                Dim pageList = Pages(PageSizePt())
                For i = 0 To pageList.Count - 1
                    Dim bytes = PageImage(pageList(i), emf)
                    createStream(Title() & "_" & (i + 1), If(emf, "emf", "png"), Nothing, If(emf, "image/x-emf", "image/png"), True).Write(bytes, 0, bytes.Length)
                Next
            Else
                Dim ext = If(format.ToUpperInvariant() = "PDF", "pdf", "xlsx")
                Dim bytes = Render(format, deviceInfo)
                createStream(Title(), ext, Nothing, "application/octet-stream", False).Write(bytes, 0, bytes.Length)
            End If
        End Sub

        Private Shared Function IsEmf(deviceInfo As String) As Boolean
            Return Regex.IsMatch(If(deviceInfo, ""), "<OutputFormat>\s*EMF\s*</OutputFormat>", RegexOptions.IgnoreCase)
        End Function

        ' The report's name: the embedded resource's file name without namespace and .rdlc.
        Friend Function Title() As String
            Dim n = Regex.Replace(If(ReportEmbeddedResource, "Report"), "\.rdlc$", "", RegexOptions.IgnoreCase)
            Return n.Substring(n.LastIndexOf("."c) + 1)
        End Function

        ' Page size in points from the viewer's page settings, else A4 portrait. Mono's PageSettings will not give its
        ' paper size while no printer is installed; an export needs no printer, so A4 is taken then.
        Friend Function PageSizePt() As SizeF
            If PageSettings Is Nothing Then Return New SizeF(595, 842)
            Try
                Dim w = PageSettings.PaperSize.Width * 0.72F, h = PageSettings.PaperSize.Height * 0.72F
                If PageSettings.Landscape Then Return New SizeF(h, w)
                Return New SizeF(w, h)
            Catch ex As InvalidPrinterException
                Return New SizeF(595, 842)
            End Try
        End Function

        Friend Shared Function CharsPerLine(pageWidthPt As Single) As Integer
            Return Math.Max(20, CInt(Math.Floor((pageWidthPt - 2 * MarginPt) / CharPt)))
        End Function

        ' ---- content ----

        Private Class Table
            Public Name As String
            Public Headers As New List(Of String)
            Public Numeric As New List(Of Boolean)
            Public Rows As New List(Of Object())
        End Class

        ' Each data source's rows as its list gives them (a BindingSource keeps its filter and sort), binary columns left out.
        Private Function Tables() As List(Of Table)
            Dim result As New List(Of Table)
            For Each ds In DataSources
                Dim t As New Table With {.Name = ds.Name}
                Dim props As New List(Of PropertyDescriptor)
                If ds.Value IsNot Nothing Then
                    For Each p As PropertyDescriptor In ListBindingHelper.GetListItemProperties(ds.Value)
                        If p.PropertyType Is GetType(Byte()) Then Continue For
                        props.Add(p)
                        t.Headers.Add(p.Name)
                        Dim tc = Type.GetTypeCode(If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
                        t.Numeric.Add(tc >= TypeCode.SByte AndAlso tc <= TypeCode.Decimal)
                    Next
                    For Each item In CType(ListBindingHelper.GetList(ds.Value), IEnumerable)
                        t.Rows.Add(props.Select(Function(p) p.GetValue(item)).ToArray())
                    Next
                End If
                result.Add(t)
            Next
            Return result
        End Function

        Private Shared Function CellText(v As Object) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            If TypeOf v Is Date Then
                Dim d = CDate(v)
                Return If(d.TimeOfDay = TimeSpan.Zero, d.ToShortDateString(), d.ToString())
            End If
            Return Convert.ToString(v)
        End Function

        Private Function ParameterLines() As List(Of String)
            Return _parameters.Select(Function(p) p.Name & " = " & String.Join(", ", p.Values.Cast(Of String)())).ToList()
        End Function

        ' Title, parameters (wrapped at the width), then each table; columns that do not fit the width go to a further block below.
        Friend Function Lines(width As Integer) As List(Of String)
            Dim result As New List(Of String) From {Title(), ""}
            For Each l In ParameterLines()
                Do
                    result.Add(Left(l, width))
                    l = Mid(l, width + 1)
                Loop While l.Length > 0
            Next
            For Each t In Tables()
                result.Add("")
                result.Add(t.Name & " (" & t.Rows.Count & ")")
                Dim cells = t.Rows.Select(Function(r) r.Select(Function(v) Left(CellText(v), CellMax)).ToArray()).ToList()
                Dim w = t.Headers.Select(Function(h, i) Math.Min(CellMax, Math.Max(h.Length, cells.Select(Function(r) r(i).Length).DefaultIfEmpty(0).Max()))).ToList()
                Dim start = 0
                While start < w.Count
                    Dim [end] = start, used = 0
                    Do While [end] < w.Count AndAlso ([end] = start OrElse used + w([end]) + 2 <= width)
                        used += w([end]) + 2
                        [end] += 1
                    Loop
                    Dim row = Function(r As IList(Of String)) String.Join("  ", Enumerable.Range(start, [end] - start).Select(
                        Function(i) If(t.Numeric(i), Left(r(i), CellMax).PadLeft(w(i)), Left(r(i), CellMax).PadRight(w(i))))).TrimEnd()
                    result.Add(row(t.Headers))
                    result.Add(New String("-"c, used - 2))
                    For Each r In cells
                        result.Add(row(r))
                    Next
                    result.Add("")
                    start = [end]
                End While
            Next
            Return result
        End Function

        Friend Function Pages(pageSizePt As SizeF) As List(Of List(Of String))
            Dim all = Lines(CharsPerLine(pageSizePt.Width))
            Dim perPage = Math.Max(1, CInt(Math.Floor((pageSizePt.Height - 2 * MarginPt) / LinePt)))
            Dim result As New List(Of List(Of String))
            For i = 0 To all.Count - 1 Step perPage
                result.Add(all.GetRange(i, Math.Min(perPage, all.Count - i)))
            Next
            Return result
        End Function

        ' Draws lines first .. first+count-1 of lines with their tops from (x, y). The caller's transform makes one world
        ' unit one point (libgdiplus sizes text wrongly under PageUnit = Point, so the font is in world units).
        Friend Shared Sub DrawLines(g As Graphics, lines As List(Of String), first As Integer, count As Integer, x As Single, y As Single)
            Using f As New Font(FontFamily.GenericMonospace, FontPt, FontStyle.Regular, GraphicsUnit.World)
                For i = first To Math.Min(lines.Count, first + count) - 1
                    g.DrawString(lines(i), f, Brushes.Black, x, y + i * LinePt, StringFormat.GenericTypographic)
                Next
            End Using
        End Sub

        ' ---- PDF: one Courier text object per page ----

        Private Function Pdf() As Byte()
            Dim size = PageSizePt()
            Dim pageList = Pages(size)
            Dim inv = CultureInfo.InvariantCulture
            Dim box = String.Format(inv, "[0 0 {0:0.##} {1:0.##}]", size.Width, size.Height)
            Dim objects As New List(Of String) From {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [" & String.Join(" ", pageList.Select(Function(p, i) (4 + 2 * i) & " 0 R")) & "] /Count " & pageList.Count & " >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>"}
            For i = 0 To pageList.Count - 1
                Dim content As New StringBuilder()
                content.AppendFormat(inv, "BT /F1 {0} Tf {1} TL {2} {3:0.##} Td", FontPt, LinePt, MarginPt, size.Height - MarginPt - FontPt).Append(vbLf)
                For Each l In pageList(i)
                    content.Append("(").Append(PdfString(l)).Append(") Tj T*").Append(vbLf)
                Next
                content.Append("ET")
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox " & box & " /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * i) & " 0 R >>")
                objects.Add("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf & content.ToString() & vbLf & "endstream")
            Next
            Dim latin1 = Encoding.GetEncoding(28591)
            Dim pdfText As New StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For i = 0 To objects.Count - 1
                offsets.Add(pdfText.Length)
                pdfText.Append(i + 1).Append(" 0 obj" & vbLf).Append(objects(i)).Append(vbLf & "endobj" & vbLf)
            Next
            Dim xref = pdfText.Length
            pdfText.Append("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o In offsets
                pdfText.Append(o.ToString("0000000000")).Append(" 00000 n " & vbLf)
            Next
            pdfText.Append("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return latin1.GetBytes(pdfText.ToString())
        End Function

        ' Characters outside Latin-1 cannot be shown by the standard font and become "?".
        Private Shared Function PdfString(s As String) As String
            Dim b As New StringBuilder()
            For Each c In s
                If c = "\"c OrElse c = "("c OrElse c = ")"c Then b.Append("\"c)
                b.Append(If(AscW(c) > 255, "?"c, c))
            Next
            Return b.ToString()
        End Function

        ' ---- page images ----

        Private Function PageImage(lines As List(Of String), emf As Boolean) As Byte()
            Dim size = PageSizePt()
            Dim dpi = If(emf, 200, 150)
            Using bmp As New Bitmap(CInt(size.Width * dpi / 72), CInt(size.Height * dpi / 72))
                bmp.SetResolution(dpi, dpi)
                Using g = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    g.ScaleTransform(dpi / 72.0F, dpi / 72.0F)
                    g.TextRenderingHint = If(emf, Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit, Drawing.Text.TextRenderingHint.AntiAliasGridFit)
                    DrawLines(g, lines, 0, lines.Count, MarginPt, MarginPt)
                End Using
                If emf Then Return EmfOf(bmp, dpi)
                Using ms As New MemoryStream()
                    bmp.Save(ms, ImageFormat.Png)
                    Return ms.ToArray()
                End Using
            End Using
        End Function

        ' An enhanced metafile (EMF) of the page: its dark pixels as filled black rectangles (one POLYPOLYGON16 record),
        ' which both Windows GDI+ and Mono's libgdiplus can play back (libgdiplus plays neither text nor bitmap records).
        Private Shared Function EmfOf(bmp As Bitmap, dpi As Integer) As Byte()
            Dim w = bmp.Width, h = bmp.Height
            Dim data = bmp.LockBits(New Rectangle(0, 0, w, h), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
            Dim px(w * h - 1) As Integer
            System.Runtime.InteropServices.Marshal.Copy(data.Scan0, px, 0, px.Length)
            bmp.UnlockBits(data)
            ' Runs of dark pixels per row; a run with the same ends as one in the row above extends that rectangle.
            Dim rects As New List(Of Rectangle)
            Dim open As New Dictionary(Of Long, Integer)
            For y = 0 To h
                Dim rowRuns As New Dictionary(Of Long, Integer)
                Dim x = 0
                Do While y < h AndAlso x < w
                    If (px(y * w + x) And &HFF) < 128 Then
                        Dim x0 = x
                        Do While x < w AndAlso (px(y * w + x) And &HFF) < 128
                            x += 1
                        Loop
                        Dim key = CLng(x0) << 32 Or x
                        Dim idx As Integer
                        If open.TryGetValue(key, idx) Then
                            rects(idx) = New Rectangle(x0, rects(idx).Y, x - x0, rects(idx).Height + 1)
                        Else
                            idx = rects.Count
                            rects.Add(New Rectangle(x0, y, x - x0, 1))
                        End If
                        rowRuns(key) = idx
                    Else
                        x += 1
                    End If
                Loop
                open = rowRuns
            Next
            Using ms As New MemoryStream(), bw As New BinaryWriter(ms)
                Dim polySize = 8 + 16 + 8 + rects.Count * 4 + rects.Count * 16
                Dim total = 88 + 24 + 12 + 12 + polySize + 20
                ' EMR_HEADER: bounds in pixels, frame in 0.01 mm, " EMF", version, size, 6 records, 2 handles, device = the bitmap.
                bw.Write(1) : bw.Write(88)
                bw.Write(0) : bw.Write(0) : bw.Write(w - 1) : bw.Write(h - 1)
                bw.Write(0) : bw.Write(0) : bw.Write(CInt(w * 2540L \ dpi)) : bw.Write(CInt(h * 2540L \ dpi))
                bw.Write(&H464D4520) : bw.Write(&H10000) : bw.Write(total) : bw.Write(6)
                bw.Write(CShort(2)) : bw.Write(CShort(0)) : bw.Write(0) : bw.Write(0) : bw.Write(0)
                bw.Write(w) : bw.Write(h) : bw.Write(CInt(w * 254L \ (dpi * 10))) : bw.Write(CInt(h * 254L \ (dpi * 10)))
                ' EMR_CREATEBRUSHINDIRECT (solid black, handle 1), EMR_SELECTOBJECT 1, EMR_SELECTOBJECT NULL_PEN.
                bw.Write(39) : bw.Write(24) : bw.Write(1) : bw.Write(0) : bw.Write(0) : bw.Write(0)
                bw.Write(37) : bw.Write(12) : bw.Write(1)
                bw.Write(37) : bw.Write(12) : bw.Write(&H80000008)
                ' EMR_POLYPOLYGON16: bounds, polygon count, point count, 4 points per polygon, 16-bit x,y.
                bw.Write(91) : bw.Write(polySize)
                bw.Write(0) : bw.Write(0) : bw.Write(w - 1) : bw.Write(h - 1)
                bw.Write(rects.Count) : bw.Write(rects.Count * 4)
                For Each r In rects
                    bw.Write(4)
                Next
                For Each r In rects
                    For Each p In {New Point(r.Left, r.Top), New Point(r.Right, r.Top), New Point(r.Right, r.Bottom), New Point(r.Left, r.Bottom)}
                        bw.Write(CShort(p.X)) : bw.Write(CShort(p.Y))
                    Next
                Next
                ' EMR_EOF
                bw.Write(14) : bw.Write(20) : bw.Write(0) : bw.Write(16) : bw.Write(20)
                bw.Flush()
                Return ms.ToArray()
            End Using
        End Function

        ' ---- .xlsx: one sheet, title, parameters, then each table's header and rows; numbers stay numbers ----

        Private Function Xlsx() As Byte()
            Dim sheet As New StringBuilder("<?xml version=""1.0"" encoding=""UTF-8""?><worksheet xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main""><sheetData>")
            Dim rowNo = 0
            Dim addRow = Sub(values As IEnumerable(Of Object))
                             rowNo += 1
                             sheet.Append("<row r=""").Append(rowNo).Append(""">")
                             Dim col = 0
                             For Each v In values
                                 col += 1
                                 Dim ref = ColumnName(col) & rowNo
                                 If v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso Type.GetTypeCode(v.GetType()) >= TypeCode.SByte AndAlso Type.GetTypeCode(v.GetType()) <= TypeCode.Decimal Then
                                     sheet.Append("<c r=""").Append(ref).Append("""><v>").Append(Convert.ToString(v, CultureInfo.InvariantCulture)).Append("</v></c>")
                                 Else
                                     sheet.Append("<c r=""").Append(ref).Append(""" t=""inlineStr""><is><t xml:space=""preserve"">").Append(Security.SecurityElement.Escape(CellText(v))).Append("</t></is></c>")
                                 End If
                             Next
                             sheet.Append("</row>")
                         End Sub
            addRow({Title()})
            For Each p In _parameters
                addRow({p.Name, String.Join(", ", p.Values.Cast(Of String)())})
            Next
            For Each t In Tables()
                addRow({})
                addRow({t.Name})
                addRow(t.Headers)
                For Each r In t.Rows
                    addRow(r)
                Next
            Next
            sheet.Append("</sheetData></worksheet>")
            Const rel = "http://schemas.openxmlformats.org/officeDocument/2006/relationships"
            Dim parts As New Dictionary(Of String, String) From {
                {"[Content_Types].xml", "<?xml version=""1.0"" encoding=""UTF-8""?><Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/><Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/></Types>"},
                {"_rels/.rels", "<?xml version=""1.0"" encoding=""UTF-8""?><Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""" & rel & "/officeDocument"" Target=""xl/workbook.xml""/></Relationships>"},
                {"xl/workbook.xml", "<?xml version=""1.0"" encoding=""UTF-8""?><workbook xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"" xmlns:r=""" & rel & """><sheets><sheet name=""Report"" sheetId=""1"" r:id=""rId1""/></sheets></workbook>"},
                {"xl/_rels/workbook.xml.rels", "<?xml version=""1.0"" encoding=""UTF-8""?><Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""" & rel & "/worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>"},
                {"xl/worksheets/sheet1.xml", sheet.ToString()}}
            Using ms As New MemoryStream()
                Using zip As New ZipArchive(ms, ZipArchiveMode.Create, True)
                    For Each part In parts
                        Using s = zip.CreateEntry(part.Key).Open()
                            Dim b = Encoding.UTF8.GetBytes(part.Value)
                            s.Write(b, 0, b.Length)
                        End Using
                    Next
                End Using
                Return ms.ToArray()
            End Using
        End Function

        Private Shared Function ColumnName(col As Integer) As String
            Dim n = ""
            Do While col > 0
                n = ChrW(65 + (col - 1) Mod 26) & n
                col = (col - 1) \ 26
            Loop
            Return n
        End Function
    End Class

End Namespace
