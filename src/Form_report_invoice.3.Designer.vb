' Layout of the controls the fields of Form_report_invoice declare: buyer and invoice boxes on
' the left, print settings and colours above the report, the report viewer filling the rest.
Partial Class Form_report_invoice
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ' Creates c, places it in parent at x, y with size w, h and, when given, its text.
    Private Function Lay(Of T As {Control, New})(ByRef c As T, ByVal parent As Control, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer, Optional ByVal text As String = Nothing) As T
        c = New T()
        c.Location = New System.Drawing.Point(x, y)
        c.Size = New System.Drawing.Size(w, h)
        If text IsNot Nothing Then c.Text = text
        parent.Controls.Add(c)
        Return c
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DataSet_invoice = New talvovio.DataSet_invoice()
        Me.invoice_DataSet_details = New talvovio.invoice_DataSet_details()
        Me.DataSet_image = New talvovio.DataSet_image()
        Me.InvoicedetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components) With {.DataSource = Me.DataSet_invoice, .DataMember = "invoice_details"}
        Me.invoice_detailsBindingSource = New System.Windows.Forms.BindingSource(Me.components) With {.DataSource = Me.invoice_DataSet_details, .DataMember = "invoice_details"}
        Me.DataSetimageBindingSource = New System.Windows.Forms.BindingSource(Me.components) With {.DataSource = Me.DataSet_image}
        Me.ImagesBindingSource = New System.Windows.Forms.BindingSource(Me.components) With {.DataSource = Me.DataSetimageBindingSource, .DataMember = "images"}
        Me.Invoice_detailsTableAdapter = New talvovio.DataSet_invoiceTableAdapters.invoice_detailsTableAdapter() With {.ClearBeforeFill = True}
        Me.ImagesTableAdapter = New talvovio.DataSet_imageTableAdapters.imagesTableAdapter() With {.ClearBeforeFill = True}
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.SuspendLayout()

        ' Buyer
        Lay(Me.GroupBox2, Me, 5, 5, 300, 190, "Buyer")
        Lay(Me.Label15, GroupBox2, 6, 20, 60, 15, "ID:") : Lay(Me.tx_buyerID, GroupBox2, 70, 17, 60, 20)
        Lay(Me.Button_customer_info, GroupBox2, 136, 16, 30, 22, "...")
        Lay(Me.Label3, GroupBox2, 6, 44, 60, 15, "Name:") : Lay(Me.Tx_BuyerName, GroupBox2, 70, 41, 220, 20)
        Lay(Me.Label18, GroupBox2, 6, 68, 60, 15, "Phone:") : Lay(Me.Tx_Buyer_phone, GroupBox2, 70, 65, 220, 20)
        Lay(Me.Label19, GroupBox2, 6, 92, 60, 15, "Address:") : Lay(Me.Tx_Buyer_address, GroupBox2, 70, 89, 220, 20)
        Lay(Me.Label16, GroupBox2, 6, 116, 60, 15, "Delivery:") : Lay(Me.Tx_deliveryAddress, GroupBox2, 70, 113, 220, 20)
        Lay(Me.Label25, GroupBox2, 6, 140, 60, 15, "VAT No:") : Lay(Me.Tx_client_vat, GroupBox2, 70, 137, 220, 20)
        Lay(Me.Label26, GroupBox2, 6, 164, 60, 15, "E-mail:") : Lay(Me.Tx_email, GroupBox2, 70, 161, 220, 20)

        ' Invoice
        Lay(Me.GroupBox1, Me, 5, 198, 300, 330, "Invoice")
        Lay(Me.Label10, GroupBox1, 6, 20, 60, 15, "ID:") : Lay(Me.Tx_invoiceID, GroupBox1, 70, 17, 60, 20)
        Lay(Me.TextBox_voucherTypre, GroupBox1, 136, 17, 30, 20).Visible = False
        Lay(Me.tx_voucherNo, GroupBox1, 170, 17, 120, 20).Visible = False
        Lay(Me.Label1, GroupBox1, 6, 44, 60, 15, "No:") : Lay(Me.tx_invoiceno, GroupBox1, 70, 41, 220, 20)
        Lay(Me.Label2, GroupBox1, 6, 68, 60, 15, "Date:") : Lay(Me.DateTimePicker1, GroupBox1, 70, 65, 130, 20)
        Lay(Me.Tx_FDate, GroupBox1, 206, 65, 84, 20)
        Lay(Me.Label5, GroupBox1, 6, 92, 60, 15, "Salesman:") : Lay(Me.tx_salesperson_id, GroupBox1, 70, 89, 40, 20)
        Lay(Me.Tx_SalesPersonName, GroupBox1, 114, 89, 176, 20)
        Lay(Me.Label4, GroupBox1, 6, 116, 60, 15, "Comments:") : Lay(Me.tx_comments, GroupBox1, 70, 113, 220, 20)
        Lay(Me.Label29, GroupBox1, 6, 140, 60, 15, "Transport:") : Lay(Me.tx_transport, GroupBox1, 70, 137, 220, 20)
        Lay(Me.Label6, GroupBox1, 6, 164, 60, 15, "Subtotal:") : Lay(Me.Tx_subTotal, GroupBox1, 70, 161, 120, 20, "0")
        Lay(Me.Label7, GroupBox1, 6, 188, 60, 15, "Discount:") : Lay(Me.tx_discount, GroupBox1, 70, 185, 120, 20, "0")
        Lay(Me.Label8, GroupBox1, 6, 212, 60, 15, "Tax:") : Lay(Me.tx_taxAmount, GroupBox1, 70, 209, 120, 20, "0")
        Lay(Me.Label9, GroupBox1, 6, 236, 60, 15, "Extra:") : Lay(Me.Tx_extra, GroupBox1, 70, 233, 120, 20, "0")
        Lay(Me.Label13, GroupBox1, 6, 260, 60, 15, "Total:") : Lay(Me.Tx_Total, GroupBox1, 70, 257, 160, 20, "0")
        Lay(Me.CheckBox_creditMemo, GroupBox1, 6, 283, 120, 20, "Credit").Visible = False
        Lay(Me.CheckBox_round, GroupBox1, 6, 283, 120, 20, "Round total")
        Lay(Me.CheckBox_afterload, GroupBox1, 130, 283, 80, 20, "loaded").Visible = False
        Lay(Me.CheckBox_warehousing, GroupBox1, 130, 283, 100, 20, "Warehousing").Visible = False
        Lay(Me.Button2, GroupBox1, 6, 304, 90, 23, "Close")
        Lay(Me.Button_preview, GroupBox1, 100, 304, 90, 23, "Preview")
        Lay(Me.Button5, GroupBox1, 194, 304, 96, 23, "E-mail").Visible = False

        ' Print settings
        Lay(Me.GroupBox3, Me, 310, 5, 560, 110, "Print")
        Lay(Me.Label21, GroupBox3, 6, 20, 50, 15, "Size:") : Lay(Me.ComboBox2, GroupBox3, 60, 17, 80, 21)
        Me.ComboBox2.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"A5", "A4", "Letter", "7 cm"})
        Lay(Me.Label11, GroupBox3, 146, 20, 40, 15, "Paper:") : Lay(Me.ComboBox1, GroupBox3, 190, 17, 80, 21, "Custom")
        Lay(Me.Label20, GroupBox3, 276, 20, 50, 15, "Printer:") : Lay(Me.ComboBox_printerList, GroupBox3, 330, 17, 220, 21)
        Lay(Me.Label12, GroupBox3, 6, 44, 50, 15, "Width:") : Lay(Me.Tx_p_width, GroupBox3, 60, 41, 40, 20, "148")
        Lay(Me.Label17, GroupBox3, 106, 44, 50, 15, "Height:") : Lay(Me.Tx_p_height, GroupBox3, 160, 41, 40, 20, "210")
        Lay(Me.Label14, GroupBox3, 206, 44, 70, 15, "Orientation:") : Lay(Me.ComboBox_orientation, GroupBox3, 280, 41, 90, 21)
        Me.ComboBox_orientation.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox_orientation.Items.AddRange(New Object() {"Portrait", "Landscape"})
        Me.ComboBox_orientation.SelectedIndex = 0
        Lay(Me.Label22, GroupBox3, 376, 44, 50, 15, "Copies:") : Lay(Me.ComboBox_PrintQty, GroupBox3, 430, 41, 50, 21, "1")
        Me.ComboBox_PrintQty.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Lay(Me.Label23, GroupBox3, 6, 68, 160, 15, "Margins (mm) top/bottom/left/right:")
        Lay(Me.Tx_margin_top, GroupBox3, 170, 65, 30, 20, "0") : Lay(Me.Tx_margin_bottom, GroupBox3, 204, 65, 30, 20, "0")
        Lay(Me.Tx_margin_left, GroupBox3, 238, 65, 30, 20, "0") : Lay(Me.Tx_margin_right, GroupBox3, 272, 65, 30, 20, "0")
        Lay(Me.CheckBox_preview, GroupBox3, 310, 66, 80, 20, "Preview").Checked = True
        Lay(Me.CheckBox_logo, GroupBox3, 390, 66, 60, 20, "Logo").Checked = True
        Lay(Me.CheckBox_IMEI_SERIAL_PRINT, GroupBox3, 450, 66, 100, 20, "IMEI / Serials")
        Lay(Me.Button1, GroupBox3, 6, 86, 80, 22, "Print")
        Lay(Me.Bt_print_onScreen, GroupBox3, 90, 86, 80, 22, "Print dialog")
        Lay(Me.Button3, GroupBox3, 174, 86, 80, 22, "Export")
        Lay(Me.Button4, GroupBox3, 258, 86, 80, 22, "Refresh")
        Lay(Me.Button6, GroupBox3, 342, 86, 60, 22, "100%")
        Lay(Me.Button7, GroupBox3, 406, 86, 60, 22, "Mail").Visible = False

        ' Texts and colours
        Lay(Me.GroupBox_colors, Me, 875, 5, 330, 110, "Colours / texts")
        Lay(Me.TextBox_header_color, GroupBox_colors, 6, 17, 70, 20, "Header")
        Lay(Me.Button9, GroupBox_colors, 80, 16, 30, 22, "B") : Lay(Me.Button8, GroupBox_colors, 112, 16, 30, 22, "F")
        Lay(Me.TextBox_rows_color, GroupBox_colors, 6, 41, 70, 20, "Rows")
        Lay(Me.Button11, GroupBox_colors, 80, 40, 30, 22, "B") : Lay(Me.Button10, GroupBox_colors, 112, 40, 30, 22, "F")
        Lay(Me.TextBox_color_header, GroupBox_colors, 146, 17, 70, 20).Visible = False
        Lay(Me.TextBox_header_forecolor, GroupBox_colors, 146, 41, 70, 20).Visible = False
        Lay(Me.bt_color_header, GroupBox_colors, 146, 16, 30, 22, "...")
        Lay(Me.Button_savecolor, GroupBox_colors, 180, 16, 60, 22, "Save")
        Lay(Me.Label27, GroupBox_colors, 6, 66, 40, 15, "Print:")
        Lay(Me.CheckBox_item_ID, GroupBox_colors, 46, 64, 40, 20, "ID") : Lay(Me.CheckBox_item_color, GroupBox_colors, 86, 64, 55, 20, "Color")
        Lay(Me.CheckBox_item_country, GroupBox_colors, 141, 64, 65, 20, "Country") : Lay(Me.CheckBox_Item_comments, GroupBox_colors, 206, 64, 80, 20, "Comments")
        Lay(Me.CheckBox_item_category, GroupBox_colors, 46, 86, 75, 20, "Category") : Lay(Me.CheckBox_item_Image, GroupBox_colors, 121, 86, 60, 20, "Image")
        Lay(Me.Button_refresh_printtext, GroupBox_colors, 206, 84, 100, 22, "Save && refresh")

        ' Rows of the voucher (read by Pre_print) and its images
        Lay(Me.DataGridView1, Me, 5, 532, 300, 150)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.DataSource = Me.InvoicedetailsBindingSource
        Me.DataGridView1.Columns.AddRange(New DataGridViewColumn() { _
            Col(Me.Sortno_Column, "sortno", "#"), Col(Me._Id_INV_Column, "id", "id", False), Col(Me._prntTxt_column, "prntTxt", "Text", False), _
            Col(Me._column_imei01, "imei01", "IMEI"), Col(Me.InvoiceIDDataGridViewTextBoxColumn, "invoiceID", "invoiceID", False), _
            Col(Me._Id_Column, "itemID", "Item"), Col(Me.Qty_Column, "qty", "Qty"), Col(Me.Price_Column, "price", "Price"), _
            Col(Me.StoreIDDataGridViewTextBoxColumn, "StoreID", "StoreID", False), Col(Me.Discount_Column, "discount", "Discount"), _
            Col(Me.TaxAmountDataGridViewTextBoxColumn, "TaxAmount", "Tax", False), Col(Me.DescriptionDataGridViewTextBoxColumn, "description", "Description"), _
            Col(Me.UnitIDDataGridViewTextBoxColumn, "unitID", "unitID", False), Col(Me.CartonsDataGridViewTextBoxColumn, "cartons", "cartons", False), _
            Col(Me.InCartonsDataGridViewTextBoxColumn, "inCartons", "inCartons", False), Col(Me.TotalinCartonsDataGridViewTextBoxColumn, "TotalinCartons", "TotalinCartons", False), _
            Col(Me.Total_Column, "Total", "Total"), ImgCol(Me.Image1DataGridViewImageColumn, "image1"), ImgCol(Me.Image2DataGridViewImageColumn, "image2"), _
            Col(Me.ImageidDataGridViewTextBoxColumn, "imageid", "imageid", False), Col(Me.WidthDataGridViewTextBoxColumn, "width", "width", False), _
            Col(Me.HeightDataGridViewTextBoxColumn, "height", "height", False), Col(Me.LenghtDataGridViewTextBoxColumn, "lenght", "lenght", False), _
            Col(Me.SizeDataGridViewTextBoxColumn, "size", "size", False), Col(Me.WageDataGridViewTextBoxColumn, "wage", "wage", False), _
            Col(Me.WagePercentDataGridViewTextBoxColumn, "WagePercent", "WagePercent", False), Col(Me.ColorDataGridViewTextBoxColumn, "color", "color", False), _
            Col(Me.ShapeDataGridViewTextBoxColumn, "shape", "shape", False), Col(Me.SaleConditionDataGridViewTextBoxColumn, "SaleCondition", "SaleCondition", False), _
            Col(Me.ItemDescrptionDataGridViewTextBoxColumn, "itemDescrption", "itemDescrption", False), Col(Me.SerialidDataGridViewTextBoxColumn, "serialid", "serialid", False), _
            Col(Me.SerialnoDataGridViewTextBoxColumn, "serialno", "serialno", False), Col(Me.CurrencyIDDataGridViewTextBoxColumn, "currencyID", "currencyID", False), _
            Col(Me.CurrencyRateDataGridViewTextBoxColumn, "CurrencyRate", "CurrencyRate", False), Col(Me.RowbalanceDataGridViewTextBoxColumn, "row_balance", "row_balance", False), _
            Col(Me.VtypeDataGridViewTextBoxColumn, "vtype", "vtype", False)})
        Lay(Me.DataGridView2, Me, 5, 686, 300, 60).Visible = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.DataSource = Me.ImagesBindingSource
        Me.DataGridView2.Columns.AddRange(New DataGridViewColumn() { _
            Col(Me.IdDataGridViewTextBoxColumn, "id", "id"), Col(Me.SortnoDataGridViewTextBoxColumn, "sortno", "sortno"), _
            Col(Me.AccountIDDataGridViewTextBoxColumn, "accountID", "accountID"), Col(Me.VoucherIDDataGridViewTextBoxColumn, "voucherID", "voucherID"), _
            Col(Me.TitleDataGridViewTextBoxColumn, "title", "title"), Col(Me.LongdescriptionDataGridViewTextBoxColumn, "longdescription", "longdescription"), _
            ImgCol(Me.TumbimageDataGridViewImageColumn, "tumbimage"), ChkCol(Me.ShowDataGridViewCheckBoxColumn, "show"), _
            ImgCol(Me.ImageDataGridViewImageColumn, "image"), Col(Me.DescriptionDataGridViewTextBoxColumn1, "description", "description"), _
            Col(Me.AlbumidDataGridViewTextBoxColumn, "albumid", "albumid"), ImgCol(Me.OriginalImageDataGridViewImageColumn, "originalImage"), _
            Col(Me.WidthDataGridViewTextBoxColumn1, "width", "width"), Col(Me.HeightDataGridViewTextBoxColumn1, "height", "height"), _
            Col(Me.VtypeDataGridViewTextBoxColumn1, "vtype", "vtype")})

        ' Wait box shown while the report is prepared
        Lay(Me.GroupBox4, Me, 500, 300, 300, 70, "Please wait")
        Lay(Me.Label24, GroupBox4, 10, 20, 280, 15, "Preparing the invoice ...")
        Lay(Me.ProgressBar1, GroupBox4, 10, 40, 280, 18)

        Lay(Me.ReportViewer1, Me, 310, 120, 895, 625)
        Me.ReportViewer1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.GroupBox4.BringToFront()

        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1210, 750)
        Me.Name = "Form_report_invoice"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Print"
        Me.ResumeLayout(False)
    End Sub

    Private Function Col(ByRef c As DataGridViewTextBoxColumn, ByVal prop As String, ByVal header As String, Optional ByVal visible As Boolean = True) As DataGridViewColumn
        c = New DataGridViewTextBoxColumn() With {.DataPropertyName = prop, .HeaderText = header, .Name = prop & "_" & header, .Visible = visible}
        Return c
    End Function
    Private Function ImgCol(ByRef c As DataGridViewImageColumn, ByVal prop As String) As DataGridViewColumn
        c = New DataGridViewImageColumn() With {.DataPropertyName = prop, .HeaderText = prop, .Name = prop & "_img", .Visible = False}
        Return c
    End Function
    Private Function ChkCol(ByRef c As DataGridViewCheckBoxColumn, ByVal prop As String) As DataGridViewColumn
        c = New DataGridViewCheckBoxColumn() With {.DataPropertyName = prop, .HeaderText = prop, .Name = prop & "_chk"}
        Return c
    End Function
End Class
