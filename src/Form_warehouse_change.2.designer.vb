Partial Class Form_warehouse_change
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Tx_type = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Tx_Sqft = New System.Windows.Forms.TextBox()
        Me.Tx_weight = New System.Windows.Forms.TextBox()
        Me.Tx_qty = New System.Windows.Forms.TextBox()
        Me.Tx_containerNo = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tx_barcode = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox_buyerInfo = New System.Windows.Forms.GroupBox()
        Me.Tx_Buyer_mobile = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label_customer_balance = New System.Windows.Forms.Label()
        Me.ComboBox_buyers = New System.Windows.Forms.ComboBox()
        Me.Tx_deliveryAddress = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Tx_Buyer_address = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Tx_Buyer_phone = New System.Windows.Forms.TextBox()
        Me.tx_buyerID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Tx_enter_voucherNo = New System.Windows.Forms.TextBox()
        Me.Label_header = New System.Windows.Forms.Label()
        Me.Label_balance_voucher_no = New System.Windows.Forms.Label()
        Me.tx_balance_voucher_no = New System.Windows.Forms.TextBox()
        Me.DateTimePicker_exit = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tx_exit_size_sqft = New System.Windows.Forms.TextBox()
        Me.Label_full_exit_sqft = New System.Windows.Forms.Label()
        Me.Label_balance_sqft = New System.Windows.Forms.Label()
        Me.tx_size_sqft_balance = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tx_days_rented = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tx_rate_per_day = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Tx_total_rent = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Tx_offloading = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.tx_onloading = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tx_total = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tx_packaging = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tx_transport = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.tx_other_charges = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tx_qtystring = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.tx_vat_amount = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.tx_total_vated = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.tx_other_charges_desc = New System.Windows.Forms.TextBox()
        Me.Tx_Description = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GB_list = New System.Windows.Forms.GroupBox()
        Me.Button_search_list = New System.Windows.Forms.Button()
        Me.tx_voucherno = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ComboBox_buyer2 = New System.Windows.Forms.ComboBox()
        Me.tx_buyerid2 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Tx_rent_total2 = New System.Windows.Forms.TextBox()
        Me.Button_close_list = New System.Windows.Forms.Button()
        Me.DataGridView_list = New System.Windows.Forms.DataGridView()
        Me.Column_select = New System.Windows.Forms.DataGridViewImageColumn()
        Me.column_Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_Cusid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_customerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_Enterdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_goods_size_sq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_location_size_sq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_rate_day = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_duration_days = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.input = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.output = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.column_Location = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_warehouse = New talvovio.DataSet_warehouse()
        Me.CheckBox_save = New System.Windows.Forms.CheckBox()
        Me.CheckBox_journalEntry = New System.Windows.Forms.CheckBox()
        Me.GroupBox_exits = New System.Windows.Forms.GroupBox()
        Me.bt_search_exists = New System.Windows.Forms.Button()
        Me.tx_search_voucherno = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DataGridView_exits = New System.Windows.Forms.DataGridView()
        Me.Column_select_exits = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Id_exits_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_cusid_exits = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocationsizesqDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnterdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_Exitdate_list = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RatedayDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OffloadingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OnloadingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PackagingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_cust_name_exits = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_delete_exits = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WarehouseBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_warehouse_exits = New talvovio.DataSet_warehouse()
        Me.CheckBox_loaded = New System.Windows.Forms.CheckBox()
        Me.tx_journal_no = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.WarehouseTableAdapter = New talvovio.DataSet_warehouseTableAdapters.warehouseTableAdapter()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label_percent = New System.Windows.Forms.Label()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Bt_print = New System.Windows.Forms.Button()
        Me.Bt_Save = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Bt_lists = New System.Windows.Forms.Button()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button_MD = New System.Windows.Forms.Button()
        Me.bt_search_load = New System.Windows.Forms.Button()
        Me.GroupBox_loading = New System.Windows.Forms.GroupBox()
        Me.Label_load_voucher = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.tx_oldID = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.tx_NewID = New System.Windows.Forms.TextBox()
        Me.bt_search_load_old = New System.Windows.Forms.Button()
        Me.bt_search_load_new = New System.Windows.Forms.Button()
        Me.Label_exited = New System.Windows.Forms.Label()
        Me.CheckBox_exit_listed = New System.Windows.Forms.CheckBox()
        Me.checkbox_manualRent = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox_buyerInfo.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GB_list.SuspendLayout()
        CType(Me.DataGridView_list, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_warehouse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_exits.SuspendLayout()
        CType(Me.DataGridView_exits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_warehouse_exits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_loading.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Tx_type)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Tx_Sqft)
        Me.GroupBox1.Controls.Add(Me.Tx_weight)
        Me.GroupBox1.Controls.Add(Me.Tx_qty)
        Me.GroupBox1.Controls.Add(Me.Tx_containerNo)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Tx_barcode)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(15, 132)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(507, 112)
        Me.GroupBox1.TabIndex = 1019
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "مشخصات بار"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(262, 85)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 13)
        Me.Label23.TabIndex = 1012
        Me.Label23.Text = "Kg"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(255, 59)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(25, 13)
        Me.Label22.TabIndex = 1011
        Me.Label22.Text = "SqF"
        '
        'Tx_type
        '
        Me.Tx_type.Location = New System.Drawing.Point(283, 31)
        Me.Tx_type.Name = "Tx_type"
        Me.Tx_type.Size = New System.Drawing.Size(100, 20)
        Me.Tx_type.TabIndex = 18
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(387, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "جنس کالا / بار:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(387, 85)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "وزن بار:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(387, 59)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "مقدار حجم بار:"
        '
        'Tx_Sqft
        '
        Me.Tx_Sqft.Location = New System.Drawing.Point(283, 56)
        Me.Tx_Sqft.Name = "Tx_Sqft"
        Me.Tx_Sqft.Size = New System.Drawing.Size(100, 20)
        Me.Tx_Sqft.TabIndex = 20
        Me.Tx_Sqft.Text = "0"
        '
        'Tx_weight
        '
        Me.Tx_weight.Location = New System.Drawing.Point(283, 82)
        Me.Tx_weight.Name = "Tx_weight"
        Me.Tx_weight.Size = New System.Drawing.Size(100, 20)
        Me.Tx_weight.TabIndex = 22
        Me.Tx_weight.Text = "0"
        '
        'Tx_qty
        '
        Me.Tx_qty.Location = New System.Drawing.Point(50, 31)
        Me.Tx_qty.Name = "Tx_qty"
        Me.Tx_qty.Size = New System.Drawing.Size(100, 20)
        Me.Tx_qty.TabIndex = 19
        Me.Tx_qty.Text = "0"
        '
        'Tx_containerNo
        '
        Me.Tx_containerNo.Location = New System.Drawing.Point(5, 82)
        Me.Tx_containerNo.Name = "Tx_containerNo"
        Me.Tx_containerNo.Size = New System.Drawing.Size(145, 20)
        Me.Tx_containerNo.TabIndex = 23
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(153, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "تعداد کارتن / پالت:"
        '
        'Tx_barcode
        '
        Me.Tx_barcode.Location = New System.Drawing.Point(5, 56)
        Me.Tx_barcode.Name = "Tx_barcode"
        Me.Tx_barcode.Size = New System.Drawing.Size(145, 20)
        Me.Tx_barcode.TabIndex = 21
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(153, 85)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "شماره کانتینر:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(153, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "بارکد کالا:"
        '
        'GroupBox_buyerInfo
        '
        Me.GroupBox_buyerInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox_buyerInfo.Controls.Add(Me.Tx_Buyer_mobile)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label35)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label_customer_balance)
        Me.GroupBox_buyerInfo.Controls.Add(Me.ComboBox_buyers)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Tx_deliveryAddress)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label16)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Tx_Buyer_address)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label19)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label18)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Tx_Buyer_phone)
        Me.GroupBox_buyerInfo.Controls.Add(Me.tx_buyerID)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label3)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label15)
        Me.GroupBox_buyerInfo.Enabled = False
        Me.GroupBox_buyerInfo.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.GroupBox_buyerInfo.Location = New System.Drawing.Point(543, 132)
        Me.GroupBox_buyerInfo.Name = "GroupBox_buyerInfo"
        Me.GroupBox_buyerInfo.Size = New System.Drawing.Size(528, 136)
        Me.GroupBox_buyerInfo.TabIndex = 1018
        Me.GroupBox_buyerInfo.TabStop = False
        Me.GroupBox_buyerInfo.Text = "مشخصات صاحب بار"
        '
        'Tx_Buyer_mobile
        '
        Me.Tx_Buyer_mobile.Location = New System.Drawing.Point(188, 53)
        Me.Tx_Buyer_mobile.Name = "Tx_Buyer_mobile"
        Me.Tx_Buyer_mobile.Size = New System.Drawing.Size(225, 20)
        Me.Tx_Buyer_mobile.TabIndex = 1005
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(417, 57)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(39, 13)
        Me.Label35.TabIndex = 1006
        Me.Label35.Text = "موبايل:"
        '
        'Label_customer_balance
        '
        Me.Label_customer_balance.Location = New System.Drawing.Point(8, 5)
        Me.Label_customer_balance.Name = "Label_customer_balance"
        Me.Label_customer_balance.Size = New System.Drawing.Size(400, 20)
        Me.Label_customer_balance.TabIndex = 1004
        Me.Label_customer_balance.Text = "....."
        '
        'ComboBox_buyers
        '
        Me.ComboBox_buyers.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_buyers.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_buyers.FormattingEnabled = True
        Me.ComboBox_buyers.Location = New System.Drawing.Point(188, 28)
        Me.ComboBox_buyers.Name = "ComboBox_buyers"
        Me.ComboBox_buyers.Size = New System.Drawing.Size(225, 21)
        Me.ComboBox_buyers.TabIndex = 1003
        '
        'Tx_deliveryAddress
        '
        Me.Tx_deliveryAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_deliveryAddress.Location = New System.Drawing.Point(6, 98)
        Me.Tx_deliveryAddress.Name = "Tx_deliveryAddress"
        Me.Tx_deliveryAddress.Size = New System.Drawing.Size(407, 20)
        Me.Tx_deliveryAddress.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(420, 103)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 13)
        Me.Label16.TabIndex = 90
        Me.Label16.Text = "آدرس ارسال:"
        '
        'Tx_Buyer_address
        '
        Me.Tx_Buyer_address.Location = New System.Drawing.Point(6, 76)
        Me.Tx_Buyer_address.Name = "Tx_Buyer_address"
        Me.Tx_Buyer_address.Size = New System.Drawing.Size(407, 20)
        Me.Tx_Buyer_address.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(420, 79)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(36, 13)
        Me.Label19.TabIndex = 88
        Me.Label19.Text = "آدرس:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(157, 57)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 13)
        Me.Label18.TabIndex = 87
        Me.Label18.Text = "تلفن:"
        '
        'Tx_Buyer_phone
        '
        Me.Tx_Buyer_phone.Location = New System.Drawing.Point(6, 54)
        Me.Tx_Buyer_phone.Name = "Tx_Buyer_phone"
        Me.Tx_Buyer_phone.Size = New System.Drawing.Size(144, 20)
        Me.Tx_Buyer_phone.TabIndex = 2
        '
        'tx_buyerID
        '
        Me.tx_buyerID.Location = New System.Drawing.Point(6, 32)
        Me.tx_buyerID.Name = "tx_buyerID"
        Me.tx_buyerID.Size = New System.Drawing.Size(99, 20)
        Me.tx_buyerID.TabIndex = 0
        Me.tx_buyerID.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(108, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "کد حساب:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(420, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 13)
        Me.Label15.TabIndex = 86
        Me.Label15.Text = "نام:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Location = New System.Drawing.Point(543, 97)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(185, 20)
        Me.DateTimePicker1.TabIndex = 1017
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(731, 101)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 13)
        Me.Label14.TabIndex = 1014
        Me.Label14.Text = "تاریخ ورود کالا:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(961, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 13)
        Me.Label2.TabIndex = 1013
        Me.Label2.Text = "انتخاب سند ورود بار:"
        '
        'Tx_enter_voucherNo
        '
        Me.Tx_enter_voucherNo.Location = New System.Drawing.Point(856, 97)
        Me.Tx_enter_voucherNo.Name = "Tx_enter_voucherNo"
        Me.Tx_enter_voucherNo.Size = New System.Drawing.Size(100, 20)
        Me.Tx_enter_voucherNo.TabIndex = 1
        Me.Tx_enter_voucherNo.Text = "0"
        '
        'Label_header
        '
        Me.Label_header.Font = New System.Drawing.Font("Terafik", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label_header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_header.Location = New System.Drawing.Point(543, 15)
        Me.Label_header.Name = "Label_header"
        Me.Label_header.Size = New System.Drawing.Size(525, 50)
        Me.Label_header.TabIndex = 1011
        Me.Label_header.Text = "ثبت خروج بار از انبار"
        '
        'Label_balance_voucher_no
        '
        Me.Label_balance_voucher_no.AutoSize = True
        Me.Label_balance_voucher_no.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label_balance_voucher_no.Location = New System.Drawing.Point(963, 461)
        Me.Label_balance_voucher_no.Name = "Label_balance_voucher_no"
        Me.Label_balance_voucher_no.Size = New System.Drawing.Size(78, 13)
        Me.Label_balance_voucher_no.TabIndex = 1022
        Me.Label_balance_voucher_no.Text = "سند بار مانده:"
        '
        'tx_balance_voucher_no
        '
        Me.tx_balance_voucher_no.Enabled = False
        Me.tx_balance_voucher_no.Location = New System.Drawing.Point(856, 457)
        Me.tx_balance_voucher_no.Name = "tx_balance_voucher_no"
        Me.tx_balance_voucher_no.Size = New System.Drawing.Size(100, 20)
        Me.tx_balance_voucher_no.TabIndex = 1021
        Me.tx_balance_voucher_no.Text = "0"
        '
        'DateTimePicker_exit
        '
        Me.DateTimePicker_exit.Location = New System.Drawing.Point(219, 25)
        Me.DateTimePicker_exit.Name = "DateTimePicker_exit"
        Me.DateTimePicker_exit.Size = New System.Drawing.Size(194, 20)
        Me.DateTimePicker_exit.TabIndex = 1024
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(420, 29)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 13)
        Me.Label11.TabIndex = 1023
        Me.Label11.Text = "تاریخ خروج بار:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(119, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 13)
        Me.Label12.TabIndex = 1013
        Me.Label12.Text = "حجم بار خروجی:"
        '
        'tx_exit_size_sqft
        '
        Me.tx_exit_size_sqft.Location = New System.Drawing.Point(11, 25)
        Me.tx_exit_size_sqft.Name = "tx_exit_size_sqft"
        Me.tx_exit_size_sqft.Size = New System.Drawing.Size(100, 20)
        Me.tx_exit_size_sqft.TabIndex = 1014
        Me.tx_exit_size_sqft.Text = "0"
        '
        'Label_full_exit_sqft
        '
        Me.Label_full_exit_sqft.AutoSize = True
        Me.Label_full_exit_sqft.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_full_exit_sqft.ForeColor = System.Drawing.Color.Green
        Me.Label_full_exit_sqft.Location = New System.Drawing.Point(11, 78)
        Me.Label_full_exit_sqft.Name = "Label_full_exit_sqft"
        Me.Label_full_exit_sqft.Size = New System.Drawing.Size(248, 17)
        Me.Label_full_exit_sqft.TabIndex = 1025
        Me.Label_full_exit_sqft.Text = "بار به طور کامل از انبار خارج می شود"
        '
        'Label_balance_sqft
        '
        Me.Label_balance_sqft.AutoSize = True
        Me.Label_balance_sqft.Location = New System.Drawing.Point(667, 461)
        Me.Label_balance_sqft.Name = "Label_balance_sqft"
        Me.Label_balance_sqft.Size = New System.Drawing.Size(72, 13)
        Me.Label_balance_sqft.TabIndex = 1027
        Me.Label_balance_sqft.Text = "حجم بار مانده:"
        '
        'tx_size_sqft_balance
        '
        Me.tx_size_sqft_balance.Enabled = False
        Me.tx_size_sqft_balance.Location = New System.Drawing.Point(543, 457)
        Me.tx_size_sqft_balance.Name = "tx_size_sqft_balance"
        Me.tx_size_sqft_balance.Size = New System.Drawing.Size(111, 20)
        Me.tx_size_sqft_balance.TabIndex = 1028
        Me.tx_size_sqft_balance.Text = "0"
        '
        'Button1
        '
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.Image = My.Resources.Resources.voucher1
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(543, 21)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(235, 39)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "لیست سند بارهای موجود در انبار"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(420, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 1029
        Me.Label6.Text = "تعداد روز اجاره:"
        '
        'tx_days_rented
        '
        Me.tx_days_rented.Enabled = False
        Me.tx_days_rented.Location = New System.Drawing.Point(313, 50)
        Me.tx_days_rented.Name = "tx_days_rented"
        Me.tx_days_rented.Size = New System.Drawing.Size(100, 20)
        Me.tx_days_rented.TabIndex = 1030
        Me.tx_days_rented.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(119, 54)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(54, 13)
        Me.Label13.TabIndex = 1031
        Me.Label13.Text = "نرخ روزانه:"
        '
        'tx_rate_per_day
        '
        Me.tx_rate_per_day.Location = New System.Drawing.Point(11, 50)
        Me.tx_rate_per_day.Name = "tx_rate_per_day"
        Me.tx_rate_per_day.Size = New System.Drawing.Size(100, 20)
        Me.tx_rate_per_day.TabIndex = 1032
        Me.tx_rate_per_day.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(420, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 13)
        Me.Label17.TabIndex = 1033
        Me.Label17.Text = "جمع اجاره:"
        '
        'Tx_total_rent
        '
        Me.Tx_total_rent.Enabled = False
        Me.Tx_total_rent.Location = New System.Drawing.Point(313, 76)
        Me.Tx_total_rent.Name = "Tx_total_rent"
        Me.Tx_total_rent.Size = New System.Drawing.Size(100, 20)
        Me.Tx_total_rent.TabIndex = 1034
        Me.Tx_total_rent.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(387, 30)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(97, 13)
        Me.Label21.TabIndex = 1037
        Me.Label21.Text = "دستمزد تخلیه بار:"
        '
        'Tx_offloading
        '
        Me.Tx_offloading.ForeColor = System.Drawing.Color.Olive
        Me.Tx_offloading.Location = New System.Drawing.Point(283, 26)
        Me.Tx_offloading.Name = "Tx_offloading"
        Me.Tx_offloading.Size = New System.Drawing.Size(100, 20)
        Me.Tx_offloading.TabIndex = 0
        Me.Tx_offloading.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(117, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(94, 13)
        Me.Label24.TabIndex = 1039
        Me.Label24.Text = "دستمزد بارگیری:"
        '
        'tx_onloading
        '
        Me.tx_onloading.ForeColor = System.Drawing.Color.Olive
        Me.tx_onloading.Location = New System.Drawing.Point(6, 26)
        Me.tx_onloading.Name = "tx_onloading"
        Me.tx_onloading.Size = New System.Drawing.Size(108, 20)
        Me.tx_onloading.TabIndex = 1
        Me.tx_onloading.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(117, 104)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 13)
        Me.Label25.TabIndex = 1041
        Me.Label25.Text = "مبلغ فاکتور:"
        '
        'tx_total
        '
        Me.tx_total.Enabled = False
        Me.tx_total.Location = New System.Drawing.Point(6, 100)
        Me.tx_total.Name = "tx_total"
        Me.tx_total.Size = New System.Drawing.Size(108, 20)
        Me.tx_total.TabIndex = 1042
        Me.tx_total.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(387, 57)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 13)
        Me.Label20.TabIndex = 1043
        Me.Label20.Text = "دستمزد بسته بندی:"
        '
        'tx_packaging
        '
        Me.tx_packaging.ForeColor = System.Drawing.Color.Olive
        Me.tx_packaging.Location = New System.Drawing.Point(283, 53)
        Me.tx_packaging.Name = "tx_packaging"
        Me.tx_packaging.Size = New System.Drawing.Size(100, 20)
        Me.tx_packaging.TabIndex = 2
        Me.tx_packaging.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(387, 104)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(67, 13)
        Me.Label26.TabIndex = 1045
        Me.Label26.Text = "هزینه حمل:"
        '
        'tx_transport
        '
        Me.tx_transport.ForeColor = System.Drawing.Color.Olive
        Me.tx_transport.Location = New System.Drawing.Point(283, 100)
        Me.tx_transport.Name = "tx_transport"
        Me.tx_transport.Size = New System.Drawing.Size(100, 20)
        Me.tx_transport.TabIndex = 5
        Me.tx_transport.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(389, 82)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(111, 13)
        Me.Label27.TabIndex = 1047
        Me.Label27.Text = "شرح دیگر هزینه ها:"
        '
        'tx_other_charges
        '
        Me.tx_other_charges.ForeColor = System.Drawing.Color.Olive
        Me.tx_other_charges.Location = New System.Drawing.Point(6, 53)
        Me.tx_other_charges.Name = "tx_other_charges"
        Me.tx_other_charges.Size = New System.Drawing.Size(108, 20)
        Me.tx_other_charges.TabIndex = 3
        Me.tx_other_charges.Text = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.GroupBox2.Controls.Add(Me.checkbox_manualRent)
        Me.GroupBox2.Controls.Add(Me.tx_qtystring)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.tx_exit_size_sqft)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker_exit)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label_full_exit_sqft)
        Me.GroupBox2.Controls.Add(Me.tx_days_rented)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.tx_rate_per_day)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Tx_total_rent)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Location = New System.Drawing.Point(543, 278)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(528, 169)
        Me.GroupBox2.TabIndex = 1049
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "خروج بار "
        '
        'tx_qtystring
        '
        Me.tx_qtystring.Location = New System.Drawing.Point(11, 1)
        Me.tx_qtystring.Name = "tx_qtystring"
        Me.tx_qtystring.Size = New System.Drawing.Size(100, 20)
        Me.tx_qtystring.TabIndex = 1036
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(307, 124)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(207, 13)
        Me.Label28.TabIndex = 1035
        Me.Label28.Text = "جمع اجاره = تعداد روز * نرخ روزانه * حجم بار"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.LemonChiffon
        Me.GroupBox3.Controls.Add(Me.tx_vat_amount)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.tx_total_vated)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.tx_other_charges_desc)
        Me.GroupBox3.Controls.Add(Me.tx_onloading)
        Me.GroupBox3.Controls.Add(Me.Tx_offloading)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.tx_other_charges)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.tx_total)
        Me.GroupBox3.Controls.Add(Me.tx_transport)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.tx_packaging)
        Me.GroupBox3.Location = New System.Drawing.Point(15, 278)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(507, 169)
        Me.GroupBox3.TabIndex = 1050
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "مبالغ فاکتور"
        '
        'tx_vat_amount
        '
        Me.tx_vat_amount.Location = New System.Drawing.Point(7, 122)
        Me.tx_vat_amount.Name = "tx_vat_amount"
        Me.tx_vat_amount.Size = New System.Drawing.Size(107, 20)
        Me.tx_vat_amount.TabIndex = 1053
        Me.tx_vat_amount.Text = "0"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(116, 126)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(133, 13)
        Me.Label39.TabIndex = 1051
        Me.Label39.Text = "مالیات ( بجز دیگر هزینه ها):"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(120, 57)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(82, 13)
        Me.Label32.TabIndex = 1050
        Me.Label32.Text = "دیگر هزینه ها:"
        '
        'tx_total_vated
        '
        Me.tx_total_vated.Enabled = False
        Me.tx_total_vated.Location = New System.Drawing.Point(6, 144)
        Me.tx_total_vated.Name = "tx_total_vated"
        Me.tx_total_vated.Size = New System.Drawing.Size(108, 20)
        Me.tx_total_vated.TabIndex = 1049
        Me.tx_total_vated.Text = "0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(117, 148)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(73, 13)
        Me.Label31.TabIndex = 1048
        Me.Label31.Text = "مبلغ + مالیات:"
        '
        'tx_other_charges_desc
        '
        Me.tx_other_charges_desc.ForeColor = System.Drawing.Color.Olive
        Me.tx_other_charges_desc.Location = New System.Drawing.Point(6, 76)
        Me.tx_other_charges_desc.Name = "tx_other_charges_desc"
        Me.tx_other_charges_desc.Size = New System.Drawing.Size(377, 20)
        Me.tx_other_charges_desc.TabIndex = 4
        '
        'Tx_Description
        '
        Me.Tx_Description.Location = New System.Drawing.Point(543, 483)
        Me.Tx_Description.Multiline = True
        Me.Tx_Description.Name = "Tx_Description"
        Me.Tx_Description.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Tx_Description.Size = New System.Drawing.Size(413, 56)
        Me.Tx_Description.TabIndex = 1052
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(965, 505)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(51, 13)
        Me.Label29.TabIndex = 1051
        Me.Label29.Text = "توضیحات:"
        '
        'GB_list
        '
        Me.GB_list.BackColor = System.Drawing.SystemColors.Window
        Me.GB_list.Controls.Add(Me.Button_search_list)
        Me.GB_list.Controls.Add(Me.tx_voucherno)
        Me.GB_list.Controls.Add(Me.Label1)
        Me.GB_list.Controls.Add(Me.Label33)
        Me.GB_list.Controls.Add(Me.ComboBox_buyer2)
        Me.GB_list.Controls.Add(Me.tx_buyerid2)
        Me.GB_list.Controls.Add(Me.Label30)
        Me.GB_list.Controls.Add(Me.Tx_rent_total2)
        Me.GB_list.Controls.Add(Me.Button_close_list)
        Me.GB_list.Controls.Add(Me.DataGridView_list)
        Me.GB_list.Location = New System.Drawing.Point(1113, 46)
        Me.GB_list.Name = "GB_list"
        Me.GB_list.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GB_list.Size = New System.Drawing.Size(1067, 508)
        Me.GB_list.TabIndex = 1053
        Me.GB_list.TabStop = False
        Me.GB_list.Text = "ليست اسناد ثبت شده"
        Me.GB_list.Visible = False
        '
        'Button_search_list
        '
        Me.Button_search_list.BackgroundImage = My.Resources.Resources.ICON_181
        Me.Button_search_list.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_search_list.Location = New System.Drawing.Point(815, 15)
        Me.Button_search_list.Name = "Button_search_list"
        Me.Button_search_list.Size = New System.Drawing.Size(38, 33)
        Me.Button_search_list.TabIndex = 1030
        Me.Button_search_list.UseVisualStyleBackColor = True
        '
        'tx_voucherno
        '
        Me.tx_voucherno.Location = New System.Drawing.Point(860, 16)
        Me.tx_voucherno.Name = "tx_voucherno"
        Me.tx_voucherno.Size = New System.Drawing.Size(99, 20)
        Me.tx_voucherno.TabIndex = 1029
        Me.tx_voucherno.Text = "0"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(886, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 1028
        Me.Label1.Text = "جستجو سند:"
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.Location = New System.Drawing.Point(507, 44)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label33.Size = New System.Drawing.Size(146, 13)
        Me.Label33.TabIndex = 1027
        Me.Label33.Text = "نمايش بارهاي يك مشتري:"
        '
        'ComboBox_buyer2
        '
        Me.ComboBox_buyer2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_buyer2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_buyer2.FormattingEnabled = True
        Me.ComboBox_buyer2.Location = New System.Drawing.Point(249, 41)
        Me.ComboBox_buyer2.Name = "ComboBox_buyer2"
        Me.ComboBox_buyer2.Size = New System.Drawing.Size(253, 21)
        Me.ComboBox_buyer2.TabIndex = 1025
        '
        'tx_buyerid2
        '
        Me.tx_buyerid2.Location = New System.Drawing.Point(147, 42)
        Me.tx_buyerid2.Name = "tx_buyerid2"
        Me.tx_buyerid2.ReadOnly = True
        Me.tx_buyerid2.Size = New System.Drawing.Size(99, 20)
        Me.tx_buyerid2.TabIndex = 1026
        Me.tx_buyerid2.Text = "0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(119, 486)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(104, 13)
        Me.Label30.TabIndex = 1017
        Me.Label30.Text = "جمع اجاره هاي فعال:"
        '
        'Tx_rent_total2
        '
        Me.Tx_rent_total2.Location = New System.Drawing.Point(13, 482)
        Me.Tx_rent_total2.Name = "Tx_rent_total2"
        Me.Tx_rent_total2.ReadOnly = True
        Me.Tx_rent_total2.Size = New System.Drawing.Size(100, 20)
        Me.Tx_rent_total2.TabIndex = 1016
        Me.Tx_rent_total2.Text = "0"
        '
        'Button_close_list
        '
        Me.Button_close_list.BackgroundImage = My.Resources.Resources.chinaui
        Me.Button_close_list.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_close_list.Location = New System.Drawing.Point(15, 12)
        Me.Button_close_list.Name = "Button_close_list"
        Me.Button_close_list.Size = New System.Drawing.Size(35, 34)
        Me.Button_close_list.TabIndex = 1015
        Me.Button_close_list.UseVisualStyleBackColor = True
        '
        'DataGridView_list
        '
        Me.DataGridView_list.AllowUserToAddRows = False
        Me.DataGridView_list.AllowUserToDeleteRows = False
        Me.DataGridView_list.AllowUserToOrderColumns = True
        Me.DataGridView_list.AutoGenerateColumns = False
        Me.DataGridView_list.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_list.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_select, Me.column_Id, Me.column_Cusid, Me.Column_customerName, Me.column_Enterdate, Me.column_goods_size_sq, Me.column_location_size_sq, Me.column_rate_day, Me.column_duration_days, Me.Column_amount, Me.column_Description, Me.input, Me.output, Me.column_Location})
        Me.DataGridView_list.DataSource = Me.WarehouseBindingSource
        Me.DataGridView_list.Location = New System.Drawing.Point(13, 67)
        Me.DataGridView_list.Name = "DataGridView_list"
        Me.DataGridView_list.RowHeadersVisible = False
        Me.DataGridView_list.Size = New System.Drawing.Size(1028, 412)
        Me.DataGridView_list.TabIndex = 0
        '
        'Column_select
        '
        Me.Column_select.HeaderText = "..."
        Me.Column_select.Image = My.Resources.Resources.b092
        Me.Column_select.Name = "Column_select"
        Me.Column_select.Width = 25
        '
        'column_Id
        '
        Me.column_Id.DataPropertyName = "id"
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.column_Id.DefaultCellStyle = DataGridViewCellStyle19
        Me.column_Id.HeaderText = "سند"
        Me.column_Id.Name = "column_Id"
        Me.column_Id.Width = 30
        '
        'column_Cusid
        '
        Me.column_Cusid.DataPropertyName = "cusid"
        Me.column_Cusid.HeaderText = "cusid"
        Me.column_Cusid.Name = "column_Cusid"
        Me.column_Cusid.Visible = False
        Me.column_Cusid.Width = 30
        '
        'Column_customerName
        '
        Me.Column_customerName.DataPropertyName = "customername"
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Column_customerName.DefaultCellStyle = DataGridViewCellStyle20
        Me.Column_customerName.HeaderText = "مشترِی"
        Me.Column_customerName.Name = "Column_customerName"
        Me.Column_customerName.ReadOnly = True
        Me.Column_customerName.Width = 250
        '
        'column_Enterdate
        '
        Me.column_Enterdate.DataPropertyName = "enter_date"
        Me.column_Enterdate.HeaderText = "ورود"
        Me.column_Enterdate.Name = "column_Enterdate"
        Me.column_Enterdate.ReadOnly = True
        Me.column_Enterdate.Width = 75
        '
        'column_goods_size_sq
        '
        Me.column_goods_size_sq.DataPropertyName = "goods_size_sq"
        Me.column_goods_size_sq.HeaderText = "حجم بار"
        Me.column_goods_size_sq.Name = "column_goods_size_sq"
        Me.column_goods_size_sq.ReadOnly = True
        Me.column_goods_size_sq.Visible = False
        Me.column_goods_size_sq.Width = 75
        '
        'column_location_size_sq
        '
        Me.column_location_size_sq.DataPropertyName = "location_size_sq"
        Me.column_location_size_sq.HeaderText = "حجم بار"
        Me.column_location_size_sq.Name = "column_location_size_sq"
        Me.column_location_size_sq.ReadOnly = True
        Me.column_location_size_sq.Width = 75
        '
        'column_rate_day
        '
        Me.column_rate_day.DataPropertyName = "rate_day"
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.column_rate_day.DefaultCellStyle = DataGridViewCellStyle21
        Me.column_rate_day.HeaderText = "نرخ اجاره"
        Me.column_rate_day.Name = "column_rate_day"
        Me.column_rate_day.ReadOnly = True
        Me.column_rate_day.Width = 50
        '
        'column_duration_days
        '
        Me.column_duration_days.HeaderText = "تا امروز"
        Me.column_duration_days.Name = "column_duration_days"
        Me.column_duration_days.ReadOnly = True
        Me.column_duration_days.Width = 75
        '
        'Column_amount
        '
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Column_amount.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column_amount.HeaderText = "مبلغ"
        Me.Column_amount.Name = "Column_amount"
        Me.Column_amount.ReadOnly = True
        '
        'column_Description
        '
        Me.column_Description.DataPropertyName = "description"
        Me.column_Description.HeaderText = "Description"
        Me.column_Description.Name = "column_Description"
        Me.column_Description.Width = 340
        '
        'input
        '
        Me.input.DataPropertyName = "input"
        Me.input.HeaderText = "IN"
        Me.input.Name = "input"
        Me.input.Visible = False
        Me.input.Width = 25
        '
        'output
        '
        Me.output.DataPropertyName = "output"
        Me.output.HeaderText = "OU"
        Me.output.Name = "output"
        Me.output.Visible = False
        Me.output.Width = 25
        '
        'column_Location
        '
        Me.column_Location.DataPropertyName = "location"
        Me.column_Location.HeaderText = "location"
        Me.column_Location.Name = "column_Location"
        Me.column_Location.Visible = False
        Me.column_Location.Width = 150
        '
        'WarehouseBindingSource
        '
        Me.WarehouseBindingSource.DataMember = "warehouse"
        Me.WarehouseBindingSource.DataSource = Me.DataSet_warehouse
        '
        'DataSet_warehouse
        '
        Me.DataSet_warehouse.DataSetName = "DataSet_warehouse"
        Me.DataSet_warehouse.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CheckBox_save
        '
        Me.CheckBox_save.AutoSize = True
        Me.CheckBox_save.Checked = True
        Me.CheckBox_save.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_save.Location = New System.Drawing.Point(294, 519)
        Me.CheckBox_save.Name = "CheckBox_save"
        Me.CheckBox_save.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox_save.TabIndex = 1059
        Me.CheckBox_save.Text = "+ثبت قبض"
        Me.CheckBox_save.UseVisualStyleBackColor = True
        '
        'CheckBox_journalEntry
        '
        Me.CheckBox_journalEntry.AutoSize = True
        Me.CheckBox_journalEntry.Checked = True
        Me.CheckBox_journalEntry.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_journalEntry.Location = New System.Drawing.Point(22, 520)
        Me.CheckBox_journalEntry.Name = "CheckBox_journalEntry"
        Me.CheckBox_journalEntry.Size = New System.Drawing.Size(75, 17)
        Me.CheckBox_journalEntry.TabIndex = 1060
        Me.CheckBox_journalEntry.Text = "+ثبت سند"
        Me.CheckBox_journalEntry.UseVisualStyleBackColor = True
        '
        'GroupBox_exits
        '
        Me.GroupBox_exits.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.GroupBox_exits.Controls.Add(Me.bt_search_exists)
        Me.GroupBox_exits.Controls.Add(Me.tx_search_voucherno)
        Me.GroupBox_exits.Controls.Add(Me.Label36)
        Me.GroupBox_exits.Controls.Add(Me.Button5)
        Me.GroupBox_exits.Controls.Add(Me.DataGridView_exits)
        Me.GroupBox_exits.Location = New System.Drawing.Point(1085, 187)
        Me.GroupBox_exits.Name = "GroupBox_exits"
        Me.GroupBox_exits.Size = New System.Drawing.Size(1076, 466)
        Me.GroupBox_exits.TabIndex = 1061
        Me.GroupBox_exits.TabStop = False
        Me.GroupBox_exits.Text = "لیست سندهای خروجی ثبت شده"
        Me.GroupBox_exits.Visible = False
        '
        'bt_search_exists
        '
        Me.bt_search_exists.BackgroundImage = My.Resources.Resources.ICON_181
        Me.bt_search_exists.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt_search_exists.Location = New System.Drawing.Point(829, 22)
        Me.bt_search_exists.Name = "bt_search_exists"
        Me.bt_search_exists.Size = New System.Drawing.Size(38, 21)
        Me.bt_search_exists.TabIndex = 1033
        Me.bt_search_exists.UseVisualStyleBackColor = True
        '
        'tx_search_voucherno
        '
        Me.tx_search_voucherno.Location = New System.Drawing.Point(871, 22)
        Me.tx_search_voucherno.Name = "tx_search_voucherno"
        Me.tx_search_voucherno.Size = New System.Drawing.Size(99, 20)
        Me.tx_search_voucherno.TabIndex = 1032
        Me.tx_search_voucherno.Text = "0"
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.Location = New System.Drawing.Point(972, 25)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label36.Size = New System.Drawing.Size(74, 13)
        Me.Label36.TabIndex = 1031
        Me.Label36.Text = "جستجو سند:"
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.chinaui
        Me.Button5.Location = New System.Drawing.Point(16, 11)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(38, 35)
        Me.Button5.TabIndex = 1
        Me.Button5.UseVisualStyleBackColor = True
        '
        'DataGridView_exits
        '
        Me.DataGridView_exits.AllowUserToAddRows = False
        Me.DataGridView_exits.AllowUserToDeleteRows = False
        Me.DataGridView_exits.AutoGenerateColumns = False
        Me.DataGridView_exits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_exits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_select_exits, Me.Id_exits_Column, Me.Column_cusid_exits, Me.LocationsizesqDataGridViewTextBoxColumn, Me.EnterdateDataGridViewTextBoxColumn, Me.column_Exitdate_list, Me.RatedayDataGridViewTextBoxColumn, Me.OffloadingDataGridViewTextBoxColumn, Me.OnloadingDataGridViewTextBoxColumn, Me.PackagingDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.Column_cust_name_exits, Me.Column_delete_exits})
        Me.DataGridView_exits.DataSource = Me.WarehouseBindingSource1
        Me.DataGridView_exits.Location = New System.Drawing.Point(15, 50)
        Me.DataGridView_exits.Name = "DataGridView_exits"
        Me.DataGridView_exits.ReadOnly = True
        Me.DataGridView_exits.RowHeadersVisible = False
        Me.DataGridView_exits.Size = New System.Drawing.Size(1037, 393)
        Me.DataGridView_exits.TabIndex = 0
        '
        'Column_select_exits
        '
        Me.Column_select_exits.HeaderText = "..."
        Me.Column_select_exits.Image = My.Resources.Resources.Ali_Co_06013
        Me.Column_select_exits.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.Column_select_exits.Name = "Column_select_exits"
        Me.Column_select_exits.ReadOnly = True
        Me.Column_select_exits.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_select_exits.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column_select_exits.Width = 25
        '
        'Id_exits_Column
        '
        Me.Id_exits_Column.DataPropertyName = "id"
        Me.Id_exits_Column.HeaderText = "id"
        Me.Id_exits_Column.Name = "Id_exits_Column"
        Me.Id_exits_Column.ReadOnly = True
        Me.Id_exits_Column.Width = 35
        '
        'Column_cusid_exits
        '
        Me.Column_cusid_exits.DataPropertyName = "cusid"
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Column_cusid_exits.DefaultCellStyle = DataGridViewCellStyle23
        Me.Column_cusid_exits.HeaderText = "CUS#"
        Me.Column_cusid_exits.Name = "Column_cusid_exits"
        Me.Column_cusid_exits.ReadOnly = True
        Me.Column_cusid_exits.Visible = False
        '
        'LocationsizesqDataGridViewTextBoxColumn
        '
        Me.LocationsizesqDataGridViewTextBoxColumn.DataPropertyName = "location_size_sq"
        Me.LocationsizesqDataGridViewTextBoxColumn.HeaderText = "Size"
        Me.LocationsizesqDataGridViewTextBoxColumn.Name = "LocationsizesqDataGridViewTextBoxColumn"
        Me.LocationsizesqDataGridViewTextBoxColumn.ReadOnly = True
        Me.LocationsizesqDataGridViewTextBoxColumn.Width = 50
        '
        'EnterdateDataGridViewTextBoxColumn
        '
        Me.EnterdateDataGridViewTextBoxColumn.DataPropertyName = "enter_date"
        Me.EnterdateDataGridViewTextBoxColumn.HeaderText = "Enter"
        Me.EnterdateDataGridViewTextBoxColumn.Name = "EnterdateDataGridViewTextBoxColumn"
        Me.EnterdateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'column_Exitdate_list
        '
        Me.column_Exitdate_list.DataPropertyName = "exit_date"
        Me.column_Exitdate_list.HeaderText = "Exit"
        Me.column_Exitdate_list.Name = "column_Exitdate_list"
        Me.column_Exitdate_list.ReadOnly = True
        '
        'RatedayDataGridViewTextBoxColumn
        '
        Me.RatedayDataGridViewTextBoxColumn.DataPropertyName = "rate_day"
        Me.RatedayDataGridViewTextBoxColumn.HeaderText = "Rate day"
        Me.RatedayDataGridViewTextBoxColumn.Name = "RatedayDataGridViewTextBoxColumn"
        Me.RatedayDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OffloadingDataGridViewTextBoxColumn
        '
        Me.OffloadingDataGridViewTextBoxColumn.DataPropertyName = "off_loading"
        Me.OffloadingDataGridViewTextBoxColumn.HeaderText = "off_loading"
        Me.OffloadingDataGridViewTextBoxColumn.Name = "OffloadingDataGridViewTextBoxColumn"
        Me.OffloadingDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OnloadingDataGridViewTextBoxColumn
        '
        Me.OnloadingDataGridViewTextBoxColumn.DataPropertyName = "on_loading"
        Me.OnloadingDataGridViewTextBoxColumn.HeaderText = "Loading"
        Me.OnloadingDataGridViewTextBoxColumn.Name = "OnloadingDataGridViewTextBoxColumn"
        Me.OnloadingDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PackagingDataGridViewTextBoxColumn
        '
        Me.PackagingDataGridViewTextBoxColumn.DataPropertyName = "packaging"
        Me.PackagingDataGridViewTextBoxColumn.HeaderText = "packaging"
        Me.PackagingDataGridViewTextBoxColumn.Name = "PackagingDataGridViewTextBoxColumn"
        Me.PackagingDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Column_cust_name_exits
        '
        Me.Column_cust_name_exits.DataPropertyName = "customername"
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Column_cust_name_exits.DefaultCellStyle = DataGridViewCellStyle24
        Me.Column_cust_name_exits.HeaderText = "نام مشتری"
        Me.Column_cust_name_exits.Name = "Column_cust_name_exits"
        Me.Column_cust_name_exits.ReadOnly = True
        Me.Column_cust_name_exits.Width = 150
        '
        'Column_delete_exits
        '
        Me.Column_delete_exits.HeaderText = "XXX"
        Me.Column_delete_exits.Name = "Column_delete_exits"
        Me.Column_delete_exits.ReadOnly = True
        '
        'WarehouseBindingSource1
        '
        Me.WarehouseBindingSource1.DataMember = "warehouse"
        Me.WarehouseBindingSource1.DataSource = Me.DataSet_warehouse_exits
        '
        'DataSet_warehouse_exits
        '
        Me.DataSet_warehouse_exits.DataSetName = "DataSet_warehouse"
        Me.DataSet_warehouse_exits.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CheckBox_loaded
        '
        Me.CheckBox_loaded.AutoSize = True
        Me.CheckBox_loaded.Location = New System.Drawing.Point(554, 1)
        Me.CheckBox_loaded.Name = "CheckBox_loaded"
        Me.CheckBox_loaded.Size = New System.Drawing.Size(111, 17)
        Me.CheckBox_loaded.TabIndex = 1062
        Me.CheckBox_loaded.Text = "CheckBox_loaded"
        Me.CheckBox_loaded.UseVisualStyleBackColor = True
        Me.CheckBox_loaded.Visible = False
        '
        'tx_journal_no
        '
        Me.tx_journal_no.Enabled = False
        Me.tx_journal_no.ForeColor = System.Drawing.Color.Olive
        Me.tx_journal_no.Location = New System.Drawing.Point(22, 257)
        Me.tx_journal_no.Name = "tx_journal_no"
        Me.tx_journal_no.Size = New System.Drawing.Size(107, 20)
        Me.tx_journal_no.TabIndex = 1051
        Me.tx_journal_no.Text = "0"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.ForeColor = System.Drawing.Color.Silver
        Me.Label34.Location = New System.Drawing.Point(133, 261)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(127, 13)
        Me.Label34.TabIndex = 1052
        Me.Label34.Text = "شماره سند حسابداری:"
        '
        'WarehouseTableAdapter
        '
        Me.WarehouseTableAdapter.ClearBeforeFill = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(17, 5)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(504, 19)
        Me.ProgressBar1.TabIndex = 1063
        Me.ProgressBar1.Visible = False
        '
        'Label_percent
        '
        Me.Label_percent.Font = New System.Drawing.Font("Terafik", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label_percent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_percent.Location = New System.Drawing.Point(11, 69)
        Me.Label_percent.Name = "Label_percent"
        Me.Label_percent.Size = New System.Drawing.Size(507, 31)
        Me.Label_percent.TabIndex = 1064
        Me.Label_percent.Text = "ثبت خروج بار از انبار"
        Me.Label_percent.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label_percent.Visible = False
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "..."
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.b092
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 25
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = "..."
        Me.DataGridViewImageColumn2.Image = My.Resources.Resources.Ali_Co_06013
        Me.DataGridViewImageColumn2.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        Me.DataGridViewImageColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn2.Width = 25
        '
        'Button94
        '
        Me.Button94.Image = My.Resources.Resources.cash2
        Me.Button94.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button94.Location = New System.Drawing.Point(377, 28)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(138, 39)
        Me.Button94.TabIndex = 1058
        Me.Button94.Text = "Cash Receipt"
        Me.Button94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button94.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.Image = My.Resources.Resources.bundle
        Me.Button96.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button96.Location = New System.Drawing.Point(252, 28)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(119, 39)
        Me.Button96.TabIndex = 1057
        Me.Button96.Text = "Cash Payment"
        Me.Button96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button96.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Bt_print
        '
        Me.Bt_print.BackgroundImage = My.Resources.Resources.printer
        Me.Bt_print.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Bt_print.Location = New System.Drawing.Point(287, 512)
        Me.Bt_print.Name = "Bt_print"
        Me.Bt_print.Size = New System.Drawing.Size(235, 31)
        Me.Bt_print.TabIndex = 1056
        Me.Bt_print.Text = "چاپ سند"
        Me.Bt_print.UseVisualStyleBackColor = True
        '
        'Bt_Save
        '
        Me.Bt_Save.BackgroundImage = My.Resources.Resources.SAVE
        Me.Bt_Save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Bt_Save.Location = New System.Drawing.Point(18, 512)
        Me.Bt_Save.Name = "Bt_Save"
        Me.Bt_Save.Size = New System.Drawing.Size(236, 31)
        Me.Bt_Save.TabIndex = 1026
        Me.Bt_Save.Text = "ثبت قبض بار"
        Me.Bt_Save.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.Customize
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button3.Location = New System.Drawing.Point(208, 28)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(41, 39)
        Me.Button3.TabIndex = 1020
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Bt_lists
        '
        Me.Bt_lists.BackgroundImage = My.Resources.Resources.Find
        Me.Bt_lists.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Bt_lists.Location = New System.Drawing.Point(15, 28)
        Me.Bt_lists.Name = "Bt_lists"
        Me.Bt_lists.Size = New System.Drawing.Size(147, 39)
        Me.Bt_lists.TabIndex = 1016
        Me.Bt_lists.Text = "بارهای خارج شده"
        Me.Bt_lists.UseVisualStyleBackColor = True
        '
        'Bt_new
        '
        Me.Bt_new.BackgroundImage = My.Resources.Resources.Add_record1
        Me.Bt_new.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Bt_new.Location = New System.Drawing.Point(164, 28)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(41, 39)
        Me.Bt_new.TabIndex = 1015
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.Movies
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(287, 472)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(235, 31)
        Me.Button4.TabIndex = 1055
        Me.Button4.Text = "اسناد مربوط به بار خروجی"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button_MD
        '
        Me.Button_MD.Image = My.Resources.Resources.Movies
        Me.Button_MD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_MD.Location = New System.Drawing.Point(18, 472)
        Me.Button_MD.Name = "Button_MD"
        Me.Button_MD.Size = New System.Drawing.Size(236, 31)
        Me.Button_MD.TabIndex = 1054
        Me.Button_MD.Text = "اسناد مربوط به بار مانده"
        Me.Button_MD.UseVisualStyleBackColor = True
        '
        'bt_search_load
        '
        Me.bt_search_load.BackgroundImage = My.Resources.Resources.ICON_181
        Me.bt_search_load.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt_search_load.Location = New System.Drawing.Point(822, 93)
        Me.bt_search_load.Name = "bt_search_load"
        Me.bt_search_load.Size = New System.Drawing.Size(34, 27)
        Me.bt_search_load.TabIndex = 1065
        Me.bt_search_load.UseVisualStyleBackColor = True
        '
        'GroupBox_loading
        '
        Me.GroupBox_loading.Controls.Add(Me.Label_load_voucher)
        Me.GroupBox_loading.Location = New System.Drawing.Point(300, 214)
        Me.GroupBox_loading.Name = "GroupBox_loading"
        Me.GroupBox_loading.Size = New System.Drawing.Size(503, 100)
        Me.GroupBox_loading.TabIndex = 1066
        Me.GroupBox_loading.TabStop = False
        Me.GroupBox_loading.Text = "Please wait ... loading"
        Me.GroupBox_loading.Visible = False
        '
        'Label_load_voucher
        '
        Me.Label_load_voucher.Font = New System.Drawing.Font("Terafik", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label_load_voucher.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_load_voucher.Location = New System.Drawing.Point(14, 36)
        Me.Label_load_voucher.Name = "Label_load_voucher"
        Me.Label_load_voucher.Size = New System.Drawing.Size(480, 31)
        Me.Label_load_voucher.TabIndex = 1065
        Me.Label_load_voucher.Text = "ثبت خروج بار از انبار"
        Me.Label_load_voucher.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.Location = New System.Drawing.Point(421, 110)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(99, 13)
        Me.Label37.TabIndex = 1068
        Me.Label37.Text = "ورود از سند قبلی:"
        '
        'tx_oldID
        '
        Me.tx_oldID.Enabled = False
        Me.tx_oldID.Location = New System.Drawing.Point(318, 106)
        Me.tx_oldID.Name = "tx_oldID"
        Me.tx_oldID.ReadOnly = True
        Me.tx_oldID.Size = New System.Drawing.Size(100, 20)
        Me.tx_oldID.TabIndex = 1067
        Me.tx_oldID.Text = "0"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.Location = New System.Drawing.Point(153, 110)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(127, 13)
        Me.Label38.TabIndex = 1070
        Me.Label38.Text = "تقسیم بار در سند جدید:"
        '
        'tx_NewID
        '
        Me.tx_NewID.Enabled = False
        Me.tx_NewID.Location = New System.Drawing.Point(52, 106)
        Me.tx_NewID.Name = "tx_NewID"
        Me.tx_NewID.ReadOnly = True
        Me.tx_NewID.Size = New System.Drawing.Size(100, 20)
        Me.tx_NewID.TabIndex = 1069
        Me.tx_NewID.Text = "0"
        '
        'bt_search_load_old
        '
        Me.bt_search_load_old.BackgroundImage = My.Resources.Resources.ICON_181
        Me.bt_search_load_old.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt_search_load_old.Location = New System.Drawing.Point(283, 105)
        Me.bt_search_load_old.Name = "bt_search_load_old"
        Me.bt_search_load_old.Size = New System.Drawing.Size(34, 22)
        Me.bt_search_load_old.TabIndex = 1071
        Me.bt_search_load_old.UseVisualStyleBackColor = True
        '
        'bt_search_load_new
        '
        Me.bt_search_load_new.BackgroundImage = My.Resources.Resources.ICON_181
        Me.bt_search_load_new.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt_search_load_new.Location = New System.Drawing.Point(15, 105)
        Me.bt_search_load_new.Name = "bt_search_load_new"
        Me.bt_search_load_new.Size = New System.Drawing.Size(34, 22)
        Me.bt_search_load_new.TabIndex = 1072
        Me.bt_search_load_new.UseVisualStyleBackColor = True
        '
        'Label_exited
        '
        Me.Label_exited.AutoSize = True
        Me.Label_exited.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label_exited.ForeColor = System.Drawing.Color.Blue
        Me.Label_exited.Location = New System.Drawing.Point(793, 73)
        Me.Label_exited.Name = "Label_exited"
        Me.Label_exited.Size = New System.Drawing.Size(161, 13)
        Me.Label_exited.TabIndex = 1073
        Me.Label_exited.Text = "این بار از انبار خارج شده است"
        Me.Label_exited.Visible = False
        '
        'CheckBox_exit_listed
        '
        Me.CheckBox_exit_listed.AutoSize = True
        Me.CheckBox_exit_listed.Location = New System.Drawing.Point(351, 5)
        Me.CheckBox_exit_listed.Name = "CheckBox_exit_listed"
        Me.CheckBox_exit_listed.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox_exit_listed.TabIndex = 1074
        Me.CheckBox_exit_listed.Text = "CheckBox1"
        Me.CheckBox_exit_listed.UseVisualStyleBackColor = True
        Me.CheckBox_exit_listed.Visible = False
        '
        'checkbox_manualRent
        '
        Me.checkbox_manualRent.AutoSize = True
        Me.checkbox_manualRent.Location = New System.Drawing.Point(298, 100)
        Me.checkbox_manualRent.Name = "checkbox_manualRent"
        Me.checkbox_manualRent.Size = New System.Drawing.Size(114, 17)
        Me.checkbox_manualRent.TabIndex = 1037
        Me.checkbox_manualRent.Text = "جمع اجاره به دلخواه"
        Me.checkbox_manualRent.UseVisualStyleBackColor = True
        '
        'Form_warehouse_change
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1130, 558)
        Me.Controls.Add(Me.CheckBox_exit_listed)
        Me.Controls.Add(Me.GroupBox_exits)
        Me.Controls.Add(Me.GB_list)
        Me.Controls.Add(Me.GroupBox_loading)
        Me.Controls.Add(Me.CheckBox_loaded)
        Me.Controls.Add(Me.CheckBox_journalEntry)
        Me.Controls.Add(Me.CheckBox_save)
        Me.Controls.Add(Me.Button94)
        Me.Controls.Add(Me.Button96)
        Me.Controls.Add(Me.Bt_print)
        Me.Controls.Add(Me.Tx_Description)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label_balance_sqft)
        Me.Controls.Add(Me.tx_size_sqft_balance)
        Me.Controls.Add(Me.Bt_Save)
        Me.Controls.Add(Me.Label_balance_voucher_no)
        Me.Controls.Add(Me.tx_balance_voucher_no)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox_buyerInfo)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Bt_lists)
        Me.Controls.Add(Me.Bt_new)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Tx_enter_voucherNo)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button_MD)
        Me.Controls.Add(Me.tx_journal_no)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label_percent)
        Me.Controls.Add(Me.bt_search_load)
        Me.Controls.Add(Me.Label_header)
        Me.Controls.Add(Me.Label_exited)
        Me.Controls.Add(Me.bt_search_load_new)
        Me.Controls.Add(Me.bt_search_load_old)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.tx_NewID)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.tx_oldID)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_warehouse_change"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Exit goods from warehouse"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox_buyerInfo.ResumeLayout(False)
        Me.GroupBox_buyerInfo.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GB_list.ResumeLayout(False)
        Me.GB_list.PerformLayout()
        CType(Me.DataGridView_list, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_warehouse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_exits.ResumeLayout(False)
        Me.GroupBox_exits.PerformLayout()
        CType(Me.DataGridView_exits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_warehouse_exits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_loading.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
