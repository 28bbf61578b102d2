' Holds the invoice and print settings for the active profile. Button2_Click first parses the VAT
' rate and SMTP port, and if either fails it stops before anything is written. Otherwise it passes
' the images, footers, options, printers, SMTP details and ten codes to Class_center, then closes
' the form. Form_invoice_header_Activated runs on every activation: it reloads the printer names,
' fills in default codes when the first box is blank, and rebuilds the POS list while keeping the
' earlier selection when it still fits.
Partial Public Class Form_invoice_header
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim salesTax As Decimal
        Dim smtpPort As Integer
        ' Both values are parsed into locals up front so that a bad entry returns before any
        ' Class_center save runs, leaving the profile unchanged.
        Try
            salesTax = Decimal.Parse(TextBox_sales_VAT_Amount.Text)
            smtpPort = CInt(Tx_smtp_port.Text)
        Catch ex As Exception
            MessageBox.Show("Please enter a valid VAT rate and SMTP port.")
            Return
        End Try
        ' Each picture box's BackgroundImage is what gets saved, not its Image property.
        Class_center.Save_watermark_image_To_active(PictureBox_watermark.BackgroundImage)
        Class_center.Save_header_image_To_active(PictureBox_Invoice_Header.BackgroundImage)
        Class_center.Save_invoice_footer_image_To_active(PictureBox_footerImage.BackgroundImage)
        ' All four footer texts are trimmed before saving, in both their plain and _ar forms.
        Class_center.Save_InvoiceFooter_To_ActiveProfile(RichTx_invoiceFooter.Text.Trim)
        Class_center.Save_Quotation_Footer_To_ActiveProfile(RichTx_quotationFooter.Text.Trim)
        Class_center.Save_Quotation_Footer_ar_To_ActiveProfile(RichTx_quotationFooter_ar.Text.Trim)

        Class_center.Save_InvoiceFooter_ar_To_ActiveProfile(RichTx_invoiceFooter_ar.Text.Trim)
        Class_center.Save_VATNO_To_ActiveProfile(TextBox_sales_VATNo.Text.Trim)
        ' Decimal.Parse reads the rate with the current culture and throws on empty or non-numeric
        ' text. The rate is read before any save runs, so nothing is saved and the form stays
        ' open.
        Class_center.Save_SalesTax_To_ActiveProfile(salesTax)

        Class_center.Save_SalesTax_To_ActiveProfile1(CheckBox_focus_barcode_sales.Checked)
        Class_center.Save_options_To_ActiveProfile(CheckBox_IMEI_option.Checked, CheckBox_IMEI_purchase_option.Checked, CheckBox_option_purchase_year.Checked, CheckBox_year_option.Checked, CheckBox_activePriceCode.Checked)
        ' The default paper size is saved here by its Text; the printer-size save below also
        ' passes its SelectedIndex.
        Class_center.Save_DefaultPrinter_options_To_ActiveProfile(ComboBox_printer_invoices.Text, ComboBox_printer_label.Text, ComboBox_printer_default_paper_size.Text)
        ' CInt throws on an empty or non-numeric port; the port is read before any save runs. A
        ' decimal port is rounded to even, so "24.5" becomes 24 and "25.5" becomes 26. Unlike the
        ' footers, these SMTP fields are passed without trimming.
        Class_center.Save_SMTP_To_ActiveProfile(tx_smtp.Text, TX_EMAILaddress.Text, Tx_password_smtp.Text, smtpPort, CheckBox_ssl.Checked)

        ' CChar keeps only the first character of each box, so typing "AB" in a box stores 'A'.
        ' The codes are passed in order 0 through 9.
        Class_center.Save_to_seting01_secretCodes(CChar(tx_sc_0.Text), CChar(tx_sc_1.Text), CChar(tx_sc_2.Text), CChar(tx_sc_3.Text), CChar(tx_sc_4.Text), CChar(tx_sc_5.Text), CChar(tx_sc_6.Text), CChar(tx_sc_7.Text), CChar(tx_sc_8.Text), CChar(tx_sc_9.Text))
        Class_center.Save_to_seting01_PrinterofPsize_inv(ComboBox_printer_A5.Text, ComboBox_printer_A4.Text, ComboBox_printer_A4.Text, ComboBox_printer_7cm.Text, ComboBox_printer_default_paper_size.SelectedIndex)

        MessageBox.Show("Setting of invoices for prints have been adjusted")
        ' The form closes only after every save call has returned.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Activated fires each time the form regains focus, so this reload also runs when returning
    ''' from another window, not just on first display.
    ''' </summary>
    Private Sub Form_invoice_header_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        Dim printer_invoices As String = ComboBox_printer_A5.Text
        Dim printer_invoices_A5 As String = ComboBox_printer_A4.Text
        Dim printer_invoices_A4 As String = ComboBox_printer_A4.Text
        Dim printer_invoices_7cm As String = ComboBox_printer_7cm.Text
        Dim bbb As Boolean = Class_center.seting01_printerofPsize(printer_invoices, printer_invoices_A5, printer_invoices_A4, printer_invoices_7cm)

        ComboBox_printer_7cm.Text = printer_invoices_7cm
        ComboBox_printer_A4.Text = printer_invoices_A4
        ComboBox_printer_A4.Text = printer_invoices_A5
        ComboBox_printer_A5.Text = printer_invoices

        ' Only tx_sc_0 is checked. When it is blank, all ten boxes are overwritten, even ones that
        ' already hold text.
        If tx_sc_0.Text.Trim.Length = 0 Then
            tx_sc_0.Text = "O"
            tx_sc_1.Text = "I"
            tx_sc_2.Text = "T"
            tx_sc_3.Text = "H"
            tx_sc_4.Text = "Y"
            tx_sc_5.Text = "F"
            tx_sc_6.Text = "X"
            tx_sc_7.Text = "S"
            tx_sc_8.Text = "E"
            tx_sc_9.Text = "N"
        End If

        ' The index is read before Items.Clear because clearing the list resets the selection to
        ' -1.
        Dim SelectedIndex As Integer = -1
        Try

            SelectedIndex = ComboBox_posList.SelectedIndex
        Catch ex As Exception
            SelectedIndex = -1
        End Try
        Dim dt As List(Of String) = Class_center.listofPOS

        ComboBox_posList.Items.Clear()
        For itemi As Integer = 0 To dt.Count - 1
            ComboBox_posList.Items.Add(dt.Item(itemi))
        Next

        ' When listofPOS is empty, the combo box is left with no selection.
        If ComboBox_posList.Items.Count > 0 Then
            ' The earlier index is reused when the refreshed list still holds it; otherwise the
            ' first entry is selected.
            If SelectedIndex > -1 AndAlso SelectedIndex < ComboBox_posList.Items.Count Then
                ComboBox_posList.SelectedIndex() = SelectedIndex
            Else
                ComboBox_posList.SelectedIndex() = 0
            End If
        End If

    End Sub

End Class
