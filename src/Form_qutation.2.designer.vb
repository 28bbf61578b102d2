Partial Class Form_qutation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure Is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do Not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_qutation))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Tx_extra = New System.Windows.Forms.TextBox()
        Me.Tx_Total = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tx_taxAmount = New System.Windows.Forms.TextBox()
        Me.tx_discount = New System.Windows.Forms.TextBox()
        Me.tx_salesperson_id = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Sortno_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StoreID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemDescrption_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itemyear_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qty_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Price_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoicedetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_invoice = New talvovio.DataSet_invoice()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Id_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Date_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fdate_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Invno_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Refno_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientID_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Type_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeliveryAddress_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingAddress_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebitInvAccountID_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditInvAccountID_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencyID_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesPersonID_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VisitorID_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VisitorPercent_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesPersonPercent_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FrieghtCharge_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxID_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxAmount_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountPercent_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountAmount_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WagePercent_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WageAmount_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintTextHeader_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintTextFooter_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CashAmountGot_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckAmountGot_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ATMAmountGot_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImageAlbum_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CashRegisterID_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesLoad_Column = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column_print = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column_delete_list = New System.Windows.Forms.DataGridViewImageColumn()
        Me.InvoiceheaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tx_SalesPersonName = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Tx_purchaseOrderNo = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.tx_comments = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tx_voucherNo = New System.Windows.Forms.TextBox()
        Me.tx_invoiceno = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_buyers = New System.Windows.Forms.ComboBox()
        Me.Tx_deliveryAddress = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Tx_Buyer_address = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Tx_Buyer_phone = New System.Windows.Forms.TextBox()
        Me.tx_buyerID = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Tx_subTotal = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox_list = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_DateFilterAction = New System.Windows.Forms.CheckBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button_onlyToday_invoices = New System.Windows.Forms.Button()
        Me.Button_search = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TX_search_voucher_ID = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.DateTimePicker_fromSearch = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker_ToSearch = New System.Windows.Forms.DateTimePicker()
        Me.TX_search_invoice_no = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.GroupBox_print = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label_selectedCurrency = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label_nochagneCurrency = New System.Windows.Forms.Label()
        Me.GroupBox_printing = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Tx_Total_net_to_pay = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.BT_Print = New System.Windows.Forms.Button()
        Me.BT_list = New System.Windows.Forms.Button()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.BT_post = New System.Windows.Forms.Button()
        Me.tx_taxAmountPercent = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Tx_subTotal_digit = New System.Windows.Forms.TextBox()
        Me.CheckBox_printAfterSave = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox_repost = New System.Windows.Forms.TextBox()
        Me.invoice_detailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Invoice_detailsTableAdapter = New talvovio.DataSet_invoiceTableAdapters.invoice_detailsTableAdapter()
        Me.Invoice_headerTableAdapter = New talvovio.DataSet_invoiceTableAdapters.Invoice_headerTableAdapter()
        Me.invoice_detailsBindingSource_print = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_invoice_print = New talvovio.DataSet_invoice()
        Me.Invoice_detailsTableAdapter_print = New talvovio.DataSet_invoiceTableAdapters.invoice_detailsTableAdapter()
        Me.tx_customer_name = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicedetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_invoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceheaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox_list.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox_print.SuspendLayout()
        Me.GroupBox_printing.SuspendLayout()
        CType(Me.invoice_detailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.invoice_detailsBindingSource_print, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_invoice_print, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(802, 502)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "+ Extra :"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(791, 526)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "- Discount :"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(807, 550)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "% Tax :"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(794, 477)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Sub Total :"
        '
        'Tx_extra
        '
        Me.Tx_extra.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_extra.Location = New System.Drawing.Point(852, 498)
        Me.Tx_extra.Name = "Tx_extra"
        Me.Tx_extra.Size = New System.Drawing.Size(150, 20)
        Me.Tx_extra.TabIndex = 18
        Me.Tx_extra.Text = "0"
        '
        'Tx_Total
        '
        Me.Tx_Total.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_Total.Enabled = False
        Me.Tx_Total.Location = New System.Drawing.Point(852, 569)
        Me.Tx_Total.Name = "Tx_Total"
        Me.Tx_Total.ReadOnly = True
        Me.Tx_Total.Size = New System.Drawing.Size(150, 20)
        Me.Tx_Total.TabIndex = 19
        Me.Tx_Total.Text = "0"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Sales Person:"
        '
        'tx_taxAmount
        '
        Me.tx_taxAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tx_taxAmount.Location = New System.Drawing.Point(852, 546)
        Me.tx_taxAmount.Name = "tx_taxAmount"
        Me.tx_taxAmount.Size = New System.Drawing.Size(150, 20)
        Me.tx_taxAmount.TabIndex = 23
        Me.tx_taxAmount.Text = "0"
        '
        'tx_discount
        '
        Me.tx_discount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tx_discount.Location = New System.Drawing.Point(852, 522)
        Me.tx_discount.Name = "tx_discount"
        Me.tx_discount.Size = New System.Drawing.Size(150, 20)
        Me.tx_discount.TabIndex = 24
        Me.tx_discount.Text = "0"
        '
        'tx_salesperson_id
        '
        Me.tx_salesperson_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tx_salesperson_id.Location = New System.Drawing.Point(76, 93)
        Me.tx_salesperson_id.Name = "tx_salesperson_id"
        Me.tx_salesperson_id.Size = New System.Drawing.Size(85, 20)
        Me.tx_salesperson_id.TabIndex = 25
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Sortno_Column, Me.StoreID_Column, Me.ItemID_Column, Me.ItemDescrption_Column, Me.itemyear_column, Me.Qty_Column, Me.Price_Column, Me.Discount_Column, Me.Total_Column, Me.Description_Column, Me.SerialnoDataGridViewTextBoxColumn, Me.Id_Column})
        Me.DataGridView1.DataSource = Me.InvoicedetailsBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridView1.Location = New System.Drawing.Point(23, 186)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(979, 286)
        Me.DataGridView1.TabIndex = 0
        '
        'Sortno_Column
        '
        Me.Sortno_Column.DataPropertyName = "sortno"
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Sortno_Column.DefaultCellStyle = DataGridViewCellStyle11
        Me.Sortno_Column.HeaderText = "S/N"
        Me.Sortno_Column.Name = "Sortno_Column"
        Me.Sortno_Column.ReadOnly = True
        Me.Sortno_Column.Width = 30
        '
        'StoreID_Column
        '
        Me.StoreID_Column.DataPropertyName = "StoreID"
        Me.StoreID_Column.HeaderText = "Store"
        Me.StoreID_Column.Name = "StoreID_Column"
        Me.StoreID_Column.Width = 35
        '
        'ItemID_Column
        '
        Me.ItemID_Column.DataPropertyName = "itemID"
        Me.ItemID_Column.HeaderText = "Item ID / Service ID"
        Me.ItemID_Column.Name = "ItemID_Column"
        '
        'ItemDescrption_Column
        '
        Me.ItemDescrption_Column.DataPropertyName = "itemDescrption"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Cornsilk
        Me.ItemDescrption_Column.DefaultCellStyle = DataGridViewCellStyle10
        Me.ItemDescrption_Column.HeaderText = "Item Description  / Service Name"
        Me.ItemDescrption_Column.Name = "ItemDescrption_Column"
        Me.ItemDescrption_Column.ReadOnly = True
        Me.ItemDescrption_Column.Width = 275
        '
        'itemyear_column
        '
        Me.itemyear_column.DataPropertyName = "itemyear"
        Me.itemyear_column.HeaderText = "Year"
        Me.itemyear_column.Name = "itemyear_column"
        Me.itemyear_column.Width = 60
        '
        'Qty_Column
        '
        Me.Qty_Column.DataPropertyName = "qty"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FloralWhite
        Me.Qty_Column.DefaultCellStyle = DataGridViewCellStyle7
        Me.Qty_Column.HeaderText = "Qty"
        Me.Qty_Column.Name = "Qty_Column"
        Me.Qty_Column.Width = 75
        '
        'Price_Column
        '
        Me.Price_Column.DataPropertyName = "price"
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Price_Column.DefaultCellStyle = DataGridViewCellStyle8
        Me.Price_Column.HeaderText = "Unit Fee"
        Me.Price_Column.Name = "Price_Column"
        Me.Price_Column.Width = 150
        '
        'Discount_Column
        '
        Me.Discount_Column.DataPropertyName = "discount"
        Me.Discount_Column.HeaderText = "Discount"
        Me.Discount_Column.Name = "Discount_Column"
        '
        'Total_Column
        '
        Me.Total_Column.DataPropertyName = "Total"
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Total_Column.DefaultCellStyle = DataGridViewCellStyle9
        Me.Total_Column.HeaderText = "Amount"
        Me.Total_Column.Name = "Total_Column"
        Me.Total_Column.ReadOnly = True
        Me.Total_Column.Width = 150
        '
        'Description_Column
        '
        Me.Description_Column.DataPropertyName = "description"
        Me.Description_Column.HeaderText = "Comments"
        Me.Description_Column.Name = "Description_Column"
        Me.Description_Column.Width = 200
        '
        'SerialnoDataGridViewTextBoxColumn
        '
        Me.SerialnoDataGridViewTextBoxColumn.DataPropertyName = "serialno"
        Me.SerialnoDataGridViewTextBoxColumn.HeaderText = "Serial #"
        Me.SerialnoDataGridViewTextBoxColumn.Name = "SerialnoDataGridViewTextBoxColumn"
        Me.SerialnoDataGridViewTextBoxColumn.ReadOnly = True
        Me.SerialnoDataGridViewTextBoxColumn.Width = 200
        '
        'Id_Column
        '
        Me.Id_Column.DataPropertyName = "id"
        Me.Id_Column.HeaderText = "id"
        Me.Id_Column.Name = "Id_Column"
        Me.Id_Column.ReadOnly = True
        Me.Id_Column.Visible = False
        '
        'InvoicedetailsBindingSource
        '
        Me.InvoicedetailsBindingSource.DataMember = "invoice_details"
        Me.InvoicedetailsBindingSource.DataSource = Me.DataSet_invoice
        '
        'DataSet_invoice
        '
        Me.DataSet_invoice.DataSetName = "DataSet_invoice"
        Me.DataSet_invoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToOrderColumns = True
        Me.DataGridView2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id_Column_invoice_lists, Me.Date_Column_invoice_lists, Me.Fdate_Column_invoice_lists, Me.Invno_Column_invoice_lists, Me.Refno_Column_invoice_lists, Me.Description_Column_invoice_lists, Me.ClientID_Column_invoice_lists, Me.Type_Column_invoice_lists, Me.DeliveryAddress_Column_invoice_lists, Me.BillingAddress_Column_invoice_lists, Me.DebitInvAccountID_Column_invoice_lists, Me.CreditInvAccountID_Column_invoice_lists, Me.CurrencyID_Column_invoice_lists, Me.BranchIDDataGridViewTextBoxColumn, Me.SalesPersonID_Column_invoice_lists, Me.VisitorID_Column_invoice_lists, Me.VisitorPercent_Column_invoice_lists, Me.SalesPersonPercent_Column_invoice_lists, Me.FrieghtCharge_Column_invoice_lists, Me.TaxID_Column_invoice_lists, Me.TaxAmount_Column_invoice_lists, Me.DiscountPercent_Column_invoice_lists, Me.DiscountAmount_Column_invoice_lists, Me.WagePercent_Column_invoice_lists, Me.WageAmount_Column_invoice_lists, Me.PrintTextHeader_Column_invoice_lists, Me.PrintTextFooter_Column_invoice_lists, Me.CashAmountGot_Column_invoice_lists, Me.CheckAmountGot_Column_invoice_lists, Me.ATMAmountGot_Column_invoice_lists, Me.ImageAlbum_Column_invoice_lists, Me.CashRegisterID_Column_invoice_lists, Me.SalesLoad_Column, Me.Column_print, Me.Column_delete_list})
        Me.DataGridView2.DataSource = Me.InvoiceheaderBindingSource
        Me.DataGridView2.GridColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridView2.Location = New System.Drawing.Point(19, 100)
        Me.DataGridView2.Name = "DataGridView2"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowTemplate.Height = 35
        Me.DataGridView2.Size = New System.Drawing.Size(919, 420)
        Me.DataGridView2.TabIndex = 52
        Me.DataGridView2.Visible = False
        '
        'Id_Column_invoice_lists
        '
        Me.Id_Column_invoice_lists.DataPropertyName = "id"
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Id_Column_invoice_lists.DefaultCellStyle = DataGridViewCellStyle14
        Me.Id_Column_invoice_lists.HeaderText = "Voucer ID"
        Me.Id_Column_invoice_lists.Name = "Id_Column_invoice_lists"
        '
        'Date_Column_invoice_lists
        '
        Me.Date_Column_invoice_lists.DataPropertyName = "date"
        Me.Date_Column_invoice_lists.HeaderText = "Date"
        Me.Date_Column_invoice_lists.Name = "Date_Column_invoice_lists"
        Me.Date_Column_invoice_lists.Width = 75
        '
        'Fdate_Column_invoice_lists
        '
        Me.Fdate_Column_invoice_lists.DataPropertyName = "fdate"
        Me.Fdate_Column_invoice_lists.HeaderText = "تاریخ"
        Me.Fdate_Column_invoice_lists.Name = "Fdate_Column_invoice_lists"
        Me.Fdate_Column_invoice_lists.Visible = False
        '
        'Invno_Column_invoice_lists
        '
        Me.Invno_Column_invoice_lists.DataPropertyName = "invno"
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Gray
        Me.Invno_Column_invoice_lists.DefaultCellStyle = DataGridViewCellStyle15
        Me.Invno_Column_invoice_lists.HeaderText = "Inv #"
        Me.Invno_Column_invoice_lists.Name = "Invno_Column_invoice_lists"
        Me.Invno_Column_invoice_lists.Width = 75
        '
        'Refno_Column_invoice_lists
        '
        Me.Refno_Column_invoice_lists.DataPropertyName = "refno"
        Me.Refno_Column_invoice_lists.HeaderText = "Ref #"
        Me.Refno_Column_invoice_lists.Name = "Refno_Column_invoice_lists"
        '
        'Description_Column_invoice_lists
        '
        Me.Description_Column_invoice_lists.DataPropertyName = "description"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.Description_Column_invoice_lists.DefaultCellStyle = DataGridViewCellStyle1
        Me.Description_Column_invoice_lists.HeaderText = "Comments"
        Me.Description_Column_invoice_lists.Name = "Description_Column_invoice_lists"
        Me.Description_Column_invoice_lists.Width = 350
        '
        'ClientID_Column_invoice_lists
        '
        Me.ClientID_Column_invoice_lists.DataPropertyName = "clientID"
        Me.ClientID_Column_invoice_lists.HeaderText = "Buyer ID"
        Me.ClientID_Column_invoice_lists.Name = "ClientID_Column_invoice_lists"
        Me.ClientID_Column_invoice_lists.Width = 75
        '
        'Type_Column_invoice_lists
        '
        Me.Type_Column_invoice_lists.DataPropertyName = "type"
        Me.Type_Column_invoice_lists.HeaderText = "INV Type"
        Me.Type_Column_invoice_lists.Name = "Type_Column_invoice_lists"
        Me.Type_Column_invoice_lists.Visible = False
        '
        'DeliveryAddress_Column_invoice_lists
        '
        Me.DeliveryAddress_Column_invoice_lists.DataPropertyName = "deliveryAddress"
        Me.DeliveryAddress_Column_invoice_lists.HeaderText = "Delivery Address"
        Me.DeliveryAddress_Column_invoice_lists.Name = "DeliveryAddress_Column_invoice_lists"
        Me.DeliveryAddress_Column_invoice_lists.Visible = False
        '
        'BillingAddress_Column_invoice_lists
        '
        Me.BillingAddress_Column_invoice_lists.DataPropertyName = "BillingAddress"
        Me.BillingAddress_Column_invoice_lists.HeaderText = "Billing Address"
        Me.BillingAddress_Column_invoice_lists.Name = "BillingAddress_Column_invoice_lists"
        Me.BillingAddress_Column_invoice_lists.Visible = False
        '
        'DebitInvAccountID_Column_invoice_lists
        '
        Me.DebitInvAccountID_Column_invoice_lists.DataPropertyName = "DebitInvAccountID"
        Me.DebitInvAccountID_Column_invoice_lists.HeaderText = "DebitInvAccountID"
        Me.DebitInvAccountID_Column_invoice_lists.Name = "DebitInvAccountID_Column_invoice_lists"
        Me.DebitInvAccountID_Column_invoice_lists.Visible = False
        '
        'CreditInvAccountID_Column_invoice_lists
        '
        Me.CreditInvAccountID_Column_invoice_lists.DataPropertyName = "CreditInvAccountID"
        Me.CreditInvAccountID_Column_invoice_lists.HeaderText = "CreditInvAccountID"
        Me.CreditInvAccountID_Column_invoice_lists.Name = "CreditInvAccountID_Column_invoice_lists"
        Me.CreditInvAccountID_Column_invoice_lists.Visible = False
        '
        'CurrencyID_Column_invoice_lists
        '
        Me.CurrencyID_Column_invoice_lists.DataPropertyName = "CurrencyID"
        Me.CurrencyID_Column_invoice_lists.HeaderText = "Currentcy ID"
        Me.CurrencyID_Column_invoice_lists.Name = "CurrencyID_Column_invoice_lists"
        Me.CurrencyID_Column_invoice_lists.Visible = False
        '
        'BranchIDDataGridViewTextBoxColumn
        '
        Me.BranchIDDataGridViewTextBoxColumn.DataPropertyName = "BranchID"
        Me.BranchIDDataGridViewTextBoxColumn.HeaderText = "Branch ID"
        Me.BranchIDDataGridViewTextBoxColumn.Name = "BranchIDDataGridViewTextBoxColumn"
        Me.BranchIDDataGridViewTextBoxColumn.Visible = False
        '
        'SalesPersonID_Column_invoice_lists
        '
        Me.SalesPersonID_Column_invoice_lists.DataPropertyName = "SalesPersonID"
        Me.SalesPersonID_Column_invoice_lists.HeaderText = "Salesperson ID"
        Me.SalesPersonID_Column_invoice_lists.Name = "SalesPersonID_Column_invoice_lists"
        Me.SalesPersonID_Column_invoice_lists.Visible = False
        '
        'VisitorID_Column_invoice_lists
        '
        Me.VisitorID_Column_invoice_lists.DataPropertyName = "VisitorID"
        Me.VisitorID_Column_invoice_lists.HeaderText = "Marketer ID"
        Me.VisitorID_Column_invoice_lists.Name = "VisitorID_Column_invoice_lists"
        Me.VisitorID_Column_invoice_lists.Visible = False
        '
        'VisitorPercent_Column_invoice_lists
        '
        Me.VisitorPercent_Column_invoice_lists.DataPropertyName = "VisitorPercent"
        Me.VisitorPercent_Column_invoice_lists.HeaderText = "Marketer % Commision"
        Me.VisitorPercent_Column_invoice_lists.Name = "VisitorPercent_Column_invoice_lists"
        Me.VisitorPercent_Column_invoice_lists.Visible = False
        '
        'SalesPersonPercent_Column_invoice_lists
        '
        Me.SalesPersonPercent_Column_invoice_lists.DataPropertyName = "SalesPersonPercent"
        Me.SalesPersonPercent_Column_invoice_lists.HeaderText = "Salesperson % Commision"
        Me.SalesPersonPercent_Column_invoice_lists.Name = "SalesPersonPercent_Column_invoice_lists"
        Me.SalesPersonPercent_Column_invoice_lists.Visible = False
        '
        'FrieghtCharge_Column_invoice_lists
        '
        Me.FrieghtCharge_Column_invoice_lists.DataPropertyName = "FrieghtCharge"
        Me.FrieghtCharge_Column_invoice_lists.HeaderText = "Freight Charge"
        Me.FrieghtCharge_Column_invoice_lists.Name = "FrieghtCharge_Column_invoice_lists"
        Me.FrieghtCharge_Column_invoice_lists.Visible = False
        '
        'TaxID_Column_invoice_lists
        '
        Me.TaxID_Column_invoice_lists.DataPropertyName = "TaxID"
        Me.TaxID_Column_invoice_lists.HeaderText = "Tax ID"
        Me.TaxID_Column_invoice_lists.Name = "TaxID_Column_invoice_lists"
        Me.TaxID_Column_invoice_lists.Visible = False
        '
        'TaxAmount_Column_invoice_lists
        '
        Me.TaxAmount_Column_invoice_lists.DataPropertyName = "TaxAmount"
        Me.TaxAmount_Column_invoice_lists.HeaderText = "Tax Amount"
        Me.TaxAmount_Column_invoice_lists.Name = "TaxAmount_Column_invoice_lists"
        Me.TaxAmount_Column_invoice_lists.Visible = False
        '
        'DiscountPercent_Column_invoice_lists
        '
        Me.DiscountPercent_Column_invoice_lists.DataPropertyName = "DiscountPercent"
        Me.DiscountPercent_Column_invoice_lists.HeaderText = "% Discount"
        Me.DiscountPercent_Column_invoice_lists.Name = "DiscountPercent_Column_invoice_lists"
        Me.DiscountPercent_Column_invoice_lists.Visible = False
        '
        'DiscountAmount_Column_invoice_lists
        '
        Me.DiscountAmount_Column_invoice_lists.DataPropertyName = "DiscountAmount"
        Me.DiscountAmount_Column_invoice_lists.HeaderText = "Dis Amount"
        Me.DiscountAmount_Column_invoice_lists.Name = "DiscountAmount_Column_invoice_lists"
        Me.DiscountAmount_Column_invoice_lists.Visible = False
        '
        'WagePercent_Column_invoice_lists
        '
        Me.WagePercent_Column_invoice_lists.DataPropertyName = "WagePercent"
        Me.WagePercent_Column_invoice_lists.HeaderText = "Wage %"
        Me.WagePercent_Column_invoice_lists.Name = "WagePercent_Column_invoice_lists"
        Me.WagePercent_Column_invoice_lists.Visible = False
        '
        'WageAmount_Column_invoice_lists
        '
        Me.WageAmount_Column_invoice_lists.DataPropertyName = "WageAmount"
        Me.WageAmount_Column_invoice_lists.HeaderText = "Wage Amnt"
        Me.WageAmount_Column_invoice_lists.Name = "WageAmount_Column_invoice_lists"
        Me.WageAmount_Column_invoice_lists.Visible = False
        '
        'PrintTextHeader_Column_invoice_lists
        '
        Me.PrintTextHeader_Column_invoice_lists.DataPropertyName = "PrintTextHeader"
        Me.PrintTextHeader_Column_invoice_lists.HeaderText = "Header txt"
        Me.PrintTextHeader_Column_invoice_lists.Name = "PrintTextHeader_Column_invoice_lists"
        Me.PrintTextHeader_Column_invoice_lists.Visible = False
        '
        'PrintTextFooter_Column_invoice_lists
        '
        Me.PrintTextFooter_Column_invoice_lists.DataPropertyName = "PrintTextFooter"
        Me.PrintTextFooter_Column_invoice_lists.HeaderText = "Footer txt"
        Me.PrintTextFooter_Column_invoice_lists.Name = "PrintTextFooter_Column_invoice_lists"
        Me.PrintTextFooter_Column_invoice_lists.Visible = False
        '
        'CashAmountGot_Column_invoice_lists
        '
        Me.CashAmountGot_Column_invoice_lists.DataPropertyName = "CashAmountGot"
        Me.CashAmountGot_Column_invoice_lists.HeaderText = "Received Cash"
        Me.CashAmountGot_Column_invoice_lists.Name = "CashAmountGot_Column_invoice_lists"
        Me.CashAmountGot_Column_invoice_lists.Visible = False
        '
        'CheckAmountGot_Column_invoice_lists
        '
        Me.CheckAmountGot_Column_invoice_lists.DataPropertyName = "CheckAmountGot"
        Me.CheckAmountGot_Column_invoice_lists.HeaderText = "Cheq Received"
        Me.CheckAmountGot_Column_invoice_lists.Name = "CheckAmountGot_Column_invoice_lists"
        Me.CheckAmountGot_Column_invoice_lists.Visible = False
        '
        'ATMAmountGot_Column_invoice_lists
        '
        Me.ATMAmountGot_Column_invoice_lists.DataPropertyName = "ATMAmountGot"
        Me.ATMAmountGot_Column_invoice_lists.HeaderText = "POS received"
        Me.ATMAmountGot_Column_invoice_lists.Name = "ATMAmountGot_Column_invoice_lists"
        Me.ATMAmountGot_Column_invoice_lists.Visible = False
        '
        'ImageAlbum_Column_invoice_lists
        '
        Me.ImageAlbum_Column_invoice_lists.DataPropertyName = "ImageAlbum"
        Me.ImageAlbum_Column_invoice_lists.HeaderText = "Album ID"
        Me.ImageAlbum_Column_invoice_lists.Name = "ImageAlbum_Column_invoice_lists"
        Me.ImageAlbum_Column_invoice_lists.Visible = False
        '
        'CashRegisterID_Column_invoice_lists
        '
        Me.CashRegisterID_Column_invoice_lists.DataPropertyName = "CashRegisterID"
        Me.CashRegisterID_Column_invoice_lists.HeaderText = "Cash register ID"
        Me.CashRegisterID_Column_invoice_lists.Name = "CashRegisterID_Column_invoice_lists"
        Me.CashRegisterID_Column_invoice_lists.Visible = False
        '
        'SalesLoad_Column
        '
        Me.SalesLoad_Column.HeaderText = "Select"
        Me.SalesLoad_Column.Name = "SalesLoad_Column"
        Me.SalesLoad_Column.Text = "Edit"
        Me.SalesLoad_Column.Width = 50
        '
        'Column_print
        '
        Me.Column_print.HeaderText = "Print"
        Me.Column_print.Image = My.Resources.Resources.printer
        Me.Column_print.Name = "Column_print"
        Me.Column_print.ToolTipText = "Print this invoice"
        Me.Column_print.Width = 45
        '
        'Column_delete_list
        '
        Me.Column_delete_list.HeaderText = "Delete"
        Me.Column_delete_list.Image = My.Resources.Resources.misc06
        Me.Column_delete_list.Name = "Column_delete_list"
        Me.Column_delete_list.ToolTipText = "Delete this invoice"
        Me.Column_delete_list.Width = 45
        '
        'InvoiceheaderBindingSource
        '
        Me.InvoiceheaderBindingSource.DataMember = "Invoice_header"
        Me.InvoiceheaderBindingSource.DataSource = Me.DataSet_invoice
        '
        'Tx_SalesPersonName
        '
        Me.Tx_SalesPersonName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tx_SalesPersonName.Location = New System.Drawing.Point(167, 93)
        Me.Tx_SalesPersonName.Name = "Tx_SalesPersonName"
        Me.Tx_SalesPersonName.Size = New System.Drawing.Size(278, 20)
        Me.Tx_SalesPersonName.TabIndex = 59
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Tx_purchaseOrderNo)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.tx_comments)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.tx_voucherNo)
        Me.GroupBox1.Controls.Add(Me.tx_invoiceno)
        Me.GroupBox1.Controls.Add(Me.Tx_SalesPersonName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.tx_salesperson_id)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 58)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(455, 119)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Quotation information"
        '
        'Tx_purchaseOrderNo
        '
        Me.Tx_purchaseOrderNo.Enabled = False
        Me.Tx_purchaseOrderNo.Location = New System.Drawing.Point(345, 46)
        Me.Tx_purchaseOrderNo.Name = "Tx_purchaseOrderNo"
        Me.Tx_purchaseOrderNo.Size = New System.Drawing.Size(100, 20)
        Me.Tx_purchaseOrderNo.TabIndex = 75
        Me.Tx_purchaseOrderNo.Text = "-"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(76, 46)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'tx_comments
        '
        Me.tx_comments.Location = New System.Drawing.Point(76, 69)
        Me.tx_comments.Name = "tx_comments"
        Me.tx_comments.Size = New System.Drawing.Size(369, 20)
        Me.tx_comments.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Comments:"
        '
        'tx_voucherNo
        '
        Me.tx_voucherNo.Enabled = False
        Me.tx_voucherNo.Location = New System.Drawing.Point(345, 21)
        Me.tx_voucherNo.Name = "tx_voucherNo"
        Me.tx_voucherNo.Size = New System.Drawing.Size(100, 20)
        Me.tx_voucherNo.TabIndex = 0
        '
        'tx_invoiceno
        '
        Me.tx_invoiceno.Location = New System.Drawing.Point(76, 21)
        Me.tx_invoiceno.Name = "tx_invoiceno"
        Me.tx_invoiceno.Size = New System.Drawing.Size(93, 20)
        Me.tx_invoiceno.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Qutation No:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(44, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Date:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(305, 50)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 13)
        Me.Label26.TabIndex = 74
        Me.Label26.Text = "PO No:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(286, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "System ID:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(278, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Account #:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.tx_customer_name)
        Me.GroupBox2.Controls.Add(Me.ComboBox_buyers)
        Me.GroupBox2.Controls.Add(Me.Tx_deliveryAddress)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Tx_Buyer_address)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Tx_Buyer_phone)
        Me.GroupBox2.Controls.Add(Me.tx_buyerID)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Location = New System.Drawing.Point(511, 58)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(493, 119)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Buyer"
        '
        'ComboBox_buyers
        '
        Me.ComboBox_buyers.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_buyers.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_buyers.FormattingEnabled = True
        Me.ComboBox_buyers.Location = New System.Drawing.Point(72, 21)
        Me.ComboBox_buyers.Name = "ComboBox_buyers"
        Me.ComboBox_buyers.Size = New System.Drawing.Size(196, 21)
        Me.ComboBox_buyers.TabIndex = 1
        '
        'Tx_deliveryAddress
        '
        Me.Tx_deliveryAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_deliveryAddress.Location = New System.Drawing.Point(72, 93)
        Me.Tx_deliveryAddress.Name = "Tx_deliveryAddress"
        Me.Tx_deliveryAddress.Size = New System.Drawing.Size(407, 20)
        Me.Tx_deliveryAddress.TabIndex = 6
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(19, 97)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(50, 13)
        Me.Label16.TabIndex = 90
        Me.Label16.Text = "Delivery:"
        '
        'Tx_Buyer_address
        '
        Me.Tx_Buyer_address.Location = New System.Drawing.Point(72, 69)
        Me.Tx_Buyer_address.Name = "Tx_Buyer_address"
        Me.Tx_Buyer_address.Size = New System.Drawing.Size(407, 20)
        Me.Tx_Buyer_address.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(19, 73)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 13)
        Me.Label19.TabIndex = 88
        Me.Label19.Text = "Address:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(298, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 13)
        Me.Label18.TabIndex = 87
        Me.Label18.Text = "Phone:"
        '
        'Tx_Buyer_phone
        '
        Me.Tx_Buyer_phone.Location = New System.Drawing.Point(342, 46)
        Me.Tx_Buyer_phone.Name = "Tx_Buyer_phone"
        Me.Tx_Buyer_phone.Size = New System.Drawing.Size(137, 20)
        Me.Tx_Buyer_phone.TabIndex = 4
        '
        'tx_buyerID
        '
        Me.tx_buyerID.Location = New System.Drawing.Point(342, 21)
        Me.tx_buyerID.Name = "tx_buyerID"
        Me.tx_buyerID.Size = New System.Drawing.Size(137, 20)
        Me.tx_buyerID.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(19, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 13)
        Me.Label15.TabIndex = 86
        Me.Label15.Text = "Account:"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(145, 355)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox1.TabIndex = 64
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Tx_subTotal
        '
        Me.Tx_subTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_subTotal.Location = New System.Drawing.Point(852, 473)
        Me.Tx_subTotal.Name = "Tx_subTotal"
        Me.Tx_subTotal.Size = New System.Drawing.Size(150, 20)
        Me.Tx_subTotal.TabIndex = 66
        Me.Tx_subTotal.Text = "0"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(815, 573)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 13)
        Me.Label13.TabIndex = 65
        Me.Label13.Text = "Total :"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(857, 38)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 13)
        Me.Label14.TabIndex = 68
        Me.Label14.Text = "Currency:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(916, 33)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(87, 21)
        Me.ComboBox1.TabIndex = 67
        '
        'GroupBox_list
        '
        Me.GroupBox_list.BackColor = System.Drawing.Color.Azure
        Me.GroupBox_list.Controls.Add(Me.Button1)
        Me.GroupBox_list.Controls.Add(Me.GroupBox3)
        Me.GroupBox_list.Controls.Add(Me.Label44)
        Me.GroupBox_list.Controls.Add(Me.GroupBox_print)
        Me.GroupBox_list.Controls.Add(Me.DataGridView2)
        Me.GroupBox_list.Location = New System.Drawing.Point(330, 478)
        Me.GroupBox_list.Name = "GroupBox_list"
        Me.GroupBox_list.Size = New System.Drawing.Size(991, 543)
        Me.GroupBox_list.TabIndex = 69
        Me.GroupBox_list.TabStop = False
        Me.GroupBox_list.Text = "List of Qutations"
        Me.GroupBox_list.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(895, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(49, 23)
        Me.Button1.TabIndex = 53
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GroupBox3.Controls.Add(Me.CheckBox_DateFilterAction)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Button_onlyToday_invoices)
        Me.GroupBox3.Controls.Add(Me.Button_search)
        Me.GroupBox3.Controls.Add(Me.Label45)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.TX_search_voucher_ID)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker_fromSearch)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker_ToSearch)
        Me.GroupBox3.Controls.Add(Me.TX_search_invoice_no)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Location = New System.Drawing.Point(22, 21)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(916, 74)
        Me.GroupBox3.TabIndex = 1016
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Search Quotation"
        '
        'CheckBox_DateFilterAction
        '
        Me.CheckBox_DateFilterAction.AutoSize = True
        Me.CheckBox_DateFilterAction.Checked = True
        Me.CheckBox_DateFilterAction.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_DateFilterAction.Location = New System.Drawing.Point(550, 19)
        Me.CheckBox_DateFilterAction.Name = "CheckBox_DateFilterAction"
        Me.CheckBox_DateFilterAction.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox_DateFilterAction.TabIndex = 1018
        Me.CheckBox_DateFilterAction.Text = "CheckBox2"
        Me.CheckBox_DateFilterAction.UseVisualStyleBackColor = True
        Me.CheckBox_DateFilterAction.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(687, 47)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(189, 23)
        Me.Button4.TabIndex = 1017
        Me.Button4.Text = "Show All Dates"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button_onlyToday_invoices
        '
        Me.Button_onlyToday_invoices.Location = New System.Drawing.Point(687, 22)
        Me.Button_onlyToday_invoices.Name = "Button_onlyToday_invoices"
        Me.Button_onlyToday_invoices.Size = New System.Drawing.Size(189, 23)
        Me.Button_onlyToday_invoices.TabIndex = 1016
        Me.Button_onlyToday_invoices.Text = "Show only Quotations of Today"
        Me.Button_onlyToday_invoices.UseVisualStyleBackColor = True
        '
        'Button_search
        '
        Me.Button_search.Location = New System.Drawing.Point(531, 41)
        Me.Button_search.Name = "Button_search"
        Me.Button_search.Size = New System.Drawing.Size(75, 23)
        Me.Button_search.TabIndex = 1015
        Me.Button_search.Text = "Search"
        Me.Button_search.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(17, 50)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(64, 13)
        Me.Label45.TabIndex = 1014
        Me.Label45.Text = "Voucher ID:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(257, 26)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(61, 13)
        Me.Label42.TabIndex = 1008
        Me.Label42.Text = "From Date:"
        '
        'TX_search_voucher_ID
        '
        Me.TX_search_voucher_ID.Location = New System.Drawing.Point(83, 46)
        Me.TX_search_voucher_ID.Name = "TX_search_voucher_ID"
        Me.TX_search_voucher_ID.Size = New System.Drawing.Size(100, 20)
        Me.TX_search_voucher_ID.TabIndex = 1013
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(269, 50)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(49, 13)
        Me.Label43.TabIndex = 1009
        Me.Label43.Text = "To Date:"
        '
        'DateTimePicker_fromSearch
        '
        Me.DateTimePicker_fromSearch.Location = New System.Drawing.Point(324, 22)
        Me.DateTimePicker_fromSearch.Name = "DateTimePicker_fromSearch"
        Me.DateTimePicker_fromSearch.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker_fromSearch.TabIndex = 1010
        '
        'DateTimePicker_ToSearch
        '
        Me.DateTimePicker_ToSearch.Location = New System.Drawing.Point(324, 46)
        Me.DateTimePicker_ToSearch.Name = "DateTimePicker_ToSearch"
        Me.DateTimePicker_ToSearch.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker_ToSearch.TabIndex = 1011
        '
        'TX_search_invoice_no
        '
        Me.TX_search_invoice_no.Location = New System.Drawing.Point(83, 22)
        Me.TX_search_invoice_no.Name = "TX_search_invoice_no"
        Me.TX_search_invoice_no.Size = New System.Drawing.Size(100, 20)
        Me.TX_search_invoice_no.TabIndex = 1004
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(10, 26)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(75, 13)
        Me.Label41.TabIndex = 1006
        Me.Label41.Text = "Quotation No:"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(402, 24)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(138, 13)
        Me.Label44.TabIndex = 1012
        Me.Label44.Text = "Only Invoices to Customer:"
        '
        'GroupBox_print
        '
        Me.GroupBox_print.Controls.Add(Me.Label27)
        Me.GroupBox_print.Location = New System.Drawing.Point(188, 242)
        Me.GroupBox_print.Name = "GroupBox_print"
        Me.GroupBox_print.Size = New System.Drawing.Size(616, 85)
        Me.GroupBox_print.TabIndex = 1003
        Me.GroupBox_print.TabStop = False
        Me.GroupBox_print.Text = "Printing"
        Me.GroupBox_print.Visible = False
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.ForeColor = System.Drawing.Color.Teal
        Me.Label27.Location = New System.Drawing.Point(224, 39)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(348, 22)
        Me.Label27.TabIndex = 1002
        Me.Label27.Text = "Preparing invoice for print, please wait"
        '
        'Label_selectedCurrency
        '
        Me.Label_selectedCurrency.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_selectedCurrency.ForeColor = System.Drawing.Color.Gold
        Me.Label_selectedCurrency.Location = New System.Drawing.Point(20, 477)
        Me.Label_selectedCurrency.Name = "Label_selectedCurrency"
        Me.Label_selectedCurrency.Size = New System.Drawing.Size(348, 22)
        Me.Label_selectedCurrency.TabIndex = 1000
        Me.Label_selectedCurrency.Text = "Selected currency for this invoice is: USD"
        Me.Label_selectedCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.Yellow
        Me.Label20.Location = New System.Drawing.Point(756, 477)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 13)
        Me.Label20.TabIndex = 1000
        Me.Label20.Text = "(USD)"
        Me.Label20.Visible = False
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.Yellow
        Me.Label21.Location = New System.Drawing.Point(756, 502)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 13)
        Me.Label21.TabIndex = 1000
        Me.Label21.Text = "(USD)"
        Me.Label21.Visible = False
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.Yellow
        Me.Label22.Location = New System.Drawing.Point(756, 526)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 13)
        Me.Label22.TabIndex = 1000
        Me.Label22.Text = "(USD)"
        Me.Label22.Visible = False
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.Yellow
        Me.Label23.Location = New System.Drawing.Point(722, 550)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 13)
        Me.Label23.TabIndex = 1000
        Me.Label23.Text = "(USD)"
        Me.Label23.Visible = False
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.Yellow
        Me.Label24.Location = New System.Drawing.Point(756, 573)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 13)
        Me.Label24.TabIndex = 1000
        Me.Label24.Text = "(USD)"
        Me.Label24.Visible = False
        '
        'Label_nochagneCurrency
        '
        Me.Label_nochagneCurrency.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_nochagneCurrency.AutoSize = True
        Me.Label_nochagneCurrency.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label_nochagneCurrency.ForeColor = System.Drawing.Color.Gold
        Me.Label_nochagneCurrency.Location = New System.Drawing.Point(564, 40)
        Me.Label_nochagneCurrency.Name = "Label_nochagneCurrency"
        Me.Label_nochagneCurrency.Size = New System.Drawing.Size(293, 13)
        Me.Label_nochagneCurrency.TabIndex = 76
        Me.Label_nochagneCurrency.Text = "When edit an invoice, you can not change currency"
        Me.Label_nochagneCurrency.Visible = False
        '
        'GroupBox_printing
        '
        Me.GroupBox_printing.Controls.Add(Me.Label25)
        Me.GroupBox_printing.Location = New System.Drawing.Point(313, 252)
        Me.GroupBox_printing.Name = "GroupBox_printing"
        Me.GroupBox_printing.Size = New System.Drawing.Size(426, 65)
        Me.GroupBox_printing.TabIndex = 1001
        Me.GroupBox_printing.TabStop = False
        Me.GroupBox_printing.Text = "Printing"
        Me.GroupBox_printing.Visible = False
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.Sienna
        Me.Label25.Location = New System.Drawing.Point(34, 22)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(348, 22)
        Me.Label25.TabIndex = 1002
        Me.Label25.Text = "Preparing qutation for print, please wait"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(5, 186)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(17, 34)
        Me.Button2.TabIndex = 1002
        Me.Button2.Text = "+"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label28.Location = New System.Drawing.Point(27, 517)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(164, 22)
        Me.Label28.TabIndex = 1004
        Me.Label28.Text = "Terms of Payment:"
        '
        'Tx_Total_net_to_pay
        '
        Me.Tx_Total_net_to_pay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_Total_net_to_pay.Enabled = False
        Me.Tx_Total_net_to_pay.Location = New System.Drawing.Point(853, 592)
        Me.Tx_Total_net_to_pay.Name = "Tx_Total_net_to_pay"
        Me.Tx_Total_net_to_pay.ReadOnly = True
        Me.Tx_Total_net_to_pay.Size = New System.Drawing.Size(149, 20)
        Me.Tx_Total_net_to_pay.TabIndex = 1006
        Me.Tx_Total_net_to_pay.Text = "0"
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(785, 596)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(62, 13)
        Me.Label29.TabIndex = 1007
        Me.Label29.Text = "Net to Pay:"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "Print"
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.printer
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ToolTipText = "Print this invoice"
        Me.DataGridViewImageColumn1.Width = 45
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = "Delete"
        Me.DataGridViewImageColumn2.Image = My.Resources.Resources.misc06
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ToolTipText = "Delete this invoice"
        Me.DataGridViewImageColumn2.Width = 45
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.Customize
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(406, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(161, 34)
        Me.Button3.TabIndex = 1023
        Me.Button3.Text = "Quotation Setting"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'BT_Print
        '
        Me.BT_Print.Image = My.Resources.Resources.printer
        Me.BT_Print.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Print.Location = New System.Drawing.Point(289, 6)
        Me.BT_Print.Name = "BT_Print"
        Me.BT_Print.Size = New System.Drawing.Size(116, 34)
        Me.BT_Print.TabIndex = 13
        Me.BT_Print.Text = "Print"
        Me.BT_Print.UseVisualStyleBackColor = True
        '
        'BT_list
        '
        Me.BT_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_list.Image = CType(resources.GetObject("BT_list.Image"), System.Drawing.Image)
        Me.BT_list.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_list.Location = New System.Drawing.Point(837, 6)
        Me.BT_list.Name = "BT_list"
        Me.BT_list.Size = New System.Drawing.Size(163, 23)
        Me.BT_list.TabIndex = 12
        Me.BT_list.Text = "List of Qutations"
        Me.BT_list.UseVisualStyleBackColor = True
        '
        'Bt_new
        '
        Me.Bt_new.Image = My.Resources.Resources.b092
        Me.Bt_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_new.Location = New System.Drawing.Point(22, 6)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(109, 34)
        Me.Bt_new.TabIndex = 11
        Me.Bt_new.Text = "New Qutation"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'BT_post
        '
        Me.BT_post.Image = My.Resources.Resources.SAVE
        Me.BT_post.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_post.Location = New System.Drawing.Point(133, 6)
        Me.BT_post.Name = "BT_post"
        Me.BT_post.Size = New System.Drawing.Size(150, 33)
        Me.BT_post.TabIndex = 6
        Me.BT_post.Text = "Save"
        Me.BT_post.UseVisualStyleBackColor = True
        '
        'tx_taxAmountPercent
        '
        Me.tx_taxAmountPercent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tx_taxAmountPercent.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tx_taxAmountPercent.Location = New System.Drawing.Point(771, 546)
        Me.tx_taxAmountPercent.Margin = New System.Windows.Forms.Padding(0)
        Me.tx_taxAmountPercent.Name = "tx_taxAmountPercent"
        Me.tx_taxAmountPercent.Size = New System.Drawing.Size(35, 24)
        Me.tx_taxAmountPercent.TabIndex = 1024
        Me.tx_taxAmountPercent.Text = "0"
        '
        'Label39
        '
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(759, 549)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(15, 13)
        Me.Label39.TabIndex = 1025
        Me.Label39.Text = "+"
        '
        'Tx_subTotal_digit
        '
        Me.Tx_subTotal_digit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_subTotal_digit.Location = New System.Drawing.Point(771, 429)
        Me.Tx_subTotal_digit.Name = "Tx_subTotal_digit"
        Me.Tx_subTotal_digit.Size = New System.Drawing.Size(150, 20)
        Me.Tx_subTotal_digit.TabIndex = 1026
        Me.Tx_subTotal_digit.Text = "0"
        Me.Tx_subTotal_digit.Visible = False
        '
        'CheckBox_printAfterSave
        '
        Me.CheckBox_printAfterSave.AutoSize = True
        Me.CheckBox_printAfterSave.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_printAfterSave.Checked = True
        Me.CheckBox_printAfterSave.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_printAfterSave.Location = New System.Drawing.Point(235, 27)
        Me.CheckBox_printAfterSave.Name = "CheckBox_printAfterSave"
        Me.CheckBox_printAfterSave.Size = New System.Drawing.Size(48, 17)
        Me.CheckBox_printAfterSave.TabIndex = 1027
        Me.CheckBox_printAfterSave.Text = "Print"
        Me.CheckBox_printAfterSave.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(638, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 1029
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'TextBox_repost
        '
        Me.TextBox_repost.Location = New System.Drawing.Point(719, 7)
        Me.TextBox_repost.Name = "TextBox_repost"
        Me.TextBox_repost.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_repost.TabIndex = 1030
        Me.TextBox_repost.Text = "0"
        Me.TextBox_repost.Visible = False
        '
        'invoice_detailsBindingSource
        '
        Me.invoice_detailsBindingSource.DataMember = "invoice_details"
        Me.invoice_detailsBindingSource.DataSource = Me.DataSet_invoice
        '
        'Invoice_detailsTableAdapter
        '
        Me.Invoice_detailsTableAdapter.ClearBeforeFill = True
        '
        'Invoice_headerTableAdapter
        '
        Me.Invoice_headerTableAdapter.ClearBeforeFill = True
        '
        'invoice_detailsBindingSource_print
        '
        Me.invoice_detailsBindingSource_print.DataMember = "invoice_details"
        Me.invoice_detailsBindingSource_print.DataSource = Me.DataSet_invoice_print
        '
        'DataSet_invoice_print
        '
        Me.DataSet_invoice_print.DataSetName = "DataSet_invoice"
        Me.DataSet_invoice_print.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Invoice_detailsTableAdapter_print
        '
        Me.Invoice_detailsTableAdapter_print.ClearBeforeFill = True
        '
        'tx_customer_name
        '
        Me.tx_customer_name.Location = New System.Drawing.Point(72, 46)
        Me.tx_customer_name.Name = "tx_customer_name"
        Me.tx_customer_name.Size = New System.Drawing.Size(196, 20)
        Me.tx_customer_name.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(31, 51)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 1005
        Me.Label10.Text = "Name:"
        '
        'Form_qutation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(1021, 639)
        Me.Controls.Add(Me.TextBox_repost)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox_list)
        Me.Controls.Add(Me.tx_taxAmountPercent)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Tx_Total_net_to_pay)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox_printing)
        Me.Controls.Add(Me.Label_nochagneCurrency)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Tx_subTotal)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.tx_discount)
        Me.Controls.Add(Me.tx_taxAmount)
        Me.Controls.Add(Me.Tx_Total)
        Me.Controls.Add(Me.Tx_extra)
        Me.Controls.Add(Me.BT_Print)
        Me.Controls.Add(Me.BT_list)
        Me.Controls.Add(Me.Bt_new)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Tx_subTotal_digit)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.CheckBox_printAfterSave)
        Me.Controls.Add(Me.BT_post)
        Me.Controls.Add(Me.Label_selectedCurrency)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_qutation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Qutation (Preforma)"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicedetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_invoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceheaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox_list.ResumeLayout(False)
        Me.GroupBox_list.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox_print.ResumeLayout(False)
        Me.GroupBox_printing.ResumeLayout(False)
        CType(Me.invoice_detailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.invoice_detailsBindingSource_print, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_invoice_print, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
