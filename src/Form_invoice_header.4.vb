Imports System.Data.SqlClient

Partial Public Class Form_invoice_header
    Inherits System.Windows.Forms.Form

    ' Shows the saved settings of the active profile and of setting01; the printers of each paper
    ' size are read again in Activated.
    Friend Sub Form_invoice_header_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each of the five printer lists is cleared and then filled again with every installed
        ' printer, so reopening the form does not add the printers twice.
        For Each cb As ComboBox In New ComboBox() {ComboBox_printer_invoices, ComboBox_printer_label, ComboBox_printer_A4, ComboBox_printer_A5, ComboBox_printer_7cm}
            cb.Items.Clear()
            For Each sPrinter As String In Printing.PrinterSettings.InstalledPrinters
                cb.Items.Add(sPrinter)
            Next
        Next
        ' The six flags are filled by read_options_of_ActiveProfile and then copied into the check
        ' boxes.
        Dim _simei, _pimei, _pyear, _syear, _activepc, _focus As Boolean
        Class_center.read_options_of_ActiveProfile(_simei, _pimei, _pyear, _syear, _activepc, _focus)
        CheckBox_IMEI_option.Checked = _simei
        CheckBox_IMEI_purchase_option.Checked = _pimei
        CheckBox_option_purchase_year.Checked = _pyear
        CheckBox_year_option.Checked = _syear
        CheckBox_activePriceCode.Checked = _activepc
        CheckBox_focus_barcode_sales.Checked = _focus

        PictureBox_Invoice_Header.BackgroundImageLayout = ImageLayout.Zoom
        PictureBox_Invoice_Header.BackgroundImage = Class_center.ActiveProfile_to_header_image()
        PictureBox1.BackgroundImageLayout = ImageLayout.Zoom
        PictureBox1.BackgroundImage = Class_center.ActiveProfile_to_logo_image()
        TextBox_sales_VATNo.Text = Class_center.ActiveProfile_to_vatno()
        TextBox_sales_VAT_Amount.Text = Class_center.ActiveProfile_to_SalesTaxAmount()
        TextBox_title.Text = Class_center.ActiveProfile_to_name()
        TextBox_telephoe1.Text = Class_center.ActiveProfile_to_tel()
        TextBox_email.Text = Class_center.ActiveProfile_to_email()
        TextBox_address.Text = Class_center.ActiveProfile_to_OfficeAddress()
        TextBox_website.Text = Class_center.ActiveProfile_to_website()
        TextBox_fax.Text = Class_center.ActiveProfile_to_fax()
        ' The TRN box and the three header labels copy values already shown above, so the design
        ' preview starts from the saved profile data.
        TextBox_TRNNo.Text = TextBox_sales_VATNo.Text
        Label_header_title.Text = TextBox_title.Text
        Label_header_address.Text = TextBox_address.Text
        Label_header_tel.Text = TextBox_telephoe1.Text & "  " & TextBox_fax.Text

        ' The columns are read by position: indexes 0 to 14 follow the order of this select list.
        ' Adding or moving a column means changing every index below.
        Dim r() As Object = ReadRow("select invoice_footer, invoice_footer_ar, quotation_footer, quotation_footer_ar, smtp, emailid, password, port, ssl, " _
                                    & "defaultprintinvoices, defaultprintlabel, DefaultPaperkind_printer, atobcuppth, Print_invoice_footer, watermark01 from profiles where isActive = 1")
        If r IsNot Nothing Then
            ' Only the first 13 fields are turned from DBNull into "" so they can be shown as
            ' text. The two image fields, 13 and 14, keep DBNull so the checks below can skip
            ' them.
            For i As Integer = 0 To 12
                If IsDBNull(r(i)) Then r(i) = ""
            Next
            RichTx_invoiceFooter.Text = r(0)
            RichTx_invoiceFooter_ar.Text = r(1)
            RichTx_quotationFooter.Text = r(2)
            RichTx_quotationFooter_ar.Text = r(3)
            tx_smtp.Text = r(4)
            TX_EMAILaddress.Text = r(5)
            Tx_password_smtp.Text = r(6)
            ' An empty port leaves the port box as it was.
            If r(7).ToString <> "" Then Tx_smtp_port.Text = r(7).ToString
            ' The ssl value is accepted whether it reads back as a Boolean ("True") or as a number
            ' ("1").
            CheckBox_ssl.Checked = r(8).ToString = "True" Or r(8).ToString = "1"
            ComboBox_printer_invoices.Text = r(9)
            ComboBox_printer_label.Text = r(10)
            ComboBox_printer_default_paper_size.Text = r(11)
            TextBox_autobackup_path.Text = r(12)
            Dim ic As New ImageConverter
            ' ImageConverter turns the stored bytes into an Image. An empty byte array leaves the
            ' picture box unchanged.
            If Not IsDBNull(r(13)) AndAlso r(13).Length > 0 Then PictureBox_footerImage.BackgroundImage = ic.ConvertFrom(r(13))
            If Not IsDBNull(r(14)) AndAlso r(14).Length > 0 Then PictureBox_watermark.BackgroundImage = ic.ConvertFrom(r(14))
            PictureBox_footerImage.BackgroundImageLayout = ImageLayout.Zoom
            PictureBox_watermark.BackgroundImageLayout = ImageLayout.Zoom
        End If
        ' The ten labels come from the single setting01 row with ID 1.
        Dim c() As Object = ReadRow("select [0_slabel], [1_slabel], [2_slabel], [3_slabel], [4_slabel], [5_slabel], [6_slabel], [7_slabel], [8_slabel], [9_slabel] from setting01 where ID = 1")
        ' The stored labels are applied only when the first one is not blank; otherwise the ten
        ' boxes keep their current text.
        If c IsNot Nothing AndAlso Not IsDBNull(c(0)) AndAlso c(0).ToString.Trim.Length > 0 Then
            Dim sc() As TextBox = {tx_sc_0, tx_sc_1, tx_sc_2, tx_sc_3, tx_sc_4, tx_sc_5, tx_sc_6, tx_sc_7, tx_sc_8, tx_sc_9}
            ' Emptied first, so that TEST_REPEATED_ScODES does not compare the stored letters with the defaults.
            For i As Integer = 0 To 9
                sc(i).Text = ""
            Next
            For i As Integer = 0 To 9
                sc(i).Text = c(i).ToString.Trim
            Next
        End If
    End Sub

    ''' <summary>
    ''' A new connection is opened on the active database for each call. The first row comes back as
    ''' an object array with one entry per column, and the result is Nothing when the query returns
    ''' no row.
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
            ' The array is sized to FieldCount so that GetValues copies every column of the row.
            ReDim r(_reader.FieldCount - 1)
            _reader.GetValues(r)
        End If
        _conn22.Close()
        Return r
    End Function

    ''' <summary>
    ''' The result is True only when a file was chosen and loaded. If Image.FromFile fails, the
    ''' message is shown and the box keeps its previous image.
    ''' </summary>
    Private Function BrowseImage(ByVal pb As PictureBox) As Boolean
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                pb.BackgroundImageLayout = ImageLayout.Zoom
                Dim oldImage As Image = pb.BackgroundImage
                pb.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                ' The old image is disposed only after the box holds the new one, so the box never
                ' paints a disposed image.
                If oldImage IsNot Nothing Then oldImage.Dispose()
                Return True
            Catch ex As System.Exception
                MsgBox(ex.Message)
            End Try
        End If
        Return False
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The placeholder label is hidden only when an image was actually loaded.
        If BrowseImage(PictureBox_Invoice_Header) Then Label_no_image_01.Visible = False
    End Sub

    Private Sub Bt_RemoveLogo_Click(sender As Object, e As EventArgs) Handles Bt_RemoveLogo.Click
        ' The image is detached from the box before it is disposed, for the same reason as in
        ' BrowseImage.
        Dim oldImage As Image = PictureBox_Invoice_Header.BackgroundImage
        PictureBox_Invoice_Header.BackgroundImage = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If BrowseImage(PictureBox_footerImage) Then Label_no_image_footer.Visible = False
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim oldImage As Image = PictureBox_footerImage.BackgroundImage
        PictureBox_footerImage.BackgroundImage = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' Box i gets character i of the default string, so tx_sc_0 gets the first letter and
        ' tx_sc_9 gets the last. All ten boxes are emptied first, as in the Load handler.
        Dim sc() As TextBox = {tx_sc_0, tx_sc_1, tx_sc_2, tx_sc_3, tx_sc_4, tx_sc_5, tx_sc_6, tx_sc_7, tx_sc_8, tx_sc_9}
        For i As Integer = 0 To 9
            sc(i).Text = ""
        Next
        For i As Integer = 0 To 9
            sc(i).Text = "OITHYFXSEN".Substring(i, 1)
        Next
    End Sub

    ''' <summary>
    ''' Each edit of boxes 0, 1 and 2 reruns the repeated-letter check.
    ''' </summary>
    Private Sub tx_sc_0_TextChanged(sender As Object, e As EventArgs) Handles tx_sc_0.TextChanged
        TEST_REPEATED_ScODES()
    End Sub

    Private Sub tx_sc_1_TextChanged(sender As Object, e As EventArgs) Handles tx_sc_1.TextChanged
        TEST_REPEATED_ScODES()
    End Sub

    Private Sub tx_sc_2_TextChanged(sender As Object, e As EventArgs) Handles tx_sc_2.TextChanged
        TEST_REPEATED_ScODES()
    End Sub

    Private Sub TextBox_sales_VAT_TextChanged(sender As Object, e As EventArgs) Handles TextBox_sales_VAT.TextChanged
        ' Setting the text raises TextChanged again, and "0" then passes the check. An empty box
        ' also fails IsNumeric, so the box cannot be left empty.
        If Not IsNumeric(TextBox_sales_VAT.Text) Then TextBox_sales_VAT.Text = 0
    End Sub

    ' The bank account the takings of the chosen POS device go to.
    Private Sub ComboBox_posList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_posList.SelectedIndexChanged
        ' The device is looked up by its name. If no row matches, the label and the two bank boxes
        ' keep what they showed before.
        Dim r() As Object = ReadRow("select DeposittoBankAccount, DepositToBankAccountName from poslist where name = @name", New SqlParameter("@name", ComboBox_posList.Text))
        If r Is Nothing Then Exit Sub
        label_posINfo.Text = ComboBox_posList.Text
        Tx_bank_account_debit_pos.Text = r(0).ToString
        Tx_bank_account_debit_pos_name.Text = r(1).ToString
    End Sub

    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click
        ' Clicking the label moves focus to the invoice printer list and opens it.
        ComboBox_printer_invoices.Focus()
        ComboBox_printer_invoices.DroppedDown = True
    End Sub

    ' Design of Header: the labels and the logo are dragged with the mouse, Button_right and
    ' Button_bottom stretch the header box; its picture is saved as the invoice header.
    Private Sub Header_MouseDown(sender As Object, e As MouseEventArgs) Handles Label_header_title.MouseDown, Label_header_address.MouseDown, Label_header_tel.MouseDown, PictureBox1.MouseDown, Button_right.MouseDown, Button_bottom.MouseDown
        ' The start point is in the pressed control's own coordinates.
        If e.Button = MouseButtons.Left Then
            dragging = True
            startx = e.X
            starty = e.Y
        End If
    End Sub

    Private Sub Header_MouseMove(sender As Object, e As MouseEventArgs) Handles Label_header_title.MouseMove, Label_header_address.MouseMove, Label_header_tel.MouseMove, PictureBox1.MouseMove
        ' The offset is taken from the control itself, and the control moves with the pointer, so
        ' the pointer stays at the same point on it. Example: pressed at X = 10, the pointer
        ' reaches X = 15, Left grows by 5, and the pointer is back at X = 10 on the control.
        If dragging And e.Button = MouseButtons.Left Then
            Dim c As Control = sender
            c.Left += e.X - startx
            c.Top += e.Y - starty
        Else
            ' Any move without the left button held ends the drag.
            dragging = False
        End If
    End Sub

    Private Sub Button_right_MouseMove(sender As Object, e As MouseEventArgs) Handles Button_right.MouseMove
        If dragging And e.Button = MouseButtons.Left Then
            ' The header box widens by the pointer's offset. The right handle is kept 1 pixel
            ' inside the new right edge, and the bottom handle is moved so that its right edge
            ' lines up with the right handle's right edge.
            GroupBox1.Width += e.X - startx
            Button_right.Left = GroupBox1.Width - Button_right.Width - 1
            Button_bottom.Left = Button_right.Left - Button_bottom.Width + Button_right.Width
        Else
            dragging = False
        End If
    End Sub

    Private Sub Button_bottom_MouseMove(sender As Object, e As MouseEventArgs) Handles Button_bottom.MouseMove
        If dragging And e.Button = MouseButtons.Left Then
            ' The header box grows in height by the pointer's offset. The bottom handle is kept 1
            ' pixel above the new bottom edge, and the right handle is stretched down to the
            ' bottom handle's top.
            GroupBox1.Height += e.Y - starty
            Button_bottom.Top = GroupBox1.Height - Button_bottom.Height - 1
            Button_right.Height = Button_bottom.Top - Button_right.Top
        Else
            dragging = False
        End If
    End Sub

    ''' <summary>
    ''' A click on these controls ends any drag still in progress.
    ''' </summary>
    Private Sub Button_right_Click(sender As Object, e As EventArgs) Handles Button_right.Click
        dragging = False
    End Sub

    Private Sub Label_header_tel_Click(sender As Object, e As EventArgs) Handles Label_header_tel.Click
        dragging = False
    End Sub

    Private Sub TabPage_design_Click(sender As Object, e As EventArgs) Handles TabPage_design.Click
        dragging = False
    End Sub

    ' The header box and its tools are shown when the Design of Header tab is opened.
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Other tabs do not hide the two boxes again.
        If TabControl1.SelectedTab Is TabPage_design Then
            GroupBox1.Visible = True
            GroupBox4.Visible = True
        End If
    End Sub

    Private Sub Label_header_title_DragDrop(sender As Object, e As DragEventArgs) Handles Label_header_title.DragDrop
        ' Dropped text replaces the title label's text.
        If e.Data.GetDataPresent(DataFormats.Text) Then Label_header_title.Text = e.Data.GetData(DataFormats.Text).ToString
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The menu opens only over a control, so the Color and Font items can always use
        ' SourceControl.
        e.Cancel = ContextMenuStrip1.SourceControl Is Nothing
    End Sub

    Private Sub ColorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ColorToolStripMenuItem.Click
        ' The dialog starts with the control's current color, and the color changes only on OK.
        ColorDialog1.Color = ContextMenuStrip1.SourceControl.ForeColor
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then ContextMenuStrip1.SourceControl.ForeColor = ColorDialog1.Color
    End Sub

    Private Sub FontToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FontToolStripMenuItem.Click
        FontDialog1.Font = ContextMenuStrip1.SourceControl.Font
        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then ContextMenuStrip1.SourceControl.Font = FontDialog1.Font
    End Sub

    ' The telephone / fax line of the header: its font.
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' The label is refreshed from the telephone and fax boxes before its font is chosen.
        Label_header_tel.Text = TextBox_telephoe1.Text & "  " & TextBox_fax.Text
        FontDialog1.Font = Label_header_tel.Font
        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then Label_header_tel.Font = FontDialog1.Font
    End Sub

    Private Sub Button_save_header_image_Click(sender As Object, e As EventArgs) Handles Button_save_header_image.Click
        ' The bitmap has the size of the header box. The two stretch handles are hidden while it
        ' is drawn and shown again afterwards.
        Dim bmp As New Bitmap(GroupBox1.Width, GroupBox1.Height)
        Button_right.Visible = False
        Button_bottom.Visible = False
        Using g As Graphics = Graphics.FromImage(bmp)
            ' The background is cleared to white before the child controls are drawn onto it.
            g.Clear(Color.White)
            Class_center.DrawChildren(g, GroupBox1, Point.Empty)
        End Using
        Button_right.Visible = True
        Button_bottom.Visible = True
        PictureBox_Invoice_Header.BackgroundImageLayout = ImageLayout.Zoom
        ' The preview shows the new picture even if saving fails; the message appears only when
        ' Save_header_image_To_active returns True.
        PictureBox_Invoice_Header.BackgroundImage = bmp
        If Class_center.Save_header_image_To_active(bmp) Then MessageBox.Show("The design has been saved as header of invoices")
    End Sub
End Class
