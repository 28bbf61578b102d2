' Prints and previews one voucher (purchase, invoice, quotation or sales return) through a
' ReportViewer local report. Pre_print loads the voucher's lines into the data set, picks the
' report title, recomputes line and overall totals in the grid and text boxes, then applies page
' size and zoom. Once it has run, it ticks CheckBox_afterload, and from then on most option
' handlers call it again so the preview follows each change. setpageSize turns the millimetre text
' boxes into PageSettings shared by ReportViewer1 and PrintDocument1. Besides the viewer's own
' print dialog, Export renders EMF pages into m_streams for Print and PrintPage01 to replay, while
' Bt_print_onScreen_Click renders one image into _invimage for PrintDocument1_PrintPage.
Imports Microsoft.Reporting.WinForms

Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Partial Public Class Form_report_invoice
    Inherits System.Windows.Forms.Form
    Implements IDisposable
    ' reportTitle = "Purchase" for Purcahse
    ' reportTitle = "QUOTATION" for Quotation


    Public Sub Pre_print()
        ' The adapter's connection is closed and reopened on the current ActiveDBConnection
        ' string, so each run reads from whatever database is active now. ClearBeforeFill empties
        ' invoice_details first, so repeated runs do not stack old rows under new ones.
        Invoice_detailsTableAdapter.Connection.Close()
        Invoice_detailsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Invoice_detailsTableAdapter.Connection.Open()
        Invoice_detailsTableAdapter.ClearBeforeFill = True


        ' 1 is a purchase, 2 an invoice, 3 a quotation and 4 a sales return. Any other value loads
        ' nothing and leaves the title from the previous run.
        If _invtype = Class_vouchers.VoucherType_purchase Then ' Purchase


            ' The voucher ID is read from Tx_invoiceID as text. The window caption repeats the
            ' full number label and then adds the ID again.
            Invoice_detailsTableAdapter.FillBypurchaseID(Me.DataSet_invoice.invoice_details, Tx_invoiceID.Text)
            tx_invoiceno.Text = "Purchase No:" & _invoiceno & " ID:" & Tx_invoiceID.Text.ToString
            Me.Text = "Print Purchase no:" & tx_invoiceno.Text & " ID:" & Tx_invoiceID.Text.ToString

            __reportTitle = "Purchase"


        ElseIf _invtype = Class_vouchers.VoucherType_invoice Then

            Invoice_detailsTableAdapter.FillByInvoiceID(Me.DataSet_invoice.invoice_details, Tx_invoiceID.Text)
            tx_invoiceno.Text = "Inovice No:" & _invoiceno & " ID:" & Tx_invoiceID.Text.ToString

            Me.Text = "Print Invoice No:" & tx_invoiceno.Text & " ID:" & Tx_invoiceID.Text.ToString
            __reportTitle = "TAX INVOICE"

        ElseIf _invtype = Class_vouchers.VoucherType_Quotation Then

            Invoice_detailsTableAdapter.FillByQuot(Me.DataSet_invoice.invoice_details, Tx_invoiceID.Text)
            tx_invoiceno.Text = "QUOTATION No: " & _invoiceno & " ID:" & Tx_invoiceID.Text.ToString


            __reportTitle = "QUOTATION"
        ElseIf _invtype = Class_vouchers.VoucherType_SalesReturn Then
            ' Sales returns are filled by ID together with the voucher type. This branch leaves
            ' tx_invoiceno and the caption as they were.
            Invoice_detailsTableAdapter.FillByVoucherType(Me.DataSet_invoice.invoice_details, Tx_invoiceID.Text, _invtype)
            __reportTitle = "SALES RETURN"
        End If

        ' The titles set below replace the ones above for purchases and invoices, so those end as
        ' "// CREDIT" or "// CASH" variants. A quotation keeps "QUOTATION" either way, and a sales
        ' return is not touched, so it keeps "SALES RETURN".
        txtfiller()
        ' show cash if credit memo is not cutomres credit
        If CheckBox_creditMemo.Checked = True Then
            If _invtype = Class_vouchers.VoucherType_purchase Then

                __reportTitle = "PURCHASE // CREDIT"
            ElseIf _invtype = Class_vouchers.VoucherType_invoice Then
                __reportTitle = "TAX INVOICE // CREDIT"
            ElseIf _invtype = Class_vouchers.VoucherType_Quotation Then
                __reportTitle = "QUOTATION"

            End If

        Else
            If _invtype = Class_vouchers.VoucherType_purchase Then

                __reportTitle = "PURCHASE // CASH"

            ElseIf _invtype = Class_vouchers.VoucherType_invoice Then

                __reportTitle = "TAX INVOICE // CASH"
            ElseIf _invtype = Class_vouchers.VoucherType_Quotation Then

                __reportTitle = "QUOTATION"

            End If

        End If

        ' Null itemyear values are replaced with 0, so later reads of that column in the report
        ' data get a number instead of DBNull.
        Dim _rowcount As Integer = Me.DataSet_invoice.invoice_details.Rows.Count
        For i As Integer = 0 To _rowcount - 1
            If IsDBNull(Me.DataSet_invoice.invoice_details.Rows(i).Item("itemyear")) = True Then
                Me.DataSet_invoice.invoice_details.Rows(i).Item("itemyear") = 0
            End If

        Next


        ' The subtotal is accumulated as text inside the loop below, so it must start from 0.
        ' Otherwise an earlier run's formatted value would be added again.
        Tx_subTotal.Text = 0
        Tx_Total.Text = 0
     

        ' HasAnyImei ends True if at least one grid row has a non-blank IMEI cell. Any exception
        ' from the late-bound Trim, such as one on a Nothing value, is swallowed and leaves the
        ' flag unchanged.
        HasAnyImei = False
        For i As Integer = 0 To (DataGridView1.Rows.Count - 1)

            If IsDBNull(DataGridView1.Rows(i).Cells(_column_imei01.Name).Value) = False Then
                Try
                    If DataGridView1.Rows(i).Cells(_column_imei01.Name).Value.Trim.Length > 0 Then
                        HasAnyImei = True
                    End If
                Catch ex As Exception

                End Try


            End If

          
            ' Sort numbers are rewritten from grid position on each run, starting at 1.
            DataGridView1.Rows(i).Cells(Sortno_Column.Name).Value = i + 1
            If IsDBNull(DataGridView1.Rows(i).Cells(Qty_Column.Name).Value) = False And
            IsDBNull(DataGridView1.Rows(i).Cells(Price_Column.Name).Value) = False Then
                Dim itemTotal As Decimal = 0
                ' The discount is taken once from the whole line, not per unit. For example, qty 3
                ' at price 10.50 with discount 1 gives 30.50, and an empty discount counts as 0.
                itemTotal = DataGridView1.Rows(i).Cells(Qty_Column.Name).Value * _
                DataGridView1.Rows(i).Cells(Price_Column.Name).Value - _
                IIf(IsDBNull(DataGridView1.Rows(i).Cells(Discount_Column.Name).Value), 0, DataGridView1.Rows(i).Cells(Discount_Column.Name).Value)

                DataGridView1.Rows(i).Cells(Total_Column.Name).Value = itemTotal

                Else
                    ' A row missing quantity or price is given a total of 0, so the Decimal.Parse
                    ' below always has a value to add.
                    DataGridView1.Rows(i).Cells(Total_Column.Name).Value = 0


            End If


            ' The cell value is converted to text and parsed back, so the running subtotal stays a
            ' plain decimal string until it is formatted after the loop.
            Me.Tx_subTotal.Text = Decimal.Parse(Me.Tx_subTotal.Text) + Decimal.Parse(Me.DataGridView1.Rows(i).Cells(Total_Column.Name).Value)
        Next
        selectRDLC()

        ' Tx_Total held a formatted amount with a currency symbol from the last run, so it is
        ' cleared before the new total is built.
        Tx_Total.Text = 0

        ' Total = subtotal + extra + tax − discount. For example, 100 + 5 + 15 − 10 = 110. Each of
        ' the four boxes must hold parseable text, or Decimal.Parse throws.
        Me.Tx_Total.Text = Decimal.Parse(Me.Tx_subTotal.Text) + _
       Decimal.Parse(Me.Tx_extra.Text) + _
       Decimal.Parse(Me.tx_taxAmount.Text) - _
       Decimal.Parse(Me.tx_discount.Text)
        If CheckBox_round.Checked = True Then
            ' Decimal.Round without a mode rounds halves to the even neighbour, so 110.5 becomes
            ' 110 and 111.5 becomes 112.
            Me.Tx_Total.Text = Decimal.Round(Decimal.Parse(Tx_Total.Text), 0)
        Else
            Me.Tx_Total.Text = Decimal.Round(Decimal.Parse(Tx_Total.Text), 2)
        End If

        ' FormatNumber always shows two decimals, so a total rounded to a whole number still
        ' appears as, for example, 110.00. The currency symbol for _CurrencyID is then appended.
        Me.Tx_Total.Text = FormatNumber(Tx_Total.Text, 2)
        Me.Tx_Total.Text = Tx_Total.Text.ToString & " " & Class_center.id2CurrencySymbol(Me._CurrencyID)
        Me.Tx_subTotal.Text = FormatNumber(Tx_subTotal.Text, 2)

      

        setParameter()
        GroupBox4.Visible = False
        ' Ticking this box enables the handlers that re-run Pre_print on each option change, so
        ' those handlers do nothing until the first full run.
        CheckBox_afterload.Checked = True
        setpageSize()
        reportzoom()
    End Sub
    ''' <summary>
    ''' Renders the report through the "Image" renderer as EMF, one stream per page, with the page
    ''' size and margins taken from the text boxes. It must run before Print, which replays the
    ''' pages from m_streams.
    ''' </summary>
    Private Sub Export(ByVal report As LocalReport)


        Dim _w As Integer = 0
        Dim _h As Integer = 0
        ' The size boxes hold millimetres, and these values become hundredths of an inch,
        ' truncated. For example, 148 mm gives 148/25.4×100 = 582.68, which becomes 582 and is
        ' written out as 5.82in.
        _w = Int(Decimal.Parse(Tx_p_width.Text) / 25.4 * 100)
        _h = Int(Decimal.Parse(Tx_p_height.Text) / 25.4 * 100)

        Dim _mr As Integer = 0
        Dim _ml As Integer = 0
        Dim _mt As Integer = 0
        Dim _mb As Integer = 0
        _mt = Int(Decimal.Parse(Tx_margin_top.Text) / 25.4 * 100)
        _mb = Int(Decimal.Parse(Tx_margin_bottom.Text) / 25.4 * 100)
        _ml = Int(Decimal.Parse(Tx_margin_left.Text) / 25.4 * 100)
        _mr = Int(Decimal.Parse(Tx_margin_right.Text) / 25.4 * 100)


        ' The inch values are formatted with the invariant culture, so the device info always uses
        ' a dot as the decimal separator, whatever the user's locale.
        Dim deviceInfo As String = "<DeviceInfo>" + _
        "  <OutputFormat>EMF</OutputFormat>" + _
        "  <PageWidth>" & (_w / 100).ToString(Globalization.CultureInfo.InvariantCulture) & "in</PageWidth>" + _
        "  <PageHeight>" & (_h / 100).ToString(Globalization.CultureInfo.InvariantCulture) & "in</PageHeight>" + _
        "  <MarginTop>" & (_mt / 100).ToString(Globalization.CultureInfo.InvariantCulture) & "in</MarginTop>" + _
        "  <MarginLeft>" & (_ml / 100).ToString(Globalization.CultureInfo.InvariantCulture) & "in</MarginLeft>" + _
        "  <MarginRight>" & (_mr / 100).ToString(Globalization.CultureInfo.InvariantCulture) & "in</MarginRight>" + _
        "  <MarginBottom>" & (_mb / 100).ToString(Globalization.CultureInfo.InvariantCulture) & "in</MarginBottom>" + _
        "</DeviceInfo>"
        Dim warnings As Warning()
        ' Streams from an earlier export are closed before the list is replaced, so their files
        ' are released.
        If m_streams IsNot Nothing Then
            For Each oldStream As Stream In m_streams
                oldStream.Close()
            Next
        End If
        m_streams = New List(Of Stream)()
        ' Render calls CreateStream once per page, and each call adds a stream to m_streams.
        report.Render("Image", deviceInfo, AddressOf CreateStream, warnings)
        For Each stream As Stream In m_streams
            ' The streams are rewound so PrintPage01 can read each metafile from its start.
            stream.Position = 0
        Next
    End Sub
    ''' <summary>
    ''' Draws the page at m_currentPageIndex, stretched to the whole page bounds, then advances the
    ''' index. HasMorePages stays True until every rendered stream has been printed. The index must
    ''' be 0 before printing starts, and Button1_Click does that.
    ''' </summary>
    Private Sub PrintPage01(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

        Using pageImage As New Metafile(m_streams(m_currentPageIndex))
            ev.Graphics.DrawImage(pageImage, ev.PageBounds)
        End Using

        m_currentPageIndex += 1

        ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
    End Sub
    ''' <summary>
    ''' Replays the pages rendered by Export. A new PrintDocument takes the printer and page
    ''' settings that setpageSize stored on PrintDocument1 and uses PrintPage01 to draw them.
    ''' </summary>
    Private Sub Print()

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        If m_streams Is Nothing Or m_streams.Count = 0 Then
            Return
        End If
        Dim printDoc As New Printing.PrintDocument()
        printDoc.PrinterSettings = PrintDocument1.PrinterSettings
        printDoc.DefaultPageSettings = PrintDocument1.DefaultPageSettings
        AddHandler printDoc.PrintPage, AddressOf PrintPage01
        If CheckBox_preview.Checked = True Then


            PrintPreviewDialog1.Document = printDoc
            ' The preview window is sized to the primary screen's full bounds.
            PrintPreviewDialog1.SetDesktopBounds(0, 0, Screen.PrimaryScreen.Bounds.Width, Screen.PrimaryScreen.Bounds.Height)
            PrintPreviewDialog1.ShowDialog()

        Else
            ' printDoc is a new PrintDocument and is given the settings applied to
            ' PrintDocument1.
            printDoc.Print()

        End If

    End Sub
    ''' <summary>
    ''' Closes every page stream before the form is disposed. Setting the list to Nothing makes a
    ''' second call skip the loop.
    ''' </summary>
    Public Overloads Sub Dispose() Implements IDisposable.Dispose
        If m_streams IsNot Nothing Then
            For Each stream As Stream In m_streams
                stream.Close()
            Next
            m_streams = Nothing
        End If
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' The rendering callback. It opens a file named from the page name and extension in the
    ''' current directory. FileMode.Create creates the file, or truncates it if it already exists.
    ''' The stream is recorded in m_streams so Export can rewind it and Dispose can close it.
    ''' </summary>
    Private Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As System.Text.Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As System.IO.Stream
        Dim stream As Stream = Nothing


        If File.Exists(name + "." + fileNameExtension) Then
            'Replace

            stream = New FileStream(name + "." + fileNameExtension, FileMode.Create)

        Else
            stream = New FileStream(name + "." + fileNameExtension, FileMode.Create)


        End If

        m_streams.Add(stream)
        Return stream
    End Function

    ''' <summary>
    ''' Refreshes the report with the current layout and page settings and opens the viewer's own
    ''' print dialog. It then renders the report to image bytes at a fixed 8.5 by 11 inch page with
    ''' no margins and prints that image through PrintDocument1.
    ''' </summary>
    Public Sub Bt_print_onScreen_Click(sender As Object, e As System.EventArgs) Handles Bt_print_onScreen.Click
        selectRDLC()
        setpageSize()
        ReportViewer1.RefreshReport()
        ReportViewer1.PrintDialog()

        ' This RDLC will render a page size of 8.5in wide by 11in height.

        Dim deviceinfo As [String] = "<DeviceInfo>" + _
         "<OutputFormat>EMF</OutputFormat>" + _
         "<PageWidth>8.5in</PageWidth>" + _
         "<PageHeight>11in</PageHeight>" + _
         "<MarginTop>0in</MarginTop>" + _
         "<MarginLeft>0in</MarginLeft>" + _
         "<MarginRight>0in</MarginRight>" + _
         "<MarginBottom>0.0in</MarginBottom>" + _
         "</DeviceInfo>"

        'Generate a report as an array of bytes
        Dim bytes As Byte() = ReportViewer1.LocalReport.Render("Image", deviceinfo)
        'Convert the array of bytes to an Image object
        Dim s As New System.Drawing.ImageConverter
        ' ImageConverter turns the byte array into an Image. PrintDocument1_PrintPage then draws
        ' it.
        _invimage = s.ConvertFrom(bytes)


        'Print document
        PrintDocument1.Print()
    End Sub
    ''' <summary>
    ''' The printable area is worked out from PrintDocument1's paper size and margins, in hundredths
    ''' of an inch. For example, a 582 by 826 page with 7 on the left and right and 0 on the top and
    ''' bottom gives a 568 by 826 area at (7, 0). The image is stretched to fill that area.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim _h As Int32 = 0
        Dim _w As Int32 = 0
        Dim _x As Int32 = 0
        Dim _y As Int32 = 0

        With PrintDocument1.DefaultPageSettings
            _h = .PaperSize.Height - .Margins.Top - .Margins.Bottom

            _w = .PaperSize.Width - .Margins.Left - .Margins.Right

            _x = PrintDocument1.DefaultPageSettings.Margins.Left
            _y = PrintDocument1.DefaultPageSettings.Margins.Top
        End With


        ' The swap comes before the frame is drawn, so the frame and the image use the same width
        ' and height.
        If PrintDocument1.DefaultPageSettings.Landscape Then

            Dim _ht As Integer
            _ht = _h
            _h = _w
            _w = _ht

        End If
        e.Graphics.DrawRectangle(Pens.Blue, New Rectangle(_x, _y, _w, _h))
        ' HasMorePages is never set here, so this path always prints a single page.
        e.Graphics.DrawImage(_invimage, _x, _y, _w, _h) 

    End Sub

    ''' <summary>
    ''' Forces a fixed 100 percent zoom and redraws the report.
    ''' </summary>
    Public Sub reportzoom()
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        ReportViewer1.ZoomPercent = 100
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub Button3_Click(sender As Object, e As System.EventArgs) Handles Button3.Click

        Dim extensions() As RenderingExtension = ReportViewer1.LocalReport.ListRenderingExtensions
        Dim ext As RenderingExtension = Nothing
        ' The extension is chosen by its position in the order that ListRenderingExtensions
        ' returns.
        ext = extensions(3) ' 3 = image
        ReportViewer1.ExportDialog(ext)


    End Sub

    Private Sub Button6_Click(sender As Object, e As System.EventArgs)
        reportzoom()
    End Sub

    Public Sub sendParameterToReportrlds()
    End Sub
    ''' <summary>
    ''' Selects the first list entry whose trimmed text equals the trimmed name. If nothing matches
    ''' and no entry was selected before, the first entry is selected. If nothing matches but an
    ''' earlier selection exists, that selection stays.
    ''' </summary>
    Sub selectprinter(printername As String)
        For i As Integer = 0 To ComboBox_printerList.Items.Count - 1
            If ComboBox_printerList.Items.Item(i).ToString.Trim = printername.Trim Then
                ComboBox_printerList.SelectedIndex = i
                Exit For
            End If
        Next
        If ComboBox_printerList.SelectedIndex = -1 Then
            ComboBox_printerList.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Reacts to a new paper size choice. The page and side-margin boxes are first reset to
    ''' defaults, then set again for the chosen index. Top and bottom margins are left as they are.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Dim pd As New PrintDocument
        Tx_p_width.Text = 148
        Tx_p_height.Text = 210
        Tx_margin_left.Text = 0
        Tx_margin_right.Text = 0

        ' _printer starts as the chosen paper-size item's text. Each branch passes it to
        ' seting01_printerofPsize in a different argument position, and whatever it holds
        ' afterwards is matched against the printer list.
        Dim _printer As String = ComboBox2.SelectedItem.ToString

        GroupBox_colors.Visible = True
        ' The chosen paper-size index is stored before the branch runs.
        Class_center.Save_to_seting01_papersize_inv(ComboBox2.SelectedIndex)

        If ComboBox2.SelectedIndex = 0 Then

            ' Index 0 is 148 by 210 mm with 2 mm side margins. _printer is passed as the first
            ' argument.
            Tx_p_width.Text = 148
            Tx_p_height.Text = 210
            Tx_margin_left.Text = 2
            Tx_margin_right.Text = 2
            Dim _a5printer_s As String = ""
            Dim _letter_printer_s As String = ""
            Dim ThermalPrinter_s As String = ""
            Class_center.seting01_printerofPsize(_printer, _
                                    _a5printer_s, _letter_printer_s, ThermalPrinter_s)


        ElseIf ComboBox2.SelectedIndex = 1 Then

            ' Index 1 is 210 by 280 mm with no side margins. _printer is passed as the second
            ' argument.
            Tx_p_width.Text = 210
            Tx_p_height.Text = 280

            Tx_margin_left.Text = 0
            Tx_margin_right.Text = 0
            Dim ThermalPrinter_s As String = ""
            Dim letter_printer_s As String = ""
            Dim a5printer_s As String = ""

            Class_center.seting01_printerofPsize(ThermalPrinter_s, _
                                    _printer, letter_printer_s, a5printer_s)

        ElseIf ComboBox2.SelectedIndex = 2 Then

            ' Index 2 uses the same size as index 1 but with a 5 mm left margin. _printer is
            ' passed as the third argument.
            Tx_p_width.Text = 210
            Tx_p_height.Text = 280
            Tx_margin_left.Text = 5
            Tx_margin_right.Text = 0

            Dim _letter_printer_s As String = ""
            Dim _a5printer_s As String = ""
            Dim _ThermalPrinter_s As String = ""
            Class_center.seting01_printerofPsize(_a5printer_s, _letter_printer_s, _
                                    _printer, _ThermalPrinter_s)

        ElseIf ComboBox2.SelectedIndex = 3 Then
            ' Index 3 is a narrow 72 by 300 mm page. It hides the colour options and passes
            ' _printer as the fourth argument.
            Tx_p_width.Text = 72
            Tx_p_height.Text = 300
            Tx_margin_left.Text = 0
            Tx_margin_right.Text = 0
            GroupBox_colors.Visible = False
            Dim _ThermalPrinter_s As String = ""
            Dim letter_printer_s As String = ""
            Dim a5printer_s As String = ""
            Class_center.seting01_printerofPsize(_ThermalPrinter_s, _
                                   letter_printer_s, _
                                   a5printer_s, _printer)


        End If


        selectprinter(_printer)
        If Me.CheckBox_afterload.Checked = True Then
            Pre_print()
        End If

    End Sub

    ''' <summary>
    ''' Builds one PageSettings from the form's controls and applies it to both ReportViewer1 and
    ''' PrintDocument1. Print and PrintDocument1_PrintPage read their sizes from PrintDocument1
    ''' afterwards.
    ''' </summary>
    Public Sub setpageSize()
        Dim ps As New PageSettings()
        Dim pd As New PrinterSettings

        ' Orientation index 0 means portrait, and any other index means landscape. The paper size
        ' below always keeps the width and height as entered, which is why
        ' PrintDocument1_PrintPage swaps them for landscape.
        If ComboBox_orientation.SelectedIndex = 0 Then

            ps.Landscape = False
        Else
            ps.Landscape = True
        End If

        Dim _w As Integer = 0
        Dim _h As Integer = 0
        _w = Int(Decimal.Parse(Tx_p_width.Text) / 25.4 * 100)
        _h = Int(Decimal.Parse(Tx_p_height.Text) / 25.4 * 100)

        Dim _mr As Integer = 0
        Dim _ml As Integer = 0
        Dim _mt As Integer = 0
        Dim _mb As Integer = 0
        _mt = Int(Decimal.Parse(Tx_margin_top.Text) / 25.4 * 100)
        _mb = Int(Decimal.Parse(Tx_margin_bottom.Text) / 25.4 * 100)
        _ml = Int(Decimal.Parse(Tx_margin_left.Text) / 25.4 * 100)
        _mr = Int(Decimal.Parse(Tx_margin_right.Text) / 25.4 * 100)

        ' The printer name and copy count are applied only when a printer entry is selected and
        ' has non-blank text. The copy count must parse as an integer.
        If ComboBox_printerList.SelectedIndex > -1 And ComboBox_printerList.Text.Trim.Length > 0 Then

            pd.PrinterName = ComboBox_printerList.Text
            pd.Copies = Integer.Parse(ComboBox_PrintQty.Text)
            ps.PrinterSettings = pd

        End If

        selectRDLC()


        ' The paper size is named after ComboBox1's text, and its dimensions are the truncated
        ' hundredths of an inch worked out above.
        ps.PaperSize = New PaperSize(ComboBox1.Text, _w, _h)
        ' Set, not read back: Mono's PageSettings getters throw while no printer is installed.
        ps.Margins = New Margins(_ml, _mr, _mt, _mb)
        ReportViewer1.PrinterSettings.DefaultPageSettings.PaperSize = New PaperSize(ComboBox1.Text, _w, _h)
        ReportViewer1.PrinterSettings = ps.PrinterSettings
        ReportViewer1.SetPageSettings(ps)
        reportzoom()

        PrintDocument1.PrinterSettings = ps.PrinterSettings
        PrintDocument1.DefaultPageSettings = ps
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

        ReportViewer1.LocalReport.Refresh()
    End Sub

    ''' <summary>
    ''' Applies the selected printer to both the viewer and PrintDocument1 and then rebuilds the
    ''' preview. Pre_print calls setpageSize, which builds fresh PrinterSettings from the list
    ''' again.
    ''' </summary>
    Private Sub ComboBox_printerList_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox_printerList.SelectedIndexChanged
        If ComboBox_printerList.SelectedIndex > -1 Then
            If ComboBox_printerList.Text.Trim.Length > 0 Then
                ReportViewer1.PrinterSettings.PrinterName = ComboBox_printerList.Text
                PrintDocument1.PrinterSettings.PrinterName = ComboBox_printerList.Text
            End If

            If CheckBox_afterload.Checked = True Then
                Pre_print()
            End If

        End If
    End Sub

    Private Sub ComboBox_orientation_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox_orientation.SelectedIndexChanged
        If CheckBox_afterload.Checked = True Then
            Pre_print()
        End If
    End Sub

    Private Sub Tx_margin_left_TextChanged(sender As Object, e As System.EventArgs) Handles Tx_margin_left.TextChanged

    End Sub

    Private Sub CheckBox_round_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBox_round.CheckedChanged
        If CheckBox_afterload.Checked = True Then
            Pre_print()
        End If
    End Sub


    ''' <summary>
    ''' The order matters here: the layout is selected first, then Export renders the pages, the
    ''' page index is reset to 0, and Print replays the pages from the start.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click
        selectRDLC()
        Export(ReportViewer1.LocalReport)
        m_currentPageIndex = 0
        Print()
    End Sub

    Private Sub CheckBox_IMEI_SERIAL_PRINT_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBox_IMEI_SERIAL_PRINT.CheckedChanged
        If CheckBox_afterload.Checked = True Then
            Pre_print()
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As System.EventArgs) Handles Button4.Click
        Pre_print()
    End Sub

    Private Sub Button6_Click_1(sender As Object, e As System.EventArgs) Handles Button6.Click

        selectRDLC()
        setpageSize()
        reportzoom()
    End Sub

    Private Sub CheckBox_logo_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBox_logo.CheckedChanged


    End Sub

    ''' <summary>
    ''' Saves which item fields are printed. The two calls differ only in the last argument, which
    ''' is 1 when item images are ticked and 0 otherwise. A message appears only when the save
    ''' reports success.
    ''' </summary>
    Public Sub update_Printtext()
        If CheckBox_item_Image.Checked = True Then
            If Class_center.UpdateSetting01_printTexts(CheckBox_item_ID.Checked, CheckBox_item_color.Checked, CheckBox_item_country.Checked, CheckBox_Item_comments.Checked, CheckBox_item_category.Checked, 1) = True Then
                MsgBox("Selected items for print have been saved")
            End If

        Else
            If Class_center.UpdateSetting01_printTexts(CheckBox_item_ID.Checked, CheckBox_item_color.Checked, CheckBox_item_country.Checked, CheckBox_Item_comments.Checked, CheckBox_item_category.Checked, 0) = True Then
                MsgBox("Selected items for print have been saved")
            End If

        End If

    End Sub

    Private Sub Button_refresh_printtext_Click(sender As Object, e As System.EventArgs) Handles Button_refresh_printtext.Click
        update_Printtext()
        ' The settings are saved before the preview is rebuilt.
        Pre_print()
    End Sub

    ''' <summary>
    ''' The dialog's result is not checked, so Cancel applies whatever colour the dialog already
    ''' held.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As System.EventArgs) Handles Button8.Click
        ColorDialog1.ShowDialog()
        TextBox_header_color.ForeColor = ColorDialog1.Color
        colorfiller2()
        Pre_print()

    End Sub
    ''' <summary>
    ''' A known colour is written by name, for example "Red". Any other colour's Name is eight ARGB
    ''' hex digits, for example "ff336699". Substring(2, 6) drops the alpha pair, which gives
    ''' "#336699".
    ''' </summary>
    Public Sub colorfiller()
        If TextBox_header_color.BackColor.IsKnownColor = True Then
            TextBox_color_header.Text = TextBox_header_color.BackColor.Name.ToString
        Else
            TextBox_color_header.Text = TextBox_header_color.BackColor.Name.ToString
            TextBox_color_header.Text = "#" & TextBox_color_header.Text.Substring(2, 6)
        End If


    End Sub
    ''' <summary>
    ''' Does the same as colorfiller, but for the header text colour instead of its background.
    ''' </summary>
    Public Sub colorfiller2()
        If TextBox_header_color.ForeColor.IsKnownColor = True Then
            TextBox_header_forecolor.Text = TextBox_header_color.ForeColor.Name.ToString
        Else
            TextBox_header_forecolor.Text = TextBox_header_color.ForeColor.Name.ToString
            TextBox_header_forecolor.Text = "#" & TextBox_header_forecolor.Text.Substring(2, 6)
        End If


    End Sub

    Private Sub Button9_Click(sender As Object, e As System.EventArgs) Handles Button9.Click
        ColorDialog1.ShowDialog()
        TextBox_header_color.BackColor = ColorDialog1.Color
        colorfiller()

        Pre_print()
    End Sub

    Private Sub Button10_Click(sender As Object, e As System.EventArgs) Handles Button10.Click
        ColorDialog1.ShowDialog()
        TextBox_rows_color.ForeColor = ColorDialog1.Color
    End Sub

    Private Sub Button11_Click(sender As Object, e As System.EventArgs) Handles Button11.Click
        ColorDialog1.ShowDialog()
        TextBox_rows_color.BackColor = ColorDialog1.Color
    End Sub

    ''' <summary>
    ''' Loads the stored header colours into the two text boxes and parses them with
    ''' ColorTranslator.FromHtml, which accepts both names and "#rrggbb" forms. The second
    ''' assignment leaves ColorDialog1 holding the text colour.
    ''' </summary>
    Public Sub readcolor()

        Class_center.seting01_printcolors(TextBox_header_forecolor.Text, TextBox_color_header.Text)

        Dim temp_col_header As Color = System.Drawing.ColorTranslator.FromHtml(TextBox_color_header.Text)
        Dim temp_forecolor_header As Color = System.Drawing.ColorTranslator.FromHtml(TextBox_header_forecolor.Text)
        ColorDialog1.Color = temp_col_header
        ColorDialog1.Color = temp_forecolor_header

    End Sub
    ''' <summary>
    ''' Stores the two colour strings exactly as they appear in the text boxes.
    ''' </summary>
    Private Sub Button_savecolor_Click(sender As Object, e As System.EventArgs) Handles Button_savecolor.Click
        If Class_center.UpdateSetting01_Color(TextBox_header_forecolor.Text, TextBox_color_header.Text) = True Then
            MsgBox("Selected color has been saved")
        End If
    End Sub

    Private Sub Label22_Click(sender As Object, e As System.EventArgs) Handles Label22.Click

    End Sub

    Private Sub CheckBox_item_category_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBox_item_category.CheckedChanged

    End Sub

    Private Sub Button12_Click(sender As Object, e As System.EventArgs)


    End Sub

    Private Sub Button7_Click(sender As Object, e As System.EventArgs) Handles Button7.Click
        ' Sends a fixed test message through Class_clients.sendEmail. Nothing from the voucher is
        ' included.
        Class_clients.sendEmail("test subject", "salam", "test@sender.example", "recipient@mail.example")

    End Sub

    Private Sub bt_color_header_Click(sender As Object, e As System.EventArgs) Handles bt_color_header.Click

        ColorDialog1.ShowDialog()
        ' For a colour that is not a named one, all eight ARGB digits are kept. For example,
        ' ff336699 becomes "#ff336699", while colorfiller would write "#336699".
        If ColorDialog1.Color.IsKnownColor = True Then
            TextBox_color_header.Text = ColorDialog1.Color.Name.ToString
        Else
            TextBox_color_header.Text = "#" & ColorDialog1.Color.Name.ToString


        End If
    End Sub
End Class
