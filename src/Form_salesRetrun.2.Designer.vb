Partial Class Form_salesRetrun
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_salesRetrun))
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
        Me.shand = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.StoreID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemDescrption_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.imei_Column_main = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itemyear_column_main = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qty_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Price_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Serialno_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pricecode_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoicedetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_invoice = New talvovio.DataSet_invoice()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Id_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Date_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_clientName = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Button_search = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TX_search_voucher_ID = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.DateTimePicker_fromSearch = New System.Windows.Forms.DateTimePicker()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.DateTimePicker_ToSearch = New System.Windows.Forms.DateTimePicker()
        Me.TX_search_invoice_no = New System.Windows.Forms.TextBox()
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
        Me.Tx_Total_paid = New System.Windows.Forms.TextBox()
        Me.Tx_Total_net_to_pay = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Tx_Total_remained = New System.Windows.Forms.TextBox()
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
        Me.CheckBox_pricelabel = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label_balance = New System.Windows.Forms.Label()
        Me.tx_cheque_payment = New System.Windows.Forms.TextBox()
        Me.tx_ATM_payment = New System.Windows.Forms.TextBox()
        Me.tx_cash_payment = New System.Windows.Forms.TextBox()
        Me.invoice_detailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Invoice_detailsTableAdapter = New talvovio.DataSet_invoiceTableAdapters.invoice_detailsTableAdapter()
        Me.Invoice_headerTableAdapter = New talvovio.DataSet_invoiceTableAdapters.Invoice_headerTableAdapter()
        Me.invoice_detailsBindingSource_print = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_invoice_print = New talvovio.DataSet_invoice()
        Me.Invoice_detailsTableAdapter_print = New talvovio.DataSet_invoiceTableAdapters.invoice_detailsTableAdapter()
        Me.GroupBox_WHOLESALE = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ws_tx_qty = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ws_tx_price = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ws_tx_description = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ws_tx_itemid = New System.Windows.Forms.TextBox()
        Me.Button_WHOLESALE = New System.Windows.Forms.Button()
        Me.CheckBox_cashPurchase = New System.Windows.Forms.CheckBox()
        Me.TabControl_payments = New System.Windows.Forms.TabControl()
        Me.TabPage_paid_by_cash = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Tx_CashAccountName = New System.Windows.Forms.TextBox()
        Me.tx_CashID = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TabPage_paid_by_pos = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Tx_bank_account_debit_pos_name = New System.Windows.Forms.TextBox()
        Me.Tx_bank_account_debit_pos = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.GroupBox_card16digit = New System.Windows.Forms.GroupBox()
        Me.label_posINfo = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.ComboBox_posList = New System.Windows.Forms.ComboBox()
        Me.Tx_card_name = New System.Windows.Forms.TextBox()
        Me.PictureBox_americanexpress = New System.Windows.Forms.PictureBox()
        Me.PictureBox_maestro = New System.Windows.Forms.PictureBox()
        Me.PictureBox_mastercard = New System.Windows.Forms.PictureBox()
        Me.PictureBox_visa = New System.Windows.Forms.PictureBox()
        Me.ComboBox_cardType = New System.Windows.Forms.ComboBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TabPage_paid_by_cheque = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Tx_bank_account_debit_cheque_name = New System.Windows.Forms.TextBox()
        Me.Tx_bank_account_debit_cheque = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.GroupBox_paid_cheque = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker_ChequeDate = New System.Windows.Forms.DateTimePicker()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Tx_SNOfCheque = New System.Windows.Forms.TextBox()
        Me.Tx_bankOfCheque = New System.Windows.Forms.TextBox()
        Me.Tx_BankAccountOfCheque = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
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
        Me.GroupBox_WHOLESALE.SuspendLayout()
        Me.TabControl_payments.SuspendLayout()
        Me.TabPage_paid_by_cash.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage_paid_by_pos.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox_card16digit.SuspendLayout()
        CType(Me.PictureBox_americanexpress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_maestro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_mastercard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_visa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_paid_by_cheque.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox_paid_cheque.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(802, 446)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "+ Extra :"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(791, 470)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "- Discount :"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(807, 494)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "% Tax :"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(794, 421)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Sub Total :"
        '
        'Tx_extra
        '
        Me.Tx_extra.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_extra.Location = New System.Drawing.Point(852, 442)
        Me.Tx_extra.Name = "Tx_extra"
        Me.Tx_extra.Size = New System.Drawing.Size(150, 20)
        Me.Tx_extra.TabIndex = 18
        Me.Tx_extra.Text = "0"
        '
        'Tx_Total
        '
        Me.Tx_Total.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_Total.Enabled = False
        Me.Tx_Total.Location = New System.Drawing.Point(852, 513)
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
        Me.Label11.Location = New System.Drawing.Point(13, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Accepted by:"
        '
        'tx_taxAmount
        '
        Me.tx_taxAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tx_taxAmount.Location = New System.Drawing.Point(852, 490)
        Me.tx_taxAmount.Name = "tx_taxAmount"
        Me.tx_taxAmount.Size = New System.Drawing.Size(150, 20)
        Me.tx_taxAmount.TabIndex = 23
        Me.tx_taxAmount.Text = "0"
        '
        'tx_discount
        '
        Me.tx_discount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tx_discount.Location = New System.Drawing.Point(852, 466)
        Me.tx_discount.Name = "tx_discount"
        Me.tx_discount.Size = New System.Drawing.Size(150, 20)
        Me.tx_discount.TabIndex = 24
        Me.tx_discount.Text = "0"
        '
        'tx_salesperson_id
        '
        Me.tx_salesperson_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tx_salesperson_id.Location = New System.Drawing.Point(83, 93)
        Me.tx_salesperson_id.Name = "tx_salesperson_id"
        Me.tx_salesperson_id.Size = New System.Drawing.Size(58, 20)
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
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Sortno_Column, Me.shand, Me.StoreID_Column, Me.ItemID_Column, Me.ItemDescrption_Column, Me.imei_Column_main, Me.itemyear_column_main, Me.Qty_Column, Me.Price_Column, Me.Discount_Column, Me.Total_Column, Me.Description_Column, Me.Serialno_Column, Me.Id_Column, Me.pricecode_column})
        Me.DataGridView1.DataSource = Me.InvoicedetailsBindingSource
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridView1.Location = New System.Drawing.Point(23, 186)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(979, 229)
        Me.DataGridView1.TabIndex = 0
        '
        'Sortno_Column
        '
        Me.Sortno_Column.DataPropertyName = "sortno"
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle24.NullValue = "0"
        Me.Sortno_Column.DefaultCellStyle = DataGridViewCellStyle24
        Me.Sortno_Column.HeaderText = "SL"
        Me.Sortno_Column.Name = "Sortno_Column"
        Me.Sortno_Column.ReadOnly = True
        Me.Sortno_Column.ToolTipText = "Sort number of line"
        Me.Sortno_Column.Width = 25
        '
        'shand
        '
        Me.shand.DataPropertyName = "shand"
        Me.shand.HeaderText = "SH?"
        Me.shand.Name = "shand"
        Me.shand.ToolTipText = "is this item second hand?"
        Me.shand.Width = 25
        '
        'StoreID_Column
        '
        Me.StoreID_Column.DataPropertyName = "StoreID"
        DataGridViewCellStyle25.NullValue = "0"
        Me.StoreID_Column.DefaultCellStyle = DataGridViewCellStyle25
        Me.StoreID_Column.HeaderText = "Store"
        Me.StoreID_Column.Name = "StoreID_Column"
        Me.StoreID_Column.Width = 35
        '
        'ItemID_Column
        '
        Me.ItemID_Column.DataPropertyName = "itemID"
        DataGridViewCellStyle26.NullValue = "0"
        Me.ItemID_Column.DefaultCellStyle = DataGridViewCellStyle26
        Me.ItemID_Column.HeaderText = "Item ID / Service ID"
        Me.ItemID_Column.Name = "ItemID_Column"
        '
        'ItemDescrption_Column
        '
        Me.ItemDescrption_Column.DataPropertyName = "itemDescrption"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.Cornsilk
        Me.ItemDescrption_Column.DefaultCellStyle = DataGridViewCellStyle27
        Me.ItemDescrption_Column.HeaderText = "Item Description  / Service Name"
        Me.ItemDescrption_Column.Name = "ItemDescrption_Column"
        Me.ItemDescrption_Column.ReadOnly = True
        Me.ItemDescrption_Column.Width = 225
        '
        'imei_Column_main
        '
        Me.imei_Column_main.DataPropertyName = "imei01"
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Teal
        Me.imei_Column_main.DefaultCellStyle = DataGridViewCellStyle28
        Me.imei_Column_main.HeaderText = "IMEI / Unique Serial"
        Me.imei_Column_main.Name = "imei_Column_main"
        Me.imei_Column_main.Width = 150
        '
        'itemyear_column_main
        '
        Me.itemyear_column_main.DataPropertyName = "itemyear"
        Me.itemyear_column_main.HeaderText = "Year"
        Me.itemyear_column_main.Name = "itemyear_column_main"
        Me.itemyear_column_main.Width = 60
        '
        'Qty_Column
        '
        Me.Qty_Column.DataPropertyName = "qty"
        Me.Qty_Column.HeaderText = "Qty"
        Me.Qty_Column.Name = "Qty_Column"
        Me.Qty_Column.Width = 75
        '
        'Price_Column
        '
        Me.Price_Column.DataPropertyName = "price"
        DataGridViewCellStyle29.Format = "N2"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.Price_Column.DefaultCellStyle = DataGridViewCellStyle29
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
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle30.Format = "N2"
        DataGridViewCellStyle30.NullValue = Nothing
        Me.Total_Column.DefaultCellStyle = DataGridViewCellStyle30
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
        'Serialno_Column
        '
        Me.Serialno_Column.DataPropertyName = "serialno"
        Me.Serialno_Column.HeaderText = "Serial #"
        Me.Serialno_Column.Name = "Serialno_Column"
        Me.Serialno_Column.ReadOnly = True
        Me.Serialno_Column.Width = 200
        '
        'Id_Column
        '
        Me.Id_Column.DataPropertyName = "id"
        Me.Id_Column.HeaderText = "id"
        Me.Id_Column.Name = "Id_Column"
        Me.Id_Column.ReadOnly = True
        Me.Id_Column.Visible = False
        '
        'pricecode_column
        '
        Me.pricecode_column.DataPropertyName = "pricecode"
        Me.pricecode_column.HeaderText = "pricecode"
        Me.pricecode_column.Name = "pricecode_column"
        Me.pricecode_column.Visible = False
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
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id_Column_invoice_lists, Me.Date_Column_invoice_lists, Me.Column_clientName, Me.Fdate_Column_invoice_lists, Me.Invno_Column_invoice_lists, Me.Refno_Column_invoice_lists, Me.Description_Column_invoice_lists, Me.ClientID_Column_invoice_lists, Me.Type_Column_invoice_lists, Me.DeliveryAddress_Column_invoice_lists, Me.BillingAddress_Column_invoice_lists, Me.DebitInvAccountID_Column_invoice_lists, Me.CreditInvAccountID_Column_invoice_lists, Me.CurrencyID_Column_invoice_lists, Me.BranchIDDataGridViewTextBoxColumn, Me.SalesPersonID_Column_invoice_lists, Me.VisitorID_Column_invoice_lists, Me.VisitorPercent_Column_invoice_lists, Me.SalesPersonPercent_Column_invoice_lists, Me.FrieghtCharge_Column_invoice_lists, Me.TaxID_Column_invoice_lists, Me.TaxAmount_Column_invoice_lists, Me.DiscountPercent_Column_invoice_lists, Me.DiscountAmount_Column_invoice_lists, Me.WagePercent_Column_invoice_lists, Me.WageAmount_Column_invoice_lists, Me.PrintTextHeader_Column_invoice_lists, Me.PrintTextFooter_Column_invoice_lists, Me.CashAmountGot_Column_invoice_lists, Me.CheckAmountGot_Column_invoice_lists, Me.ATMAmountGot_Column_invoice_lists, Me.ImageAlbum_Column_invoice_lists, Me.CashRegisterID_Column_invoice_lists, Me.SalesLoad_Column, Me.Column_print, Me.Column_delete_list})
        Me.DataGridView2.DataSource = Me.InvoiceheaderBindingSource
        Me.DataGridView2.GridColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridView2.Location = New System.Drawing.Point(17, 119)
        Me.DataGridView2.Name = "DataGridView2"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowTemplate.Height = 35
        Me.DataGridView2.Size = New System.Drawing.Size(968, 403)
        Me.DataGridView2.TabIndex = 52
        Me.DataGridView2.Visible = False
        '
        'Id_Column_invoice_lists
        '
        Me.Id_Column_invoice_lists.DataPropertyName = "id"
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Id_Column_invoice_lists.DefaultCellStyle = DataGridViewCellStyle33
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
        'Column_clientName
        '
        Me.Column_clientName.DataPropertyName = "clientName"
        Me.Column_clientName.HeaderText = "Supplier"
        Me.Column_clientName.Name = "Column_clientName"
        Me.Column_clientName.Width = 150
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
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Gray
        Me.Invno_Column_invoice_lists.DefaultCellStyle = DataGridViewCellStyle34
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
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        Me.Description_Column_invoice_lists.DefaultCellStyle = DataGridViewCellStyle35
        Me.Description_Column_invoice_lists.HeaderText = "Comments"
        Me.Description_Column_invoice_lists.Name = "Description_Column_invoice_lists"
        Me.Description_Column_invoice_lists.Width = 250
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
        Me.Tx_SalesPersonName.Location = New System.Drawing.Point(147, 93)
        Me.Tx_SalesPersonName.Name = "Tx_SalesPersonName"
        Me.Tx_SalesPersonName.ReadOnly = True
        Me.Tx_SalesPersonName.Size = New System.Drawing.Size(305, 20)
        Me.Tx_SalesPersonName.TabIndex = 59
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Tx_purchaseOrderNo)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.tx_comments)
        Me.GroupBox1.Controls.Add(Me.tx_voucherNo)
        Me.GroupBox1.Controls.Add(Me.tx_invoiceno)
        Me.GroupBox1.Controls.Add(Me.Tx_SalesPersonName)
        Me.GroupBox1.Controls.Add(Me.tx_salesperson_id)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 58)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(463, 119)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Return info"
        '
        'Tx_purchaseOrderNo
        '
        Me.Tx_purchaseOrderNo.Location = New System.Drawing.Point(352, 46)
        Me.Tx_purchaseOrderNo.Name = "Tx_purchaseOrderNo"
        Me.Tx_purchaseOrderNo.Size = New System.Drawing.Size(100, 20)
        Me.Tx_purchaseOrderNo.TabIndex = 75
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(83, 46)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(182, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'tx_comments
        '
        Me.tx_comments.Location = New System.Drawing.Point(83, 69)
        Me.tx_comments.Name = "tx_comments"
        Me.tx_comments.Size = New System.Drawing.Size(369, 20)
        Me.tx_comments.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(23, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Comments:"
        '
        'tx_voucherNo
        '
        Me.tx_voucherNo.Enabled = False
        Me.tx_voucherNo.Location = New System.Drawing.Point(352, 22)
        Me.tx_voucherNo.Name = "tx_voucherNo"
        Me.tx_voucherNo.Size = New System.Drawing.Size(100, 20)
        Me.tx_voucherNo.TabIndex = 0
        '
        'tx_invoiceno
        '
        Me.tx_invoiceno.Location = New System.Drawing.Point(83, 22)
        Me.tx_invoiceno.Name = "tx_invoiceno"
        Me.tx_invoiceno.Size = New System.Drawing.Size(100, 20)
        Me.tx_invoiceno.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Return No:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(50, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Date:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(297, 49)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(52, 13)
        Me.Label26.TabIndex = 74
        Me.Label26.Text = "Sales No:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(289, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "System ID:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(321, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Account #:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Info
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
        Me.GroupBox2.Text = "Buyer info"
        '
        'ComboBox_buyers
        '
        Me.ComboBox_buyers.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_buyers.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_buyers.FormattingEnabled = True
        Me.ComboBox_buyers.Location = New System.Drawing.Point(72, 21)
        Me.ComboBox_buyers.Name = "ComboBox_buyers"
        Me.ComboBox_buyers.Size = New System.Drawing.Size(243, 21)
        Me.ComboBox_buyers.TabIndex = 1003
        '
        'Tx_deliveryAddress
        '
        Me.Tx_deliveryAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_deliveryAddress.Location = New System.Drawing.Point(72, 93)
        Me.Tx_deliveryAddress.Name = "Tx_deliveryAddress"
        Me.Tx_deliveryAddress.Size = New System.Drawing.Size(407, 20)
        Me.Tx_deliveryAddress.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(21, 97)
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
        Me.Tx_Buyer_address.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(21, 73)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 13)
        Me.Label19.TabIndex = 88
        Me.Label19.Text = "Address:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(30, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 13)
        Me.Label18.TabIndex = 87
        Me.Label18.Text = "Phone:"
        '
        'Tx_Buyer_phone
        '
        Me.Tx_Buyer_phone.Location = New System.Drawing.Point(72, 46)
        Me.Tx_Buyer_phone.Name = "Tx_Buyer_phone"
        Me.Tx_Buyer_phone.Size = New System.Drawing.Size(144, 20)
        Me.Tx_Buyer_phone.TabIndex = 2
        '
        'tx_buyerID
        '
        Me.tx_buyerID.Location = New System.Drawing.Point(380, 21)
        Me.tx_buyerID.Name = "tx_buyerID"
        Me.tx_buyerID.Size = New System.Drawing.Size(99, 20)
        Me.tx_buyerID.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(30, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 13)
        Me.Label15.TabIndex = 86
        Me.Label15.Text = "Name:"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(646, 313)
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
        Me.Tx_subTotal.Location = New System.Drawing.Point(852, 417)
        Me.Tx_subTotal.Name = "Tx_subTotal"
        Me.Tx_subTotal.Size = New System.Drawing.Size(150, 20)
        Me.Tx_subTotal.TabIndex = 66
        Me.Tx_subTotal.Text = "0"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(815, 517)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 13)
        Me.Label13.TabIndex = 65
        Me.Label13.Text = "Total :"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(744, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(174, 13)
        Me.Label14.TabIndex = 68
        Me.Label14.Text = "Selected Currency for this Invoice:"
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
        Me.GroupBox_list.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.GroupBox_list.Controls.Add(Me.Button1)
        Me.GroupBox_list.Controls.Add(Me.GroupBox3)
        Me.GroupBox_list.Controls.Add(Me.Label44)
        Me.GroupBox_list.Controls.Add(Me.GroupBox_print)
        Me.GroupBox_list.Controls.Add(Me.DataGridView2)
        Me.GroupBox_list.Location = New System.Drawing.Point(681, 533)
        Me.GroupBox_list.Name = "GroupBox_list"
        Me.GroupBox_list.Size = New System.Drawing.Size(1002, 538)
        Me.GroupBox_list.TabIndex = 69
        Me.GroupBox_list.TabStop = False
        Me.GroupBox_list.Text = "List of sales returns"
        Me.GroupBox_list.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(929, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(49, 23)
        Me.Button1.TabIndex = 53
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GroupBox3.Controls.Add(Me.Button_search)
        Me.GroupBox3.Controls.Add(Me.Label45)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.TX_search_voucher_ID)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker_fromSearch)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker_ToSearch)
        Me.GroupBox3.Controls.Add(Me.TX_search_invoice_no)
        Me.GroupBox3.Location = New System.Drawing.Point(17, 42)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(968, 69)
        Me.GroupBox3.TabIndex = 1016
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Search Purchase"
        '
        'Button_search
        '
        Me.Button_search.Location = New System.Drawing.Point(531, 39)
        Me.Button_search.Name = "Button_search"
        Me.Button_search.Size = New System.Drawing.Size(75, 23)
        Me.Button_search.TabIndex = 1015
        Me.Button_search.Text = "Search"
        Me.Button_search.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(17, 48)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(64, 13)
        Me.Label45.TabIndex = 1014
        Me.Label45.Text = "Voucher ID:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(257, 24)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(61, 13)
        Me.Label42.TabIndex = 1008
        Me.Label42.Text = "From Date:"
        '
        'TX_search_voucher_ID
        '
        Me.TX_search_voucher_ID.Location = New System.Drawing.Point(83, 44)
        Me.TX_search_voucher_ID.Name = "TX_search_voucher_ID"
        Me.TX_search_voucher_ID.Size = New System.Drawing.Size(100, 20)
        Me.TX_search_voucher_ID.TabIndex = 1013
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(269, 48)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(49, 13)
        Me.Label43.TabIndex = 1009
        Me.Label43.Text = "To Date:"
        '
        'DateTimePicker_fromSearch
        '
        Me.DateTimePicker_fromSearch.Location = New System.Drawing.Point(324, 20)
        Me.DateTimePicker_fromSearch.Name = "DateTimePicker_fromSearch"
        Me.DateTimePicker_fromSearch.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker_fromSearch.TabIndex = 1010
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(18, 24)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(62, 13)
        Me.Label41.TabIndex = 1006
        Me.Label41.Text = "Invoice No:"
        '
        'DateTimePicker_ToSearch
        '
        Me.DateTimePicker_ToSearch.Location = New System.Drawing.Point(324, 44)
        Me.DateTimePicker_ToSearch.Name = "DateTimePicker_ToSearch"
        Me.DateTimePicker_ToSearch.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker_ToSearch.TabIndex = 1011
        '
        'TX_search_invoice_no
        '
        Me.TX_search_invoice_no.Location = New System.Drawing.Point(83, 20)
        Me.TX_search_invoice_no.Name = "TX_search_invoice_no"
        Me.TX_search_invoice_no.Size = New System.Drawing.Size(100, 20)
        Me.TX_search_invoice_no.TabIndex = 1004
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(402, 41)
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
        Me.Label_selectedCurrency.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_selectedCurrency.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_selectedCurrency.ForeColor = System.Drawing.Color.Red
        Me.Label_selectedCurrency.Location = New System.Drawing.Point(23, 416)
        Me.Label_selectedCurrency.Name = "Label_selectedCurrency"
        Me.Label_selectedCurrency.Size = New System.Drawing.Size(348, 22)
        Me.Label_selectedCurrency.TabIndex = 1000
        Me.Label_selectedCurrency.Text = "Selected currency for this invoice is: USD"
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(749, 421)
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
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(749, 446)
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
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(749, 470)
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
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(715, 494)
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
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(749, 517)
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
        Me.Label_nochagneCurrency.ForeColor = System.Drawing.Color.Red
        Me.Label_nochagneCurrency.Location = New System.Drawing.Point(655, 58)
        Me.Label_nochagneCurrency.Name = "Label_nochagneCurrency"
        Me.Label_nochagneCurrency.Size = New System.Drawing.Size(254, 13)
        Me.Label_nochagneCurrency.TabIndex = 76
        Me.Label_nochagneCurrency.Text = "When edit an invoice, you can not change currency"
        Me.Label_nochagneCurrency.Visible = False
        '
        'GroupBox_printing
        '
        Me.GroupBox_printing.Controls.Add(Me.Label25)
        Me.GroupBox_printing.Location = New System.Drawing.Point(313, 222)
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
        Me.Label25.ForeColor = System.Drawing.Color.Teal
        Me.Label25.Location = New System.Drawing.Point(34, 22)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(348, 22)
        Me.Label25.TabIndex = 1002
        Me.Label25.Text = "Preparing invoice for print, please wait"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1, 186)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(21, 34)
        Me.Button2.TabIndex = 1002
        Me.Button2.Text = "+"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Tx_Total_paid
        '
        Me.Tx_Total_paid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_Total_paid.Enabled = False
        Me.Tx_Total_paid.Location = New System.Drawing.Point(646, 447)
        Me.Tx_Total_paid.Name = "Tx_Total_paid"
        Me.Tx_Total_paid.ReadOnly = True
        Me.Tx_Total_paid.Size = New System.Drawing.Size(150, 20)
        Me.Tx_Total_paid.TabIndex = 1005
        Me.Tx_Total_paid.Text = "0"
        Me.Tx_Total_paid.Visible = False
        '
        'Tx_Total_net_to_pay
        '
        Me.Tx_Total_net_to_pay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_Total_net_to_pay.Enabled = False
        Me.Tx_Total_net_to_pay.Location = New System.Drawing.Point(501, 419)
        Me.Tx_Total_net_to_pay.Name = "Tx_Total_net_to_pay"
        Me.Tx_Total_net_to_pay.ReadOnly = True
        Me.Tx_Total_net_to_pay.Size = New System.Drawing.Size(134, 20)
        Me.Tx_Total_net_to_pay.TabIndex = 1006
        Me.Tx_Total_net_to_pay.Text = "0"
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(439, 422)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(62, 13)
        Me.Label29.TabIndex = 1007
        Me.Label29.Text = "Net to Pay:"
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(805, 541)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 13)
        Me.Label32.TabIndex = 1011
        Me.Label32.Text = "Balance:"
        '
        'Tx_Total_remained
        '
        Me.Tx_Total_remained.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_Total_remained.Location = New System.Drawing.Point(853, 537)
        Me.Tx_Total_remained.Name = "Tx_Total_remained"
        Me.Tx_Total_remained.ReadOnly = True
        Me.Tx_Total_remained.Size = New System.Drawing.Size(150, 20)
        Me.Tx_Total_remained.TabIndex = 1010
        Me.Tx_Total_remained.Text = "0"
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
        Me.Button3.Location = New System.Drawing.Point(512, 7)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(111, 47)
        Me.Button3.TabIndex = 1023
        Me.Button3.Text = "Seting"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'BT_Print
        '
        Me.BT_Print.Image = My.Resources.Resources.printer
        Me.BT_Print.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Print.Location = New System.Drawing.Point(369, 7)
        Me.BT_Print.Name = "BT_Print"
        Me.BT_Print.Size = New System.Drawing.Size(116, 47)
        Me.BT_Print.TabIndex = 13
        Me.BT_Print.Text = "Print"
        Me.BT_Print.UseVisualStyleBackColor = True
        '
        'BT_list
        '
        Me.BT_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_list.Image = CType(resources.GetObject("BT_list.Image"), System.Drawing.Image)
        Me.BT_list.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_list.Location = New System.Drawing.Point(797, 7)
        Me.BT_list.Name = "BT_list"
        Me.BT_list.Size = New System.Drawing.Size(207, 23)
        Me.BT_list.TabIndex = 12
        Me.BT_list.Text = "List of return of sales"
        Me.BT_list.UseVisualStyleBackColor = True
        '
        'Bt_new
        '
        Me.Bt_new.Image = My.Resources.Resources.b092
        Me.Bt_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_new.Location = New System.Drawing.Point(22, 7)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(116, 31)
        Me.Bt_new.TabIndex = 11
        Me.Bt_new.Text = "New Return of sales"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'BT_post
        '
        Me.BT_post.Image = My.Resources.Resources.SAVE
        Me.BT_post.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_post.Location = New System.Drawing.Point(141, 7)
        Me.BT_post.Name = "BT_post"
        Me.BT_post.Size = New System.Drawing.Size(123, 47)
        Me.BT_post.TabIndex = 6
        Me.BT_post.Text = "Save"
        Me.BT_post.UseVisualStyleBackColor = True
        '
        'tx_taxAmountPercent
        '
        Me.tx_taxAmountPercent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tx_taxAmountPercent.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tx_taxAmountPercent.Location = New System.Drawing.Point(771, 490)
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
        Me.Label39.Location = New System.Drawing.Point(759, 493)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(15, 13)
        Me.Label39.TabIndex = 1025
        Me.Label39.Text = "+"
        '
        'Tx_subTotal_digit
        '
        Me.Tx_subTotal_digit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_subTotal_digit.Location = New System.Drawing.Point(852, 355)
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
        Me.CheckBox_printAfterSave.Location = New System.Drawing.Point(268, 37)
        Me.CheckBox_printAfterSave.Name = "CheckBox_printAfterSave"
        Me.CheckBox_printAfterSave.Size = New System.Drawing.Size(101, 17)
        Me.CheckBox_printAfterSave.TabIndex = 1027
        Me.CheckBox_printAfterSave.Text = "Print after save"
        Me.CheckBox_printAfterSave.UseVisualStyleBackColor = False
        '
        'CheckBox_pricelabel
        '
        Me.CheckBox_pricelabel.AutoSize = True
        Me.CheckBox_pricelabel.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_pricelabel.Location = New System.Drawing.Point(268, 19)
        Me.CheckBox_pricelabel.Name = "CheckBox_pricelabel"
        Me.CheckBox_pricelabel.Size = New System.Drawing.Size(94, 17)
        Me.CheckBox_pricelabel.TabIndex = 1028
        Me.CheckBox_pricelabel.Text = "PRICE LABLES"
        Me.CheckBox_pricelabel.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(646, 336)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox2.TabIndex = 1029
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        '
        'Label_balance
        '
        Me.Label_balance.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_balance.AutoSize = True
        Me.Label_balance.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_balance.Location = New System.Drawing.Point(855, 558)
        Me.Label_balance.Name = "Label_balance"
        Me.Label_balance.Size = New System.Drawing.Size(48, 13)
        Me.Label_balance.TabIndex = 1030
        Me.Label_balance.Text = "Balance:"
        '
        'tx_cheque_payment
        '
        Me.tx_cheque_payment.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tx_cheque_payment.Location = New System.Drawing.Point(233, 62)
        Me.tx_cheque_payment.Name = "tx_cheque_payment"
        Me.tx_cheque_payment.Size = New System.Drawing.Size(126, 20)
        Me.tx_cheque_payment.TabIndex = 1034
        Me.tx_cheque_payment.Text = "0"
        '
        'tx_ATM_payment
        '
        Me.tx_ATM_payment.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tx_ATM_payment.Location = New System.Drawing.Point(249, 68)
        Me.tx_ATM_payment.Name = "tx_ATM_payment"
        Me.tx_ATM_payment.Size = New System.Drawing.Size(132, 20)
        Me.tx_ATM_payment.TabIndex = 1035
        Me.tx_ATM_payment.Text = "0"
        '
        'tx_cash_payment
        '
        Me.tx_cash_payment.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tx_cash_payment.Location = New System.Drawing.Point(86, 45)
        Me.tx_cash_payment.Name = "tx_cash_payment"
        Me.tx_cash_payment.Size = New System.Drawing.Size(150, 20)
        Me.tx_cash_payment.TabIndex = 1040
        Me.tx_cash_payment.Text = "0"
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
        'GroupBox_WHOLESALE
        '
        Me.GroupBox_WHOLESALE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox_WHOLESALE.Controls.Add(Me.Button5)
        Me.GroupBox_WHOLESALE.Controls.Add(Me.Button4)
        Me.GroupBox_WHOLESALE.Controls.Add(Me.ws_tx_qty)
        Me.GroupBox_WHOLESALE.Controls.Add(Me.Label35)
        Me.GroupBox_WHOLESALE.Controls.Add(Me.ws_tx_price)
        Me.GroupBox_WHOLESALE.Controls.Add(Me.Label34)
        Me.GroupBox_WHOLESALE.Controls.Add(Me.ws_tx_description)
        Me.GroupBox_WHOLESALE.Controls.Add(Me.Label33)
        Me.GroupBox_WHOLESALE.Controls.Add(Me.ws_tx_itemid)
        Me.GroupBox_WHOLESALE.Location = New System.Drawing.Point(44, 198)
        Me.GroupBox_WHOLESALE.Name = "GroupBox_WHOLESALE"
        Me.GroupBox_WHOLESALE.Size = New System.Drawing.Size(473, 199)
        Me.GroupBox_WHOLESALE.TabIndex = 1041
        Me.GroupBox_WHOLESALE.TabStop = False
        Me.GroupBox_WHOLESALE.Text = "WHOLESALE PURCHASE OF ONE ITEM"
        Me.GroupBox_WHOLESALE.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(441, 11)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(27, 23)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "X"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(341, 162)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 23)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "ADD"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ws_tx_qty
        '
        Me.ws_tx_qty.Location = New System.Drawing.Point(72, 121)
        Me.ws_tx_qty.Name = "ws_tx_qty"
        Me.ws_tx_qty.Size = New System.Drawing.Size(100, 20)
        Me.ws_tx_qty.TabIndex = 6
        Me.ws_tx_qty.Text = "0"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(192, 128)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(146, 13)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "PURCHASE PRICE PER UNIT:"
        '
        'ws_tx_price
        '
        Me.ws_tx_price.Location = New System.Drawing.Point(341, 125)
        Me.ws_tx_price.Name = "ws_tx_price"
        Me.ws_tx_price.Size = New System.Drawing.Size(100, 20)
        Me.ws_tx_price.TabIndex = 4
        Me.ws_tx_price.Text = "0"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(12, 121)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(62, 13)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "QUANTITY:"
        '
        'ws_tx_description
        '
        Me.ws_tx_description.Location = New System.Drawing.Point(72, 59)
        Me.ws_tx_description.Multiline = True
        Me.ws_tx_description.Name = "ws_tx_description"
        Me.ws_tx_description.ReadOnly = True
        Me.ws_tx_description.Size = New System.Drawing.Size(369, 56)
        Me.ws_tx_description.TabIndex = 2
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(19, 36)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(49, 13)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "ITEM ID:"
        '
        'ws_tx_itemid
        '
        Me.ws_tx_itemid.Location = New System.Drawing.Point(72, 33)
        Me.ws_tx_itemid.Name = "ws_tx_itemid"
        Me.ws_tx_itemid.Size = New System.Drawing.Size(100, 20)
        Me.ws_tx_itemid.TabIndex = 0
        Me.ws_tx_itemid.Text = "0"
        '
        'Button_WHOLESALE
        '
        Me.Button_WHOLESALE.Location = New System.Drawing.Point(1, 376)
        Me.Button_WHOLESALE.Name = "Button_WHOLESALE"
        Me.Button_WHOLESALE.Size = New System.Drawing.Size(21, 40)
        Me.Button_WHOLESALE.TabIndex = 1042
        Me.Button_WHOLESALE.Text = "WH"
        Me.Button_WHOLESALE.UseVisualStyleBackColor = True
        '
        'CheckBox_cashPurchase
        '
        Me.CheckBox_cashPurchase.AutoSize = True
        Me.CheckBox_cashPurchase.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_cashPurchase.Location = New System.Drawing.Point(32, 40)
        Me.CheckBox_cashPurchase.Name = "CheckBox_cashPurchase"
        Me.CheckBox_cashPurchase.Size = New System.Drawing.Size(95, 17)
        Me.CheckBox_cashPurchase.TabIndex = 1043
        Me.CheckBox_cashPurchase.Text = "Cash payment"
        Me.CheckBox_cashPurchase.UseVisualStyleBackColor = False
        '
        'TabControl_payments
        '
        Me.TabControl_payments.Controls.Add(Me.TabPage_paid_by_cash)
        Me.TabControl_payments.Controls.Add(Me.TabPage_paid_by_pos)
        Me.TabControl_payments.Controls.Add(Me.TabPage_paid_by_cheque)
        Me.TabControl_payments.Location = New System.Drawing.Point(20, 438)
        Me.TabControl_payments.Name = "TabControl_payments"
        Me.TabControl_payments.SelectedIndex = 0
        Me.TabControl_payments.Size = New System.Drawing.Size(617, 132)
        Me.TabControl_payments.TabIndex = 1044
        '
        'TabPage_paid_by_cash
        '
        Me.TabPage_paid_by_cash.Controls.Add(Me.GroupBox6)
        Me.TabPage_paid_by_cash.Controls.Add(Me.Label48)
        Me.TabPage_paid_by_cash.Controls.Add(Me.GroupBox4)
        Me.TabPage_paid_by_cash.Controls.Add(Me.Label40)
        Me.TabPage_paid_by_cash.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_paid_by_cash.Name = "TabPage_paid_by_cash"
        Me.TabPage_paid_by_cash.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_paid_by_cash.Size = New System.Drawing.Size(609, 106)
        Me.TabPage_paid_by_cash.TabIndex = 0
        Me.TabPage_paid_by_cash.Text = "Paid by Cash"
        Me.TabPage_paid_by_cash.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox6.Controls.Add(Me.Label36)
        Me.GroupBox6.Controls.Add(Me.tx_cash_payment)
        Me.GroupBox6.Location = New System.Drawing.Point(13, 28)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(253, 71)
        Me.GroupBox6.TabIndex = 1011
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Amount paid by CASH:"
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(32, 49)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(48, 13)
        Me.Label36.TabIndex = 1009
        Me.Label36.Text = "Amount:"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label48.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label48.Location = New System.Drawing.Point(517, 12)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(82, 12)
        Me.Label48.TabIndex = 88
        Me.Label48.Text = "this cash account"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox4.Controls.Add(Me.Button6)
        Me.GroupBox4.Controls.Add(Me.Tx_CashAccountName)
        Me.GroupBox4.Controls.Add(Me.tx_CashID)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Location = New System.Drawing.Point(332, 28)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(268, 72)
        Me.GroupBox4.TabIndex = 1010
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Cash Account ( Debit Account)"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(196, 17)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(32, 22)
        Me.Button6.TabIndex = 1037
        Me.Button6.Text = "..."
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Tx_CashAccountName
        '
        Me.Tx_CashAccountName.Location = New System.Drawing.Point(85, 45)
        Me.Tx_CashAccountName.Name = "Tx_CashAccountName"
        Me.Tx_CashAccountName.Size = New System.Drawing.Size(175, 20)
        Me.Tx_CashAccountName.TabIndex = 1
        Me.Tx_CashAccountName.Text = "Cash Account name"
        '
        'tx_CashID
        '
        Me.tx_CashID.Location = New System.Drawing.Point(85, 18)
        Me.tx_CashID.Name = "tx_CashID"
        Me.tx_CashID.Size = New System.Drawing.Size(110, 20)
        Me.tx_CashID.TabIndex = 0
        Me.tx_CashID.Text = "100000"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(21, 22)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(61, 13)
        Me.Label46.TabIndex = 69
        Me.Label46.Text = "Account #:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(5, 49)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(77, 13)
        Me.Label47.TabIndex = 86
        Me.Label47.Text = "Cash Account:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label40.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label40.Location = New System.Drawing.Point(273, 12)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(243, 12)
        Me.Label40.TabIndex = 87
        Me.Label40.Text = "Note: Cash amounts of this voucher will be Added to"
        '
        'TabPage_paid_by_pos
        '
        Me.TabPage_paid_by_pos.Controls.Add(Me.GroupBox5)
        Me.TabPage_paid_by_pos.Controls.Add(Me.GroupBox_card16digit)
        Me.TabPage_paid_by_pos.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_paid_by_pos.Name = "TabPage_paid_by_pos"
        Me.TabPage_paid_by_pos.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_paid_by_pos.Size = New System.Drawing.Size(609, 106)
        Me.TabPage_paid_by_pos.TabIndex = 1
        Me.TabPage_paid_by_pos.Text = "Paid by Card (POS)"
        Me.TabPage_paid_by_pos.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox5.Controls.Add(Me.Button7)
        Me.GroupBox5.Controls.Add(Me.Tx_bank_account_debit_pos_name)
        Me.GroupBox5.Controls.Add(Me.Tx_bank_account_debit_pos)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Location = New System.Drawing.Point(404, 9)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 94)
        Me.GroupBox5.TabIndex = 1024
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Bank Account of POS (Credit ACC)"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(158, 23)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(32, 22)
        Me.Button7.TabIndex = 1038
        Me.Button7.Text = "..."
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'Tx_bank_account_debit_pos_name
        '
        Me.Tx_bank_account_debit_pos_name.Location = New System.Drawing.Point(6, 67)
        Me.Tx_bank_account_debit_pos_name.Name = "Tx_bank_account_debit_pos_name"
        Me.Tx_bank_account_debit_pos_name.ReadOnly = True
        Me.Tx_bank_account_debit_pos_name.Size = New System.Drawing.Size(185, 20)
        Me.Tx_bank_account_debit_pos_name.TabIndex = 1
        Me.Tx_bank_account_debit_pos_name.Text = "Regular Bank account"
        '
        'Tx_bank_account_debit_pos
        '
        Me.Tx_bank_account_debit_pos.Location = New System.Drawing.Point(71, 24)
        Me.Tx_bank_account_debit_pos.Name = "Tx_bank_account_debit_pos"
        Me.Tx_bank_account_debit_pos.ReadOnly = True
        Me.Tx_bank_account_debit_pos.Size = New System.Drawing.Size(86, 20)
        Me.Tx_bank_account_debit_pos.TabIndex = 0
        Me.Tx_bank_account_debit_pos.Text = "102000"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(7, 28)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(61, 13)
        Me.Label50.TabIndex = 69
        Me.Label50.Text = "Account #:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 50)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(80, 13)
        Me.Label51.TabIndex = 86
        Me.Label51.Text = "Account Name:"
        '
        'GroupBox_card16digit
        '
        Me.GroupBox_card16digit.BackColor = System.Drawing.Color.LightBlue
        Me.GroupBox_card16digit.Controls.Add(Me.label_posINfo)
        Me.GroupBox_card16digit.Controls.Add(Me.Label37)
        Me.GroupBox_card16digit.Controls.Add(Me.Label38)
        Me.GroupBox_card16digit.Controls.Add(Me.Label49)
        Me.GroupBox_card16digit.Controls.Add(Me.ComboBox_posList)
        Me.GroupBox_card16digit.Controls.Add(Me.Tx_card_name)
        Me.GroupBox_card16digit.Controls.Add(Me.PictureBox_americanexpress)
        Me.GroupBox_card16digit.Controls.Add(Me.PictureBox_maestro)
        Me.GroupBox_card16digit.Controls.Add(Me.PictureBox_mastercard)
        Me.GroupBox_card16digit.Controls.Add(Me.tx_ATM_payment)
        Me.GroupBox_card16digit.Controls.Add(Me.PictureBox_visa)
        Me.GroupBox_card16digit.Controls.Add(Me.ComboBox_cardType)
        Me.GroupBox_card16digit.Controls.Add(Me.Label52)
        Me.GroupBox_card16digit.Controls.Add(Me.Label53)
        Me.GroupBox_card16digit.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox_card16digit.Name = "GroupBox_card16digit"
        Me.GroupBox_card16digit.Size = New System.Drawing.Size(390, 94)
        Me.GroupBox_card16digit.TabIndex = 1015
        Me.GroupBox_card16digit.TabStop = False
        Me.GroupBox_card16digit.Text = "Bank Card information"
        '
        'label_posINfo
        '
        Me.label_posINfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.label_posINfo.Enabled = False
        Me.label_posINfo.Location = New System.Drawing.Point(299, 34)
        Me.label_posINfo.Name = "label_posINfo"
        Me.label_posINfo.Size = New System.Drawing.Size(82, 18)
        Me.label_posINfo.TabIndex = 1027
        Me.label_posINfo.Text = "POS Number 1"
        '
        'Label37
        '
        Me.Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(200, 72)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 13)
        Me.Label37.TabIndex = 1026
        Me.Label37.Text = "Amount:"
        '
        'Label38
        '
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(168, 12)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(215, 13)
        Me.Label38.TabIndex = 1025
        Me.Label38.Text = "Amount paid by card will be deducted from:"
        '
        'Label49
        '
        Me.Label49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(203, 35)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(45, 13)
        Me.Label49.TabIndex = 1023
        Me.Label49.Text = "POS ID:"
        '
        'ComboBox_posList
        '
        Me.ComboBox_posList.FormattingEnabled = True
        Me.ComboBox_posList.Location = New System.Drawing.Point(249, 32)
        Me.ComboBox_posList.Name = "ComboBox_posList"
        Me.ComboBox_posList.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox_posList.TabIndex = 1022
        '
        'Tx_card_name
        '
        Me.Tx_card_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_card_name.Location = New System.Drawing.Point(8, 69)
        Me.Tx_card_name.Name = "Tx_card_name"
        Me.Tx_card_name.Size = New System.Drawing.Size(183, 20)
        Me.Tx_card_name.TabIndex = 1020
        '
        'PictureBox_americanexpress
        '
        Me.PictureBox_americanexpress.Image = My.Resources.Resources.American_Express
        Me.PictureBox_americanexpress.Location = New System.Drawing.Point(8, 17)
        Me.PictureBox_americanexpress.Name = "PictureBox_americanexpress"
        Me.PictureBox_americanexpress.Size = New System.Drawing.Size(68, 44)
        Me.PictureBox_americanexpress.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_americanexpress.TabIndex = 1019
        Me.PictureBox_americanexpress.TabStop = False
        Me.PictureBox_americanexpress.Visible = False
        '
        'PictureBox_maestro
        '
        Me.PictureBox_maestro.Image = My.Resources.Resources.Maestro
        Me.PictureBox_maestro.Location = New System.Drawing.Point(10, 16)
        Me.PictureBox_maestro.Name = "PictureBox_maestro"
        Me.PictureBox_maestro.Size = New System.Drawing.Size(66, 45)
        Me.PictureBox_maestro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_maestro.TabIndex = 1018
        Me.PictureBox_maestro.TabStop = False
        Me.PictureBox_maestro.Visible = False
        '
        'PictureBox_mastercard
        '
        Me.PictureBox_mastercard.Image = My.Resources.Resources.mastercard
        Me.PictureBox_mastercard.Location = New System.Drawing.Point(8, 16)
        Me.PictureBox_mastercard.Name = "PictureBox_mastercard"
        Me.PictureBox_mastercard.Size = New System.Drawing.Size(68, 45)
        Me.PictureBox_mastercard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_mastercard.TabIndex = 1017
        Me.PictureBox_mastercard.TabStop = False
        Me.PictureBox_mastercard.Visible = False
        '
        'PictureBox_visa
        '
        Me.PictureBox_visa.Image = My.Resources.Resources.visa
        Me.PictureBox_visa.Location = New System.Drawing.Point(11, 15)
        Me.PictureBox_visa.Name = "PictureBox_visa"
        Me.PictureBox_visa.Size = New System.Drawing.Size(65, 48)
        Me.PictureBox_visa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_visa.TabIndex = 1016
        Me.PictureBox_visa.TabStop = False
        Me.PictureBox_visa.Visible = False
        '
        'ComboBox_cardType
        '
        Me.ComboBox_cardType.FormattingEnabled = True
        Me.ComboBox_cardType.Items.AddRange(New Object() {"Visa", "Master Card", "Maestro", "American Express", "Other"})
        Me.ComboBox_cardType.Location = New System.Drawing.Point(85, 31)
        Me.ComboBox_cardType.Name = "ComboBox_cardType"
        Me.ComboBox_cardType.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox_cardType.TabIndex = 1013
        '
        'Label52
        '
        Me.Label52.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(84, 55)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(100, 13)
        Me.Label52.TabIndex = 1021
        Me.Label52.Text = "Card Owner' name:"
        '
        'Label53
        '
        Me.Label53.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(85, 15)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(74, 13)
        Me.Label53.TabIndex = 1012
        Me.Label53.Text = "Type of Card:"
        '
        'TabPage_paid_by_cheque
        '
        Me.TabPage_paid_by_cheque.Controls.Add(Me.GroupBox7)
        Me.TabPage_paid_by_cheque.Controls.Add(Me.GroupBox_paid_cheque)
        Me.TabPage_paid_by_cheque.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_paid_by_cheque.Name = "TabPage_paid_by_cheque"
        Me.TabPage_paid_by_cheque.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_paid_by_cheque.Size = New System.Drawing.Size(609, 106)
        Me.TabPage_paid_by_cheque.TabIndex = 2
        Me.TabPage_paid_by_cheque.Text = "Paid by Cheque"
        Me.TabPage_paid_by_cheque.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox7.Controls.Add(Me.Button8)
        Me.GroupBox7.Controls.Add(Me.Tx_bank_account_debit_cheque_name)
        Me.GroupBox7.Controls.Add(Me.Tx_bank_account_debit_cheque)
        Me.GroupBox7.Controls.Add(Me.Label54)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Location = New System.Drawing.Point(382, 13)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(220, 86)
        Me.GroupBox7.TabIndex = 1023
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Bank Account ( Credit ACC)"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(187, 38)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(30, 22)
        Me.Button8.TabIndex = 1038
        Me.Button8.Text = "..."
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Tx_bank_account_debit_cheque_name
        '
        Me.Tx_bank_account_debit_cheque_name.Location = New System.Drawing.Point(85, 63)
        Me.Tx_bank_account_debit_cheque_name.Name = "Tx_bank_account_debit_cheque_name"
        Me.Tx_bank_account_debit_cheque_name.Size = New System.Drawing.Size(131, 20)
        Me.Tx_bank_account_debit_cheque_name.TabIndex = 1
        Me.Tx_bank_account_debit_cheque_name.Text = "Regular Bank account"
        '
        'Tx_bank_account_debit_cheque
        '
        Me.Tx_bank_account_debit_cheque.Location = New System.Drawing.Point(85, 39)
        Me.Tx_bank_account_debit_cheque.Name = "Tx_bank_account_debit_cheque"
        Me.Tx_bank_account_debit_cheque.Size = New System.Drawing.Size(99, 20)
        Me.Tx_bank_account_debit_cheque.TabIndex = 0
        Me.Tx_bank_account_debit_cheque.Text = "10200"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(21, 43)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(61, 13)
        Me.Label54.TabIndex = 69
        Me.Label54.Text = "Account #:"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(5, 67)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(80, 13)
        Me.Label55.TabIndex = 86
        Me.Label55.Text = "Account Name:"
        '
        'GroupBox_paid_cheque
        '
        Me.GroupBox_paid_cheque.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox_paid_cheque.Controls.Add(Me.DateTimePicker_ChequeDate)
        Me.GroupBox_paid_cheque.Controls.Add(Me.Label56)
        Me.GroupBox_paid_cheque.Controls.Add(Me.Tx_SNOfCheque)
        Me.GroupBox_paid_cheque.Controls.Add(Me.Tx_bankOfCheque)
        Me.GroupBox_paid_cheque.Controls.Add(Me.Tx_BankAccountOfCheque)
        Me.GroupBox_paid_cheque.Controls.Add(Me.Label57)
        Me.GroupBox_paid_cheque.Controls.Add(Me.Label58)
        Me.GroupBox_paid_cheque.Controls.Add(Me.Label59)
        Me.GroupBox_paid_cheque.Controls.Add(Me.Label60)
        Me.GroupBox_paid_cheque.Controls.Add(Me.tx_cheque_payment)
        Me.GroupBox_paid_cheque.Location = New System.Drawing.Point(6, 13)
        Me.GroupBox_paid_cheque.Name = "GroupBox_paid_cheque"
        Me.GroupBox_paid_cheque.Size = New System.Drawing.Size(370, 86)
        Me.GroupBox_paid_cheque.TabIndex = 1022
        Me.GroupBox_paid_cheque.TabStop = False
        Me.GroupBox_paid_cheque.Text = "Cheque information"
        '
        'DateTimePicker_ChequeDate
        '
        Me.DateTimePicker_ChequeDate.Location = New System.Drawing.Point(184, 39)
        Me.DateTimePicker_ChequeDate.Name = "DateTimePicker_ChequeDate"
        Me.DateTimePicker_ChequeDate.Size = New System.Drawing.Size(175, 20)
        Me.DateTimePicker_ChequeDate.TabIndex = 76
        '
        'Label56
        '
        Me.Label56.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(181, 64)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(48, 13)
        Me.Label56.TabIndex = 1026
        Me.Label56.Text = "Amount:"
        '
        'Tx_SNOfCheque
        '
        Me.Tx_SNOfCheque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_SNOfCheque.Location = New System.Drawing.Point(68, 16)
        Me.Tx_SNOfCheque.Name = "Tx_SNOfCheque"
        Me.Tx_SNOfCheque.Size = New System.Drawing.Size(110, 20)
        Me.Tx_SNOfCheque.TabIndex = 1025
        '
        'Tx_bankOfCheque
        '
        Me.Tx_bankOfCheque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_bankOfCheque.Location = New System.Drawing.Point(68, 39)
        Me.Tx_bankOfCheque.Name = "Tx_bankOfCheque"
        Me.Tx_bankOfCheque.Size = New System.Drawing.Size(110, 20)
        Me.Tx_bankOfCheque.TabIndex = 1024
        '
        'Tx_BankAccountOfCheque
        '
        Me.Tx_BankAccountOfCheque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_BankAccountOfCheque.Location = New System.Drawing.Point(68, 63)
        Me.Tx_BankAccountOfCheque.Name = "Tx_BankAccountOfCheque"
        Me.Tx_BankAccountOfCheque.Size = New System.Drawing.Size(110, 20)
        Me.Tx_BankAccountOfCheque.TabIndex = 1023
        '
        'Label57
        '
        Me.Label57.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(183, 17)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(74, 13)
        Me.Label57.TabIndex = 1022
        Me.Label57.Text = "Cheque Date:"
        '
        'Label58
        '
        Me.Label58.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(33, 40)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(34, 13)
        Me.Label58.TabIndex = 20
        Me.Label58.Text = "Bank:"
        '
        'Label59
        '
        Me.Label59.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(8, 64)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(61, 13)
        Me.Label59.TabIndex = 1021
        Me.Label59.Text = "Account #:"
        '
        'Label60
        '
        Me.Label60.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(5, 17)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(64, 13)
        Me.Label60.TabIndex = 63
        Me.Label60.Text = "Cheque SN:"
        '
        'Form_salesRetrun
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1021, 571)
        Me.Controls.Add(Me.GroupBox_list)
        Me.Controls.Add(Me.TabControl_payments)
        Me.Controls.Add(Me.CheckBox_cashPurchase)
        Me.Controls.Add(Me.Button_WHOLESALE)
        Me.Controls.Add(Me.GroupBox_WHOLESALE)
        Me.Controls.Add(Me.Label_balance)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox_pricelabel)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Tx_Total_net_to_pay)
        Me.Controls.Add(Me.Tx_Total_paid)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox_printing)
        Me.Controls.Add(Me.Label_nochagneCurrency)
        Me.Controls.Add(Me.Label_selectedCurrency)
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
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Tx_Total_remained)
        Me.Controls.Add(Me.Label32)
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
        Me.Controls.Add(Me.tx_taxAmountPercent)
        Me.Controls.Add(Me.Label29)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_salesRetrun"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "RETURN OF SALES ENTRY"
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
        Me.GroupBox_WHOLESALE.ResumeLayout(False)
        Me.GroupBox_WHOLESALE.PerformLayout()
        Me.TabControl_payments.ResumeLayout(False)
        Me.TabPage_paid_by_cash.ResumeLayout(False)
        Me.TabPage_paid_by_cash.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage_paid_by_pos.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox_card16digit.ResumeLayout(False)
        Me.GroupBox_card16digit.PerformLayout()
        CType(Me.PictureBox_americanexpress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_maestro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_mastercard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_visa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_paid_by_cheque.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox_paid_cheque.ResumeLayout(False)
        Me.GroupBox_paid_cheque.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
