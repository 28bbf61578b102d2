Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Partial Public Class Form_report_invoice
    Inherits System.Windows.Forms.Form

    ' The callers put the voucher id in Tx_invoiceID and its type (1 purchase, 2 invoice,
    ' 3 quotation, 4 sales return) in TextBox_voucherTypre before ShowDialog.
    Private Sub Form_report_invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Cleared at the start of every load, before the saved settings and the first Pre_print
        ' run.
        CheckBox_afterload.Checked = False
        ' Val reads only leading digits, so "2" gives 2 and empty or non-numeric text gives 0. The
        ' header query in txtfiller and the image fill in selectRDLC both use this type.
        _invtype = Val(TextBox_voucherTypre.Text)
        ' Cleared so that, when txtfiller finds no header and exits early, no number from a
        ' voucher shown earlier stays behind.
        _invoiceno = ""
        ComboBox_printerList.Items.Clear()
        For Each sPrinter As String In Printing.PrinterSettings.InstalledPrinters
            ComboBox_printerList.Items.Add(sPrinter)
        Next
        ' Set before readcolor and before any report is built, so
        ' ImagesTableAdapter.FillByVoucherID in selectRDLC reads the active company database.
        ImagesTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        readcolor()
        ' The saved paper size picks its printer and page through ComboBox2_SelectedIndexChanged.
        Dim r() As Object = ReadRow("select print_size_invoice, print_item_ID, print_item_color, print_item_country, print_item_comments, print_item_category, print_img_invoice from setting01 where ID = 1")
        If r IsNot Nothing Then
            ' A NULL setting counts as unchecked. AndAlso stops before r(1) is converted to
            ' Boolean when it is DBNull.
            CheckBox_item_ID.Checked = Not IsDBNull(r(1)) AndAlso r(1)
            CheckBox_item_color.Checked = Not IsDBNull(r(2)) AndAlso r(2)
            CheckBox_item_country.Checked = Not IsDBNull(r(3)) AndAlso r(3)
            CheckBox_Item_comments.Checked = Not IsDBNull(r(4)) AndAlso r(4)
            CheckBox_item_category.Checked = Not IsDBNull(r(5)) AndAlso r(5)
            ' Unlike the other flags, the image flag is compared with 1 rather than used directly
            ' as a Boolean.
            CheckBox_item_Image.Checked = Not IsDBNull(r(6)) AndAlso r(6) = 1
        End If
        Dim _size As Integer = 1
        ' Any saved size that is NULL or outside the list's index range falls back to 1, the
        ' second entry (A4 in selectRDLC's order). For example, a saved 5 with four sizes listed
        ' gives 1.
        If r IsNot Nothing AndAlso Not IsDBNull(r(0)) AndAlso r(0) >= 0 AndAlso r(0) < ComboBox2.Items.Count Then _size = r(0)
        ' With no printer installed, the size is left unselected, so its change handler never
        ' runs.
        If ComboBox_printerList.Items.Count > 0 Then
            ComboBox2.SelectedIndex = _size
        End If
        ' Runs after the check boxes and paper size are set, so it sees the saved choices.
        Pre_print()
    End Sub

    Private Sub Button_preview_Click(sender As Object, e As EventArgs) Handles Button_preview.Click
        ' Rebuilds with the current check boxes and size before the viewer redraws.
        Pre_print()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ' Fills the buyer, date, sales person, amounts and payment of the voucher from its header.
    Sub txtfiller()
        ' ReadRow returns only the first matching row. The id and type must both match, and
        ' deleted headers are skipped. The column order fixes the indexes used below: 9 to 15 are
        ' the amounts and 16 is customer_name.
        Dim r() As Object = ReadRow("select invno, date, fdate, clientID, clientName, deliveryAddress, BillingAddress, SalesPersonID, description, " _
                                    & "TaxAmount, DiscountAmount, ExtraAmount, CurrencyID, CashAmountt, CheckAmountt, ATMAmountt, customer_name " _
                                    & "from Invoice_header where id = @id and type = @type and deleted = 0", New SqlParameter("@id", Val(Tx_invoiceID.Text)), New SqlParameter("@type", _invtype))
        ' With no header, every field keeps whatever it showed before.
        If r Is Nothing Then Exit Sub
        For i As Integer = 0 To r.Length - 1
            ' NULL amounts (indexes 9 to 15) become 0 so the sums and text assignments below work.
            ' Every other NULL becomes "". For example, a NULL DiscountAmount at index 10 becomes
            ' 0.
            If IsDBNull(r(i)) Then r(i) = IIf(i >= 9 And i <= 15, 0, "")
        Next
        _invoiceno = r(0).ToString.Trim
        tx_voucherNo.Text = Tx_invoiceID.Text
        ' A date that cannot be read leaves the picker as it was.
        If IsDate(r(1)) Then DateTimePicker1.Value = r(1)
        Tx_FDate.Text = r(2).ToString.Trim
        tx_buyerID.Text = r(3).ToString
        ' clientName is used first, and customer_name only when clientName is blank.
        Tx_BuyerName.Text = IIf(r(4).ToString.Trim.Length > 0, r(4).ToString.Trim, r(16).ToString.Trim)
        ' The sales forms store no name with the invoice: the buyer's account names it then.
        If Tx_BuyerName.Text.Length = 0 Then Tx_BuyerName.Text = Class_center.IDtoaccName(Val(tx_buyerID.Text))
        Tx_deliveryAddress.Text = r(5).ToString.Trim
        Tx_Buyer_address.Text = r(6).ToString.Trim
        ' Phone and address lookups run only for a real account id. The phone always comes from
        ' the account; the address comes from the account only when the header has none.
        If Val(tx_buyerID.Text) > 0 Then
            Tx_Buyer_phone.Text = Class_clients.AccountID_to_phone_(Val(tx_buyerID.Text))
            If Tx_Buyer_address.Text.Length = 0 Then Tx_Buyer_address.Text = Class_clients.AccountID_to_address(Val(tx_buyerID.Text))
        End If
        tx_salesperson_id.Text = r(7).ToString
        ' A sales person id of 0 or blank gives an empty name.
        Tx_SalesPersonName.Text = IIf(Val(r(7).ToString) > 0, Class_center.ID2Salesperson(Val(r(7).ToString)), "")
        tx_comments.Text = r(8).ToString.Trim
        tx_taxAmount.Text = r(9)
        tx_discount.Text = r(10)
        Tx_extra.Text = r(11)
        _CurrencyID = Val(r(12).ToString)
        _cashAmount = r(13)
        _ChequeAmount = r(14)
        _ATMAmount = r(15)
        ' Nothing paid in cash, cheque or card: the voucher is on the buyer's credit.
        CheckBox_creditMemo.Checked = (_cashAmount + _ChequeAmount + _ATMAmount = 0)
        ' The caption depends on the voucher type. A type matching none of the four leaves
        ' tx_invoiceno unchanged.
        If _invtype = Class_vouchers.VoucherType_purchase Then
            tx_invoiceno.Text = "Purchase No:" & _invoiceno & " ID:" & Tx_invoiceID.Text
        ElseIf _invtype = Class_vouchers.VoucherType_invoice Then
            tx_invoiceno.Text = "Inovice No:" & _invoiceno & " ID:" & Tx_invoiceID.Text
        ElseIf _invtype = Class_vouchers.VoucherType_Quotation Then
            tx_invoiceno.Text = "QUOTATION No: " & _invoiceno & " ID:" & Tx_invoiceID.Text
        ElseIf _invtype = Class_vouchers.VoucherType_SalesReturn Then
            tx_invoiceno.Text = "Return No:" & _invoiceno & " ID:" & Tx_invoiceID.Text
        End If
    End Sub

    ' The report of the chosen paper size (ComboBox2: A5, A4, letter, 7 cm) with the voucher rows.
    Sub selectRDLC()
        ' Index 3 gives the 7 cm layout and index 0 the A5 layout. Indexes 1 and 2, and no
        ' selection, all use the A4 layout.
        If ComboBox2.SelectedIndex = 3 Then
            ReportViewer1.LocalReport.ReportEmbeddedResource = "talvovio.print_invoice_7cm.rdlc"
        ElseIf ComboBox2.SelectedIndex = 0 Then
            ReportViewer1.LocalReport.ReportEmbeddedResource = "talvovio.print_invoice_a5.rdlc"
        Else
            ReportViewer1.LocalReport.ReportEmbeddedResource = "talvovio.print_invoice_a4.rdlc"
        End If
        ReportViewer1.LocalReport.EnableExternalImages = True
        ' Cleared so that repeated calls do not add a second DataSet1 or DataSet2 source.
        ReportViewer1.LocalReport.DataSources.Clear()
        Dim rds As New ReportDataSource()
        rds.Name = "DataSet1"
        rds.Value = InvoicedetailsBindingSource
        ReportViewer1.LocalReport.DataSources.Add(rds)
        ' Images are loaded, and DataSet2 added, only when the image box is checked. Otherwise the
        ' report gets DataSet1 alone.
        If CheckBox_item_Image.Checked Then
            ImagesTableAdapter.FillByVoucherID(DataSet_image.images, Val(Tx_invoiceID.Text), _invtype)
            Dim rdsi As New ReportDataSource()
            rdsi.Name = "DataSet2"
            rdsi.Value = ImagesBindingSource
            ReportViewer1.LocalReport.DataSources.Add(rdsi)
        End If
    End Sub

    ' The header, buyer, totals and footer texts of the printed voucher.
    Sub setParameter()
        Dim _logo As String = ""
        Dim img As Image = Class_center.ActiveProfile_to_header_image()
        ' Without a checked logo box and a profile image, para_imagelogo stays "".
        If CheckBox_logo.Checked And img IsNot Nothing Then
            ' The header image is written to a fixed file under the user's application data
            ' folder. Each print overwrites it, and the report reads it through a file URL.
            _logo = Application.LocalUserAppDataPath & "\_invoice_header.png"
            img.Save(_logo, System.Drawing.Imaging.ImageFormat.Png)
            _logo = "file:///" & _logo
        End If
        ' Only the first row is read if several profiles are active. With no active profile, the
        ' footer stays "".
        Dim f() As Object = ReadRow("select invoice_footer, quotation_footer from profiles where isActive = 1")
        Dim _footer As String = ""
        ' Quotations get the quotation footer; every other type gets the invoice footer.
        If f IsNot Nothing Then _footer = IIf(_invtype = Class_vouchers.VoucherType_Quotation, f(1), f(0)).ToString
        Dim p As New List(Of ReportParameter) From {
            New ReportParameter("para_title", __reportTitle, True), New ReportParameter("para_invoiceno", tx_invoiceno.Text, True),
            New ReportParameter("para_date", DateTimePicker1.Value.ToString("yyyy-MM-dd") & " " & Tx_FDate.Text, True),
            New ReportParameter("para_buyer", Tx_BuyerName.Text, True), New ReportParameter("para_buyer_address", Tx_Buyer_address.Text, True),
            New ReportParameter("para_buyer_phone", Tx_Buyer_phone.Text, True), New ReportParameter("para_delivery", Tx_deliveryAddress.Text, True),
            New ReportParameter("para_salesperson", Tx_SalesPersonName.Text, True), New ReportParameter("para_comments", tx_comments.Text, True),
            New ReportParameter("para_subtotal", Tx_subTotal.Text, True), New ReportParameter("para_discount", tx_discount.Text, True),
            New ReportParameter("para_tax", tx_taxAmount.Text, True), New ReportParameter("para_extra", Tx_extra.Text, True),
            New ReportParameter("para_total", Tx_Total.Text, True), New ReportParameter("para_company", Class_center.ActiveProfile_to_name(), True),
            New ReportParameter("para_company_tel", Class_center.ActiveProfile_to_tel(), True), New ReportParameter("para_company_address", Class_center.ActiveProfile_to_OfficeAddress(), True),
            New ReportParameter("para_vatno", Class_center.ActiveProfile_to_vatno(), True), New ReportParameter("para_footer", _footer, True),
            New ReportParameter("para_imagelogo", _logo, True), New ReportParameter("para_header_color", TextBox_color_header.Text, True),
            New ReportParameter("para_header_forecolor", TextBox_header_forecolor.Text, True),
            New ReportParameter("para_imei", IIf(HasAnyImei And CheckBox_IMEI_SERIAL_PRINT.Checked, "1", "0"), True)}
        ' The parameters are set one at a time, in list order.
        For Each rp As ReportParameter In p
            ReportViewer1.LocalReport.SetParameters(rp)
        Next
    End Sub

    ''' <summary>
    ''' Each call opens its own connection to the active database. It returns the values of the
    ''' first row read, in select order, or Nothing when no row matches. The parameters are bound by
    ''' name into the SQL text.
    ''' </summary>
    Private Function ReadRow(ByVal _sql As String, ByVal ParamArray _pars() As SqlParameter) As Object()
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        Dim _command As New SqlCommand(_sql, _conn22)
        _command.Parameters.AddRange(_pars)
        Dim _reader As SqlDataReader = _command.ExecuteReader()
        Dim r() As Object = Nothing
        If _reader.Read() Then
            ' Sized to the reader's column count so that GetValues fills every column.
            ReDim r(_reader.FieldCount - 1)
            _reader.GetValues(r)
        End If
        ' Closing the connection also ends the open reader, so ReadRow keeps no connection between
        ' calls.
        _conn22.Close()
        Return r
    End Function
End Class
