' Items, invoice settings, the printed invoice, the warehousing report and the exports (statement of account to PDF,
' translations to .xlsx), each through its form's own handlers as a user works them.
Imports System.IO
Imports System.Reflection

Public Class ReportTests

    ''' <summary>
    ''' Takes the next free item id and derives the code, model and barcode from it ("C" &amp; id
    ''' and so on), so items made in one test never clash. The three prices passed are half, all and
    ''' half the sales price: 100 gives 50, 100, 50. The save is asserted, so a failed save stops
    ''' the test here.
    ''' </summary>
    Private Shared Function NewItem(name As String, salesPrice As Decimal) As Integer
        Dim id As Integer = Class_center.LastIDforItems()
        Assert.True(Class_center.SaveNewItems(id, "C" & id, name, "M" & id, "Brand", "BC" & id, "", Nothing, "", "", "", False, "", False, salesPrice / 2, salesPrice, salesPrice / 2))
        Return id
    End Function

    Private Shared Function NewCustomer(name As String) As Integer
        ' The client record and its ledger account share the id from LastIDforAccounts, both under
        ' 11000. The account is added as a customer account, which is what the invoice and
        ' statement forms look up by this id. Both saves must succeed.
        Dim id As Integer = Class_center.LastIDforAccounts()
        Assert.True(Class_clients.Save_CLient(11000, 1, 0, id, name, "", "", False, False, 0, "", "555-0101", "", "", "", "", "", "Main St 1", "", "", "", "", "", "", Nothing, 0, ""))
        Assert.True(Class_center.AddAccounts(id, name, 11000, 2, 1, "", Class_vouchers.Type_details_account_customer, False))
        Return id
    End Function

    ''' <summary>Saves a voucher of type vtype (on credit) for the customer with lines (item, qty, price) as the document forms do.</summary>
    Private Shared Function PostVoucher(vtype As Integer, customer As Integer, name As String, ParamArray lines() As Decimal) As Integer
        ' The lines are flat triples of (item, qty, price), so i steps by 3 and the row number is
        ' i \ 3 + 1. For phone, 2, 100, cover, 4, 7.5 the rows are 1 and 2 and the total is 2*100
        ' + 4*7.5 = 230. That total goes into the header, together with the 11.5 passed there.
        Dim id As Integer = Class_center.LastIDforJournalEntry()
        Dim total As Decimal = 0
        For i As Integer = 0 To lines.Length - 1 Step 3
            Assert.True(Class_invoices.PostNewInvoice_rows(Today, id, vtype, id, i \ 3 + 1, CInt(lines(i)), lines(i + 1), lines(i + 2), Class_center.ItemID_to_name(CInt(lines(i))),
                                                           "", 0, 1, "", "", 0, False, 0, Today, Today, 0, 1, Nothing))
            total += lines(i + 1) * lines(i + 2)
        Next
        Assert.True(Class_invoices.PostNewInvoice(id, name, 1, vtype, Today, "", "INV" & id, "", "", customer, "", 1, "", name, 11.5D, 0, 0, "", 0, 0, 0, "", "", 0, 0, "", "", "", 0, total))
        Return id
    End Function


    ''' <summary>The text of a PDF's pages (pdftotext).</summary>
    Private Shared Function PdfText(file As String) As String
        ' Runs pdftotext with -layout, sending its output to stdout ("-"). Stdout is read to the
        ' end before WaitForExit, since waiting first could block on a full pipe. The exit code is
        ' asserted so that an unreadable PDF fails loudly instead of giving empty text.
        Using p = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & file & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim s = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
            Return s
        End Using
    End Function

    ''' <summary>What the report viewer prints: its report as PDF, read back as text.</summary>
    Private Shared Function ReportText(v As Microsoft.Reporting.WinForms.ReportViewer) As String
        ' Renders the viewer's current LocalReport to PDF bytes and reads them back as text. The
        ' tests then search that text for the "name = value" lines of report parameters and for
        ' row text.
        Dim file As String = TempFile("report.pdf")
        IO.File.WriteAllBytes(file, v.LocalReport.Render("PDF", Nothing))
        Return PdfText(file)
    End Function

    Private Shared Function TempFile(name As String) As String
        ' Each call makes a fresh folder named with a GUID, so fixed names like "report.pdf" never
        ' collide between calls or tests. The folder is left in place.
        Dim d = Path.Combine(Path.GetTempPath(), "treports-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return Path.Combine(d, name)
    End Function

    <Fact>
    Public Sub Form_goods_finds_an_item_edits_it_and_saves_its_serials()
        TestDb.NewBook()
        NewItem("Cover", 7.5D)
        Dim phone As Integer = NewItem("Phone", 100)
        ' A purchased unit sold on an invoice, stored as the purchase saves it.
        Class_center.Save_SerialNoforItemID(phone, "", 1, "350000000000009", "", "", "", phone, False, 90, 0, 0, "INV-4", "PUR-7", 4, 7)
        Using d As New Dialogs(), f As New Form_goods()
            f.Show()
            ' The name filter "pho" leaves one of the two items, since Cover does not match.
            f.TextBox_filter_name.Text = "pho"
            Assert.Equal(1, f.ItemsBindingSource.Count)
            ' Clicking the edit cell of the only row loads that item into the edit boxes, which
            ' the id check confirms.
            Click(f.DataGridView1, f.Column_Edit, 0)
            Assert.Equal(phone.ToString, f.TX_itemID.Text)
            f.TX_Name.Text = "Phone X"
            f.tx_SalesPrice.Text = "120"
            f.Button6.PerformClick()
            f.Tx_serialNo.Text = "SN-1"
            f.TX_imei.Text = "350000000000001"
            f.Button1.PerformClick()
            f.Button_saveSerials.PerformClick()
            Assert.Contains("Serial numbers / IMEI of item: Phone X have been saved", d.Texts)
            f.Bt_update.PerformClick()
            Assert.Contains("Saved", d.Texts)
        End Using
        ' Trim and rtrim strip the padding of the stored text values before comparing.
        Assert.Equal("Phone X", TestDb.Scalar("select name from items where id = @i", "@i", phone).ToString.Trim)
        Assert.Equal(120D, CDec(TestDb.Scalar("select LastSalesPrice from items where id = @i", "@i", phone)))
        Assert.Equal("350000000000001", TestDb.Scalar("select imei from serials where itemid = @i and serialno = 'SN-1'", "@i", phone).ToString.Trim)
        ' There are two serials: the stored one and SN-1 added through the form.
        Assert.Equal(2, CInt(TestDb.Scalar("select count(*) from serials where itemid = @i", "@i", phone)))
        Assert.Equal("INV-4 PUR-7 4 7", TestDb.Scalar("select concat(rtrim(invno), ' ', rtrim(purno), ' ', InvID, ' ', purID) from serials where imei = '350000000000009'").ToString)
    End Sub

    ' The item labels come out on their 2in x 1in paper (144 x 72 points).
    <Fact>
    Public Sub Item_labels_print_on_their_2in_by_1in_paper()
        TestDb.NewBook()
        NewItem("Phone", 100)
        Using d As New Dialogs(), f As New Form_items_barcodes_print()
            f.Show()
            ' The raw PDF bytes are searched as ASCII, because the page box is not part of the
            ' extracted page text.
            Assert.Contains("/MediaBox [0 0 144 72]", Text.Encoding.ASCII.GetString(f.ReportViewer1.LocalReport.Render("PDF", Nothing)))
        End Using
    End Sub

    <Fact>
    Public Sub Invoice_settings_show_again_and_change_the_printed_invoice()
        TestDb.NewBook()
        Using d As New Dialogs(), f As New Form_invoice_header()
            f.Show()
            f.TextBox_sales_VATNo.Text = "VAT-778"
            f.TextBox_sales_VAT_Amount.Text = "5"
            f.RichTx_invoiceFooter.Text = "Goods once sold are not taken back"
            f.tx_smtp.Text = "127.0.0.1"
            f.Tx_smtp_port.Text = "2525"
            f.TX_EMAILaddress.Text = "shop@example.com"
            ' This is the form's own list, where index 1 is A5.
            f.ComboBox_printer_default_paper_size.SelectedIndex = 1   ' A5
            f.Button2.PerformClick()
            Assert.Contains("Setting of invoices for prints have been adjusted", d.Texts)
        End Using
        ' A second instance of the form reads the settings back from the book, proving they were
        ' stored and not just kept in the first form.
        Using f As New Form_invoice_header()
            f.Show()
            Assert.Equal("VAT-778", f.TextBox_sales_VATNo.Text)
            Assert.Equal("Goods once sold are not taken back", f.RichTx_invoiceFooter.Text)
            Assert.Equal("127.0.0.1", f.tx_smtp.Text)
            Assert.Equal("2525", f.Tx_smtp_port.Text)
            Assert.Equal(1, f.ComboBox_printer_default_paper_size.SelectedIndex)
        End Using
        ' The printed invoice reads the paper size as its own size list: 0 is A5.
        Assert.Equal(0, CInt(TestDb.Scalar("select print_size_invoice from setting01 where ID = 1")))
        ' An invoice rendered after saving must carry the new VAT number and footer as report
        ' parameters.
        Dim customer As Integer = NewCustomer("Acme Trading")
        Dim id As Integer = PostVoucher(Class_vouchers.VoucherType_invoice, customer, "Acme Trading", NewItem("Phone", 100), 1, 100)
        ' The invoice id and voucher type are set before Show, so they are in place when the form
        ' first shows and fills its boxes.
        Dim f2 As New Form_report_invoice()
        f2.Tx_invoiceID.Text = id
        f2.TextBox_voucherTypre.Text = Class_vouchers.VoucherType_invoice
        f2.Show()
        Dim text As String = ReportText(f2.ReportViewer1)
        f2.Close()
        Assert.Contains("para_vatno = VAT-778", text)
        Assert.Contains("para_footer = Goods once sold are not taken back", text)
    End Sub

    <Fact>
    Public Sub An_invoice_opens_in_Form_report_invoice_previews_and_exports()
        TestDb.NewBook()
        Dim customer As Integer = NewCustomer("Acme Trading")
        Dim phone As Integer = NewItem("Phone", 100), cover As Integer = NewItem("Cover", 7.5D)
        ' Two lines: 2 x 100 + 4 x 7.5 = 230. The 11.5 that PostVoucher passes in the header
        ' brings the form's total to 241.50.
        Dim id As Integer = PostVoucher(Class_vouchers.VoucherType_invoice, customer, "Acme Trading", phone, 2, 100, cover, 4, 7.5D)
        Dim file As String = TempFile("invoice.pdf")
        ' The save dialog is answered with the temp path, so the export writes there and PdfText
        ' can read it afterwards.
        Using d As New Dialogs(FileDialog(file, "Save"))
            Dim f As New Form_report_invoice()
            f.Tx_invoiceID.Text = id
            f.TextBox_voucherTypre.Text = Class_vouchers.VoucherType_invoice
            f.Show()
            Assert.Equal("Acme Trading", f.Tx_BuyerName.Text)
            Assert.StartsWith("241.50", f.Tx_Total.Text)
            f.Button_preview.PerformClick()
            ' The preview binds the invoice rows to the DataSet1 source as a BindingSource: one
            ' entry for each posted line.
            Dim rows = CType(f.ReportViewer1.LocalReport.DataSources.Single(Function(s) s.Name = "DataSet1").Value, BindingSource)
            Assert.Equal(2, rows.Count)
            f.Button3.PerformClick()
            f.Close()
        End Using
        Dim text As String = PdfText(file)
        Assert.Contains("para_title = TAX INVOICE // CREDIT", text)
        Assert.Contains("para_buyer = Acme Trading", text)
        Assert.Contains("para_total = 241.50", text)
        Assert.Contains("Phone", text)
        Assert.Contains("Cover", text)
    End Sub

    <Fact>
    Public Sub An_invoice_printed_from_its_print_button_comes_out_on_the_paper_set_in_the_form()
        TestDb.NewBook()
        Dim id As Integer = PostVoucher(Class_vouchers.VoucherType_invoice, NewCustomer("Acme Trading"), "Acme Trading", NewItem("Phone", 100), 1, 100)
        ' The CUPS PDF printer writes each job to ~/PDF.
        Dim dir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Files already in the folder are remembered, so the print job is the one new file that
        ' appears after the click.
        Dim before As New HashSet(Of String)(If(Directory.Exists(dir), Directory.GetFiles(dir), {}))
        Dim paper As Drawing.Printing.PaperSize
        Using f As New Form_report_invoice()
            f.Tx_invoiceID.Text = id
            f.TextBox_voucherTypre.Text = Class_vouchers.VoucherType_invoice
            f.Show()
            ' With preview off, the print button sends the invoice straight to the printer.
            f.CheckBox_preview.Checked = False
            f.Button1.PerformClick()
            ' The paper size is read after the click, once the form has set up the PrintDocument
            ' for this print.
            paper = f.PrintDocument1.DefaultPageSettings.PaperSize
        End Using
        Dim info As String = ""
        ' The job is written in the background. The loop polls every 300 ms for up to 30 s, and
        ' reruns pdfinfo until its output has a page size, which a file still being written may
        ' lack.
        Dim until As Date = Now.AddSeconds(30)
        While Not info.Contains("Page size") AndAlso Now < until
            Threading.Thread.Sleep(300)
            Dim pdf As String = If(Directory.Exists(dir), Directory.GetFiles(dir).FirstOrDefault(Function(x) Not before.Contains(x)), Nothing)
            If pdf IsNot Nothing Then
                Using p = Process.Start(New ProcessStartInfo("pdfinfo", """" & pdf & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                    info = p.StandardOutput.ReadToEnd()
                    p.WaitForExit()
                End Using
            End If
        End While
        Dim size = System.Text.RegularExpressions.Regex.Match(info, "Page size:\s+([\d.]+) x ([\d.]+)")
        Assert.True(size.Success, info)
        ' Points from hundredths of an inch.
        Assert.InRange(Val(size.Groups(1).Value), paper.Width * 0.72 - 1.5, paper.Width * 0.72 + 1.5)
        Assert.InRange(Val(size.Groups(2).Value), paper.Height * 0.72 - 1.5, paper.Height * 0.72 + 1.5)
    End Sub

    <Fact>
    Public Sub A_sales_return_prints_with_its_own_rows()
        TestDb.NewBook()
        Dim customer As Integer = NewCustomer("Acme Trading")
        Dim cover As Integer = NewItem("Cover", 7.5D)
        Dim id As Integer = PostVoucher(Class_vouchers.VoucherType_SalesReturn, customer, "Acme Trading", cover, 2, 7.5D)
        Dim f As New Form_report_invoice()
        f.Tx_invoiceID.Text = id
        f.TextBox_voucherTypre.Text = Class_vouchers.VoucherType_SalesReturn
        f.Show()
        Dim text As String = ReportText(f.ReportViewer1)
        f.Close()
        ' The rendered text shows the data set with its row count. One return line gives "(1)".
        Assert.Contains("DataSet1 (1)", text)
        Assert.Contains("para_buyer = Acme Trading", text)
        ' The return prints its number with a "Return No:" prefix on the header number "INV" & id
        ' that PostVoucher saved.
        Assert.Contains("para_invoiceno = Return No:INV" & id, text)
    End Sub

    <Fact>
    Public Sub Warehouse_report_lists_a_customers_goods_and_settles_a_row()
        TestDb.NewBook()
        Dim customer As Integer = NewCustomer("Acme Trading")
        Dim other As Integer = NewCustomer("Other Co")
        ' There are two records for the chosen customer and one for another, so the customer
        ' filter must show exactly two rows.
        For Each c In {customer, customer, other}
            Dim no As Integer = Class_center.LastIDforWarehousingNo()
            Assert.True(Class_center.PostNewWarehouse(no, c, "CONT" & no, 1, 10, Today.AddDays(-3), Now, 2, 0, 0, 0, "Boxes", Today, "", 1, "A1", 1, "admin", "", 0, 0,
                                                      False, False, True, False, 20, 0, 0, "", "", 0, "", 0))
        Next
        Using d As New Dialogs(), f As New Form_warehouse_report()
            f.Show()
            f.ComboBox_buyers.SelectedItem = "Acme Trading"
            Assert.Equal(customer.ToString, f.tx_buyerID.Text)
            Assert.Equal(2, f.DataGridView1.Rows.Count)
            Assert.Equal(160D, CDec(f.Tx_rent_total2.Text))             ' 2 rows x 10 sqft x 2 a day x 4 days (both end days, as the exit)
            ' Clicking the prepayment cell of the first row loads that record, and its number is
            ' kept to check in the table later.
            Click(f.DataGridView1, f.Column_prepayment, 0)
            Dim settled As String = f._gTx_recno.Text
            f.CheckBox_IsSettled.Checked = True
            f.Button6.PerformClick()
            ' Once one row is settled, the rent total falls from 160 to the other row's 80.
            Assert.Equal(80D, CDec(f.Tx_rent_total2.Text))
            f.CheckBox_NotSettled.Checked = True
            ' The not-settled filter leaves only the row that was not settled.
            Assert.Equal(1, f.DataGridView1.Rows.Count)
            Assert.True(CBool(TestDb.Scalar("select settled from warehouse where id = @i", "@i", CInt(settled))))
        End Using
    End Sub

    <Fact>
    Public Sub Statement_of_account_exports_to_PDF_with_its_rows()
        TestDb.NewBook()
        Dim customer As Integer = NewCustomer("Acme Trading")
        Dim vno As Integer = Class_center.LastIDforJournalEntry()
        ' A debit of 115 for an invoice and a credit of 40 for a cash receipt, on consecutive
        ' voucher numbers. The running balance is 115 - 40 = 75.
        Assert.True(Class_vouchers.insertvouchersdetails(1, 1, customer, "Acme Trading", "Invoice 7", 115D, 0, 1, 1, 1, "", vno, Today, 0, "", Class_vouchers.VoucherType_invoice, 115D, 0))
        Assert.True(Class_vouchers.insertvouchersdetails(1, 2, customer, "Acme Trading", "Paid in cash", 0, 40D, 1, 1, 1, "", vno + 1, Today, 0, "", Class_vouchers.VoucherType_Cash_Receive, 0, 40D))
        Dim file As String = TempFile("soa.pdf")
        Using d As New Dialogs(FileDialog(file, "Save")), f As New Form_acounts_statement()
            f.Show()
            f.ComboBox_buyers.SelectedItem = "Acme Trading"
            Assert.Equal(2, f.DataGridView1.Rows.Count)
            f.Button_export.PerformClick()
            Assert.Contains("Done!", d.Texts)
        End Using
        Dim text As String = PdfText(file)
        Assert.Contains("Statement of: Acme Trading", text)
        ' The invoice line's description comes out with a "Sales :: " prefix.
        Assert.Contains("Sales :: Invoice 7", text)
        Assert.Contains("Paid in cash", text)
        Assert.Contains("115.00", text)
        Assert.Contains("75.00", text)                                     ' the balance after the payment
    End Sub

    <Fact>
    Public Sub Translations_export_to_an_xlsx_with_the_same_cells()
        TestDb.NewBook()
        Assert.True(Class_center.AddTranslate("Invoice", "Rechnung", "Facture", "faktor", "fatura", "chalan", "fapiao"))
        Dim file As String = TempFile("translations.xlsx")
        Using d As New Dialogs(FileDialog(file, "Save")), f As New Form_translates()
            f.Show()
            Dim g = f.DataGridView1
            ' The book's seeded translations share the grid, so the row is found by its English
            ' text and not by position.
            Dim row As Integer = Enumerable.Range(0, g.Rows.Count).First(Function(r) CStr(g.Rows(r).Cells(f.Orgtexteng_Column.Index).Value).Trim = "Invoice")
            f.Button_export.PerformClick()
            Assert.Contains("Export Successful", d.Texts)
            Using book As New ClosedXML.Excel.XLWorkbook(file)
                Dim sheet = book.Worksheet(1)
                ' Grid column c is compared with sheet column c. Sheet row 1 holds the headers, so
                ' grid row r sits on sheet row r + 2.
                For c As Integer = 1 To g.ColumnCount - 1
                    Assert.Equal(g.Columns(c).HeaderText, sheet.Cell(1, c).GetString())
                    Assert.Equal(g.Rows(row).Cells(c).Value.ToString, sheet.Cell(row + 2, c).GetString())
                Next
                ' The sheet holds one header row plus one row per grid row: 10 grid rows end at
                ' sheet row 11.
                Assert.Equal(g.Rows.Count + 1, sheet.LastRowUsed().RowNumber())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub An_edited_invoice_prints_its_new_tax_and_the_buyer_s_account_name()
        TestDb.NewBook()
        Dim customer As Integer = NewCustomer("Acme Trading")
        For Each tax As Decimal In {4.5D, 5D}      ' saved, then edited and saved again as Form_sales saves: no name stored
            ' The header is deleted before each save, as an edit saves. The first pass has nothing
            ' to delete, and the second leaves only the header with tax 5.
            Class_invoices.DeleteInvoice_header(9, Class_vouchers.VoucherType_invoice, 0)
            ' An empty buyer name is saved, so the name the form shows must come from the
            ' customer's account.
            Assert.True(Class_invoices.PostNewInvoice(9, "", 1, Class_vouchers.VoucherType_invoice, Today, "", "INV-9", "", "", customer, "", 1, "", "", tax, 0, 0, "", 0, 0, 0, "", "", 0, 0, "", "", "", 0, 100))
        Next
        Dim f As New Form_report_invoice()
        f.Tx_invoiceID.Text = 9
        f.TextBox_voucherTypre.Text = Class_vouchers.VoucherType_invoice
        f.Show()
        ' The form shows the edited tax of 5, not the first 4.5.
        Assert.Equal(5D, CDec(f.tx_taxAmount.Text))
        Assert.Equal("Acme Trading", f.Tx_BuyerName.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub A_warehouse_receipt_prints_its_dates()
        TestDb.NewBook()
        Dim receipt As String = ""
        ' The callback gets the receipt window that the print button opens as a dialog. It renders
        ' the receipt and closes the window so that Bt_print can return.
        Using d As New Dialogs(Sub(dlg)
                                   receipt = ReportText(DirectCast(dlg, Form_wr_report01).ReportViewer1)
                                   dlg.Close()
                               End Sub), f As New Form_warehouse_input()
            f.Show()
            f.DateTimePicker1.Value = New Date(2026, 3, 4)
            f.Bt_print.PerformClick()
        End Using
        ' The expected date is formatted with ToLongDateString, the same way the report parameter
        ' is, so the check holds under any culture.
        Assert.Contains("DateTimePicker1 = " & New Date(2026, 3, 4).ToLongDateString(), receipt)
    End Sub

    <Fact>
    Public Sub A_gold_sample_s_packet_print_reaches_the_print_dialog()
        TestDb.NewBook()
        Dim shown As New List(Of String), reports As New List(Of String)
        Using d As New Dialogs(Sub(dlg)
                                   shown.Add(dlg.Text)
                                   ' The dialog is the print dialog titled "Print". The report is
                                   ' read from the default instance of Form_print_pakat that
                                   ' stands behind it.
                                   reports.Add(ReportText(talvovio.My.MyProject.Forms.Form_print_pakat.ReportViewer1))
                                   dlg.Close()
                               End Sub), f As New Form_Test()
            f.Show()
            f.Bt_new.PerformClick()
            f.Tx_Customer.Text = "Cash Customer"
            f.tx_customer_id.Text = "72001"
            f.Tx_MainWeight.Text = "12.5"
            f.Tx_SampleWeight.Text = "0.4"
            f.Bt_post.PerformClick()
            ' Printed once as saved, then again after the list tab has shown the date: each print asks again.
            For n As Integer = 1 To 2
                If n = 2 Then f.TabControl1.SelectedTab = f.TabPage2
                Click(f.DataGridView1, f.print_column, 0)
                ' Messages are pumped for up to 5 s until the nth print dialog has appeared.
                Dim until As Date = Now.AddSeconds(5)
                While shown.Count < n AndAlso Now < until
                    Application.DoEvents()
                End While
            Next
        End Using
        Assert.Equal({"Print", "Print"}, shown)
        Dim p As New Globalization.PersianCalendar()
        ' The expected date is the two-digit Persian year, then month and day: year 1404, month 7,
        ' day 5 give "04/07/05".
        Dim fdate As String = (p.GetYear(Now) Mod 100).ToString("00") & "/" & p.GetMonth(Now).ToString("00") & "/" & p.GetDayOfMonth(Now).ToString("00")
        Assert.All(reports, Sub(r) Assert.Contains("FDate_Parameter = " & fdate, r))
    End Sub
End Class
