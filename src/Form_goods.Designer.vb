Partial Class Form_goods
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_goods))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TabPage_Serials = New System.Windows.Forms.TabPage()
        Me.CheckBox_edited = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Tx_Serials_SalesPrice = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Tx_serials_purchasePrice = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox_serials_total = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button_saveSerials = New System.Windows.Forms.Button()
        Me.DataGridView_serials = New System.Windows.Forms.DataGridView()
        Me.Serial_sprice_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Serial_pprice_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Serial_NewinTable_column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Serial_delete_column = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TX_imei04 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TX_imei03 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TX_imei02 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label_serials = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TX_imei = New System.Windows.Forms.TextBox()
        Me.Tx_serialNo = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Tab_Base = New System.Windows.Forms.TabPage()
        Me.Button_ZoomOut_main = New System.Windows.Forms.Button()
        Me.CheckBox_fixedprice = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.tx_SalesPrice = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Tx_PurchasePrice = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label_mouse_y = New System.Windows.Forms.Label()
        Me.Label_mouse_x = New System.Windows.Forms.Label()
        Me.GroupBox_item = New System.Windows.Forms.GroupBox()
        Me.Button_random = New System.Windows.Forms.Button()
        Me.TX_item_year = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TX_Color = New System.Windows.Forms.TextBox()
        Me.TX_Brand = New System.Windows.Forms.TextBox()
        Me.TX_Country = New System.Windows.Forms.TextBox()
        Me.TX_PartNo = New System.Windows.Forms.TextBox()
        Me.TX_Barcode1 = New System.Windows.Forms.TextBox()
        Me.TX_ItemCode = New System.Windows.Forms.TextBox()
        Me.TX_Model = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBox_service = New System.Windows.Forms.CheckBox()
        Me.Button_ZoomIn_main = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox_main = New System.Windows.Forms.PictureBox()
        Me.BT_SelectPhoto = New System.Windows.Forms.Button()
        Me.BT_Remove_Photo = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox_comments = New System.Windows.Forms.TextBox()
        Me.Tx_TRA = New System.Windows.Forms.TextBox()
        Me.TX_itemID = New System.Windows.Forms.TextBox()
        Me.TX_Name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_itemdescription = New System.Windows.Forms.Label()
        Me.Label_serviceDescription = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_History = New System.Windows.Forms.TabPage()
        Me.DataGridView_itemHistory = New System.Windows.Forms.DataGridView()
        Me._Column_view_voucher_history = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox_filter_name = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.GroupBox_iteminInvoices = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox_loaded = New System.Windows.Forms.CheckBox()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.PictureBox_float = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Bt_New = New System.Windows.Forms.Button()
        Me.Bt_printList = New System.Windows.Forms.Button()
        Me.BT_Save = New System.Windows.Forms.Button()
        Me.Bt_update = New System.Windows.Forms.Button()
        Me.Serial_Exist_Column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SortnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.imei_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Serial_Serialno_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.imei02_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.imei03_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.imei04_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id_serials_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Itemid_serials_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_serials = New talvovio.DataSet_serials()
        Me._Column_history_Ssort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_history_EDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_history_InvoiceID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_history_Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_history_Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_history_Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_history_Imei01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_history_Vtype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoicedetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_invoice = New talvovio.DataSet_invoice()
        Me.Invoice_detailsTableAdapter = New talvovio.DataSet_invoiceTableAdapters.invoice_detailsTableAdapter()
        Me.SerialsTableAdapter = New talvovio.DataSet_serialsTableAdapters.serialsTableAdapter()
        Me.ItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_items = New talvovio.DataSet_items()
        Me.ImagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AssembliesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemsTableAdapter = New talvovio.DataSet_itemsTableAdapters.itemsTableAdapter()
        Me.ImagesTableAdapter = New talvovio.DataSet_itemsTableAdapters.imagesTableAdapter()
        Me.AssembliesTableAdapter = New talvovio.DataSet_itemsTableAdapters.assembliesTableAdapter()
        Me.StoresTableAdapter = New talvovio.DataSet_itemsTableAdapters.storesTableAdapter()
        Me.ItemsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBox_loadedlist = New System.Windows.Forms.CheckBox()
        Me.Column_Edit = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column_select = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.IdData_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Brand_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Model_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_color = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.country_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.barcode1_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.partno_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.serialID_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.imageID_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastSalesPrice_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastPurchasePrice_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Userid_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_delete = New System.Windows.Forms.DataGridViewImageColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Serials.SuspendLayout()
        CType(Me.DataGridView_serials, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Base.SuspendLayout()
        Me.GroupBox_item.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox_main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_History.SuspendLayout()
        CType(Me.DataGridView_itemHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox_iteminInvoices.SuspendLayout()
        CType(Me.PictureBox_float, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_serials, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicedetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_invoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_items, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssembliesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_Edit, Me.Column_select, Me.IdData_Column, Me.Name_Column, Me.Brand_Column, Me.Model_Column, Me._column_color, Me.country_column, Me.barcode1_column, Me.partno_column, Me.serialID_column, Me.imageID_column, Me.LastSalesPrice_column, Me.LastPurchasePrice_column, Me.Userid_Column, Me.Column_delete})
        Me.DataGridView1.DataSource = Me.ItemsBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridView1.Location = New System.Drawing.Point(5, 88)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 40
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1039, 545)
        Me.DataGridView1.TabIndex = 0
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TabPage_Serials
        '
        Me.TabPage_Serials.BackColor = System.Drawing.Color.Wheat
        Me.TabPage_Serials.Controls.Add(Me.CheckBox_edited)
        Me.TabPage_Serials.Controls.Add(Me.Label32)
        Me.TabPage_Serials.Controls.Add(Me.Label31)
        Me.TabPage_Serials.Controls.Add(Me.Label28)
        Me.TabPage_Serials.Controls.Add(Me.Tx_Serials_SalesPrice)
        Me.TabPage_Serials.Controls.Add(Me.Label27)
        Me.TabPage_Serials.Controls.Add(Me.Tx_serials_purchasePrice)
        Me.TabPage_Serials.Controls.Add(Me.Label26)
        Me.TabPage_Serials.Controls.Add(Me.TextBox_serials_total)
        Me.TabPage_Serials.Controls.Add(Me.Label25)
        Me.TabPage_Serials.Controls.Add(Me.Button_saveSerials)
        Me.TabPage_Serials.Controls.Add(Me.DataGridView_serials)
        Me.TabPage_Serials.Controls.Add(Me.TX_imei04)
        Me.TabPage_Serials.Controls.Add(Me.Label24)
        Me.TabPage_Serials.Controls.Add(Me.TX_imei03)
        Me.TabPage_Serials.Controls.Add(Me.Label23)
        Me.TabPage_Serials.Controls.Add(Me.TX_imei02)
        Me.TabPage_Serials.Controls.Add(Me.Label22)
        Me.TabPage_Serials.Controls.Add(Me.Label_serials)
        Me.TabPage_Serials.Controls.Add(Me.Label18)
        Me.TabPage_Serials.Controls.Add(Me.TX_imei)
        Me.TabPage_Serials.Controls.Add(Me.Tx_serialNo)
        Me.TabPage_Serials.Controls.Add(Me.Label15)
        Me.TabPage_Serials.Controls.Add(Me.Label14)
        Me.TabPage_Serials.Controls.Add(Me.Label13)
        Me.TabPage_Serials.Controls.Add(Me.Button1)
        Me.TabPage_Serials.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TabPage_Serials.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Serials.Name = "TabPage_Serials"
        Me.TabPage_Serials.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Serials.Size = New System.Drawing.Size(1027, 555)
        Me.TabPage_Serials.TabIndex = 3
        Me.TabPage_Serials.Text = "Serials / IMEI"
        '
        'CheckBox_edited
        '
        Me.CheckBox_edited.AutoSize = True
        Me.CheckBox_edited.Location = New System.Drawing.Point(783, 15)
        Me.CheckBox_edited.Name = "CheckBox_edited"
        Me.CheckBox_edited.Size = New System.Drawing.Size(109, 17)
        Me.CheckBox_edited.TabIndex = 46
        Me.CheckBox_edited.Text = "CheckBox_edited"
        Me.CheckBox_edited.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Enabled = False
        Me.Label32.ForeColor = System.Drawing.Color.Teal
        Me.Label32.Location = New System.Drawing.Point(10, 406)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label32.Size = New System.Drawing.Size(447, 13)
        Me.Label32.TabIndex = 45
        Me.Label32.Text = "Note: IMEI are a unique number in the world and could not repeated for other mobil" & _
    "e phone"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label31.Location = New System.Drawing.Point(25, 321)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(223, 17)
        Me.Label31.TabIndex = 44
        Me.Label31.Text = "List of Serial numbers for item: "
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label28.Location = New System.Drawing.Point(41, 248)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(62, 13)
        Me.Label28.TabIndex = 43
        Me.Label28.Text = "Sales Price:"
        '
        'Tx_Serials_SalesPrice
        '
        Me.Tx_Serials_SalesPrice.Location = New System.Drawing.Point(108, 245)
        Me.Tx_Serials_SalesPrice.Name = "Tx_Serials_SalesPrice"
        Me.Tx_Serials_SalesPrice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_Serials_SalesPrice.Size = New System.Drawing.Size(140, 20)
        Me.Tx_Serials_SalesPrice.TabIndex = 42
        Me.Tx_Serials_SalesPrice.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label27.Location = New System.Drawing.Point(22, 222)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(81, 13)
        Me.Label27.TabIndex = 41
        Me.Label27.Text = "Purchase Price:"
        '
        'Tx_serials_purchasePrice
        '
        Me.Tx_serials_purchasePrice.Location = New System.Drawing.Point(108, 219)
        Me.Tx_serials_purchasePrice.Name = "Tx_serials_purchasePrice"
        Me.Tx_serials_purchasePrice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_serials_purchasePrice.Size = New System.Drawing.Size(140, 20)
        Me.Tx_serials_purchasePrice.TabIndex = 40
        Me.Tx_serials_purchasePrice.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label26.Location = New System.Drawing.Point(619, 370)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(170, 17)
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "Total of serial numbers:"
        '
        'TextBox_serials_total
        '
        Me.TextBox_serials_total.Location = New System.Drawing.Point(793, 369)
        Me.TextBox_serials_total.Name = "TextBox_serials_total"
        Me.TextBox_serials_total.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_serials_total.TabIndex = 38
        Me.TextBox_serials_total.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Enabled = False
        Me.Label25.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label25.Location = New System.Drawing.Point(10, 389)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label25.Size = New System.Drawing.Size(412, 13)
        Me.Label25.TabIndex = 37
        Me.Label25.Text = "All Serial numbers in this list will be added to beginning inventory with 1 quant" & _
    "ity only"
        '
        'Button_saveSerials
        '
        Me.Button_saveSerials.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Button_saveSerials.Location = New System.Drawing.Point(159, 341)
        Me.Button_saveSerials.Name = "Button_saveSerials"
        Me.Button_saveSerials.Size = New System.Drawing.Size(115, 23)
        Me.Button_saveSerials.TabIndex = 36
        Me.Button_saveSerials.Text = "Save Serials / IMEI"
        Me.Button_saveSerials.UseVisualStyleBackColor = True
        Me.Button_saveSerials.Visible = False
        '
        'DataGridView_serials
        '
        Me.DataGridView_serials.AllowUserToAddRows = False
        Me.DataGridView_serials.AutoGenerateColumns = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_serials.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView_serials.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_serials.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Serial_Exist_Column, Me.SortnoDataGridViewTextBoxColumn, Me.imei_column, Me.Serial_Serialno_Column, Me.imei02_column, Me.imei03_column, Me.imei04_column, Me.Id_serials_Column, Me._Itemid_serials_Column, Me.Serial_sprice_column, Me.Serial_pprice_column, Me.Serial_NewinTable_column, Me.Serial_delete_column})
        Me.DataGridView_serials.DataSource = Me.SerialsBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_serials.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView_serials.Location = New System.Drawing.Point(290, 42)
        Me.DataGridView_serials.Name = "DataGridView_serials"
        Me.DataGridView_serials.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_serials.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView_serials.RowHeadersVisible = False
        Me.DataGridView_serials.Size = New System.Drawing.Size(603, 321)
        Me.DataGridView_serials.TabIndex = 35
        '
        'Serial_sprice_column
        '
        Me.Serial_sprice_column.DataPropertyName = "sprice"
        Me.Serial_sprice_column.HeaderText = "sprice"
        Me.Serial_sprice_column.Name = "Serial_sprice_column"
        Me.Serial_sprice_column.ReadOnly = True
        Me.Serial_sprice_column.Visible = False
        '
        'Serial_pprice_column
        '
        Me.Serial_pprice_column.DataPropertyName = "pprice"
        Me.Serial_pprice_column.HeaderText = "pprice"
        Me.Serial_pprice_column.Name = "Serial_pprice_column"
        Me.Serial_pprice_column.ReadOnly = True
        Me.Serial_pprice_column.Visible = False
        '
        'Serial_NewinTable_column
        '
        Me.Serial_NewinTable_column.DataPropertyName = "NewinTable"
        Me.Serial_NewinTable_column.HeaderText = "NewinTable"
        Me.Serial_NewinTable_column.Name = "Serial_NewinTable_column"
        Me.Serial_NewinTable_column.ReadOnly = True
        Me.Serial_NewinTable_column.Visible = False
        '
        'Serial_delete_column
        '
        Me.Serial_delete_column.HeaderText = "..."
        Me.Serial_delete_column.Image = My.Resources.Resources.Delete
        Me.Serial_delete_column.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.Serial_delete_column.Name = "Serial_delete_column"
        Me.Serial_delete_column.ReadOnly = True
        Me.Serial_delete_column.ToolTipText = "Delete this IMEI / Unique serial number"
        Me.Serial_delete_column.Width = 20
        '
        'TX_imei04
        '
        Me.TX_imei04.Location = New System.Drawing.Point(62, 176)
        Me.TX_imei04.Name = "TX_imei04"
        Me.TX_imei04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TX_imei04.Size = New System.Drawing.Size(212, 20)
        Me.TX_imei04.TabIndex = 5
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label24.Location = New System.Drawing.Point(19, 179)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(42, 13)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "IMEI 4:"
        '
        'TX_imei03
        '
        Me.TX_imei03.Location = New System.Drawing.Point(62, 153)
        Me.TX_imei03.Name = "TX_imei03"
        Me.TX_imei03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TX_imei03.Size = New System.Drawing.Size(212, 20)
        Me.TX_imei03.TabIndex = 4
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label23.Location = New System.Drawing.Point(19, 158)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(42, 13)
        Me.Label23.TabIndex = 32
        Me.Label23.Text = "IMEI 3:"
        '
        'TX_imei02
        '
        Me.TX_imei02.Location = New System.Drawing.Point(62, 130)
        Me.TX_imei02.Name = "TX_imei02"
        Me.TX_imei02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TX_imei02.Size = New System.Drawing.Size(212, 20)
        Me.TX_imei02.TabIndex = 3
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label22.Location = New System.Drawing.Point(19, 135)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(42, 13)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "IMEI 2:"
        '
        'Label_serials
        '
        Me.Label_serials.AutoSize = True
        Me.Label_serials.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_serials.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_serials.Location = New System.Drawing.Point(301, 15)
        Me.Label_serials.Name = "Label_serials"
        Me.Label_serials.Size = New System.Drawing.Size(223, 17)
        Me.Label_serials.TabIndex = 28
        Me.Label_serials.Text = "List of Serial numbers for item: "
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Enabled = False
        Me.Label18.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label18.Location = New System.Drawing.Point(8, 298)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label18.Size = New System.Drawing.Size(147, 13)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "IMEI is useful for Mobile shop"
        '
        'TX_imei
        '
        Me.TX_imei.Location = New System.Drawing.Point(62, 107)
        Me.TX_imei.Name = "TX_imei"
        Me.TX_imei.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TX_imei.Size = New System.Drawing.Size(212, 20)
        Me.TX_imei.TabIndex = 2
        '
        'Tx_serialNo
        '
        Me.Tx_serialNo.Location = New System.Drawing.Point(62, 72)
        Me.Tx_serialNo.Name = "Tx_serialNo"
        Me.Tx_serialNo.Size = New System.Drawing.Size(212, 20)
        Me.Tx_serialNo.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label15.Location = New System.Drawing.Point(19, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(42, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "IMEI 1:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label14.Location = New System.Drawing.Point(7, 42)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(174, 17)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "NEW SERIAL NUMBERS"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label13.Location = New System.Drawing.Point(7, 75)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Serial No:"
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button1.Location = New System.Drawing.Point(159, 293)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(115, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "ADD ->"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Tab_Base
        '
        Me.Tab_Base.BackColor = System.Drawing.Color.Transparent
        Me.Tab_Base.Controls.Add(Me.Button_ZoomOut_main)
        Me.Tab_Base.Controls.Add(Me.CheckBox_fixedprice)
        Me.Tab_Base.Controls.Add(Me.Label33)
        Me.Tab_Base.Controls.Add(Me.Label21)
        Me.Tab_Base.Controls.Add(Me.Label1)
        Me.Tab_Base.Controls.Add(Me.Label29)
        Me.Tab_Base.Controls.Add(Me.tx_SalesPrice)
        Me.Tab_Base.Controls.Add(Me.Label30)
        Me.Tab_Base.Controls.Add(Me.Tx_PurchasePrice)
        Me.Tab_Base.Controls.Add(Me.Button6)
        Me.Tab_Base.Controls.Add(Me.Label_mouse_y)
        Me.Tab_Base.Controls.Add(Me.Label_mouse_x)
        Me.Tab_Base.Controls.Add(Me.GroupBox_item)
        Me.Tab_Base.Controls.Add(Me.CheckBox_service)
        Me.Tab_Base.Controls.Add(Me.Button_ZoomIn_main)
        Me.Tab_Base.Controls.Add(Me.Panel1)
        Me.Tab_Base.Controls.Add(Me.BT_SelectPhoto)
        Me.Tab_Base.Controls.Add(Me.BT_Remove_Photo)
        Me.Tab_Base.Controls.Add(Me.Label10)
        Me.Tab_Base.Controls.Add(Me.TextBox_comments)
        Me.Tab_Base.Controls.Add(Me.Tx_TRA)
        Me.Tab_Base.Controls.Add(Me.TX_itemID)
        Me.Tab_Base.Controls.Add(Me.TX_Name)
        Me.Tab_Base.Controls.Add(Me.Label2)
        Me.Tab_Base.Controls.Add(Me.Label_itemdescription)
        Me.Tab_Base.Controls.Add(Me.Label_serviceDescription)
        Me.Tab_Base.Controls.Add(Me.Label17)
        Me.Tab_Base.Controls.Add(Me.Label16)
        Me.Tab_Base.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Base.Name = "Tab_Base"
        Me.Tab_Base.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Base.Size = New System.Drawing.Size(1027, 555)
        Me.Tab_Base.TabIndex = 0
        Me.Tab_Base.Text = "Base information"
        '
        'Button_ZoomOut_main
        '
        Me.Button_ZoomOut_main.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ZoomOut_main.Location = New System.Drawing.Point(969, 40)
        Me.Button_ZoomOut_main.Name = "Button_ZoomOut_main"
        Me.Button_ZoomOut_main.Size = New System.Drawing.Size(27, 23)
        Me.Button_ZoomOut_main.TabIndex = 30
        Me.Button_ZoomOut_main.Text = "-"
        Me.Button_ZoomOut_main.UseVisualStyleBackColor = True
        '
        'CheckBox_fixedprice
        '
        Me.CheckBox_fixedprice.AutoSize = True
        Me.CheckBox_fixedprice.Location = New System.Drawing.Point(33, 463)
        Me.CheckBox_fixedprice.Name = "CheckBox_fixedprice"
        Me.CheckBox_fixedprice.Size = New System.Drawing.Size(288, 17)
        Me.CheckBox_fixedprice.TabIndex = 111
        Me.CheckBox_fixedprice.Text = "Fixed priced item (Only Admins can change sales price)"
        Me.CheckBox_fixedprice.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.Color.Red
        Me.Label33.Location = New System.Drawing.Point(354, 246)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 19)
        Me.Label33.TabIndex = 110
        Me.Label33.Text = "*"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(354, 69)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(19, 19)
        Me.Label21.TabIndex = 109
        Me.Label21.Text = "*"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(354, 117)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 19)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "*"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label29.Location = New System.Drawing.Point(114, 442)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(62, 13)
        Me.Label29.TabIndex = 107
        Me.Label29.Text = "Sales Price:"
        '
        'tx_SalesPrice
        '
        Me.tx_SalesPrice.Location = New System.Drawing.Point(180, 439)
        Me.tx_SalesPrice.Name = "tx_SalesPrice"
        Me.tx_SalesPrice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tx_SalesPrice.Size = New System.Drawing.Size(140, 20)
        Me.tx_SalesPrice.TabIndex = 5
        Me.tx_SalesPrice.Text = "0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label30.Location = New System.Drawing.Point(51, 416)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(125, 13)
        Me.Label30.TabIndex = 105
        Me.Label30.Text = "The Last Purchase Price:"
        '
        'Tx_PurchasePrice
        '
        Me.Tx_PurchasePrice.Location = New System.Drawing.Point(180, 413)
        Me.Tx_PurchasePrice.Name = "Tx_PurchasePrice"
        Me.Tx_PurchasePrice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_PurchasePrice.Size = New System.Drawing.Size(140, 20)
        Me.Tx_PurchasePrice.TabIndex = 4
        Me.Tx_PurchasePrice.Text = "0"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(228, 12)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(125, 23)
        Me.Button6.TabIndex = 103
        Me.Button6.Text = "Serial Numbers"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label_mouse_y
        '
        Me.Label_mouse_y.AutoSize = True
        Me.Label_mouse_y.Location = New System.Drawing.Point(333, 355)
        Me.Label_mouse_y.Name = "Label_mouse_y"
        Me.Label_mouse_y.Size = New System.Drawing.Size(81, 13)
        Me.Label_mouse_y.TabIndex = 102
        Me.Label_mouse_y.Text = "Label_mouse_y"
        Me.Label_mouse_y.Visible = False
        '
        'Label_mouse_x
        '
        Me.Label_mouse_x.AutoSize = True
        Me.Label_mouse_x.Location = New System.Drawing.Point(356, 403)
        Me.Label_mouse_x.Name = "Label_mouse_x"
        Me.Label_mouse_x.Size = New System.Drawing.Size(81, 13)
        Me.Label_mouse_x.TabIndex = 101
        Me.Label_mouse_x.Text = "Label_mouse_x"
        Me.Label_mouse_x.Visible = False
        '
        'GroupBox_item
        '
        Me.GroupBox_item.Controls.Add(Me.Button_random)
        Me.GroupBox_item.Controls.Add(Me.TX_item_year)
        Me.GroupBox_item.Controls.Add(Me.Label19)
        Me.GroupBox_item.Controls.Add(Me.TX_Color)
        Me.GroupBox_item.Controls.Add(Me.TX_Brand)
        Me.GroupBox_item.Controls.Add(Me.TX_Country)
        Me.GroupBox_item.Controls.Add(Me.TX_PartNo)
        Me.GroupBox_item.Controls.Add(Me.TX_Barcode1)
        Me.GroupBox_item.Controls.Add(Me.TX_ItemCode)
        Me.GroupBox_item.Controls.Add(Me.TX_Model)
        Me.GroupBox_item.Controls.Add(Me.Label8)
        Me.GroupBox_item.Controls.Add(Me.Label3)
        Me.GroupBox_item.Controls.Add(Me.Label4)
        Me.GroupBox_item.Controls.Add(Me.Label5)
        Me.GroupBox_item.Controls.Add(Me.Label6)
        Me.GroupBox_item.Controls.Add(Me.Label7)
        Me.GroupBox_item.Controls.Add(Me.Label9)
        Me.GroupBox_item.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox_item.Location = New System.Drawing.Point(7, 89)
        Me.GroupBox_item.Name = "GroupBox_item"
        Me.GroupBox_item.Size = New System.Drawing.Size(342, 224)
        Me.GroupBox_item.TabIndex = 2
        Me.GroupBox_item.TabStop = False
        Me.GroupBox_item.Text = "More information of item"
        '
        'Button_random
        '
        Me.Button_random.Location = New System.Drawing.Point(316, 74)
        Me.Button_random.Name = "Button_random"
        Me.Button_random.Size = New System.Drawing.Size(22, 23)
        Me.Button_random.TabIndex = 112
        Me.Button_random.Text = "Random Barcode"
        Me.Button_random.UseVisualStyleBackColor = True
        '
        'TX_item_year
        '
        Me.TX_item_year.Location = New System.Drawing.Point(71, 49)
        Me.TX_item_year.Name = "TX_item_year"
        Me.TX_item_year.Size = New System.Drawing.Size(95, 20)
        Me.TX_item_year.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label19.Location = New System.Drawing.Point(33, 52)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 13)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "Year:"
        '
        'TX_Color
        '
        Me.TX_Color.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TX_Color.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TX_Color.Location = New System.Drawing.Point(71, 127)
        Me.TX_Color.Name = "TX_Color"
        Me.TX_Color.Size = New System.Drawing.Size(243, 20)
        Me.TX_Color.TabIndex = 5
        '
        'TX_Brand
        '
        Me.TX_Brand.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TX_Brand.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TX_Brand.Location = New System.Drawing.Point(71, 153)
        Me.TX_Brand.Name = "TX_Brand"
        Me.TX_Brand.Size = New System.Drawing.Size(243, 20)
        Me.TX_Brand.TabIndex = 6
        '
        'TX_Country
        '
        Me.TX_Country.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TX_Country.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TX_Country.Location = New System.Drawing.Point(71, 179)
        Me.TX_Country.Name = "TX_Country"
        Me.TX_Country.Size = New System.Drawing.Size(243, 20)
        Me.TX_Country.TabIndex = 7
        '
        'TX_PartNo
        '
        Me.TX_PartNo.Location = New System.Drawing.Point(71, 101)
        Me.TX_PartNo.Name = "TX_PartNo"
        Me.TX_PartNo.Size = New System.Drawing.Size(243, 20)
        Me.TX_PartNo.TabIndex = 4
        '
        'TX_Barcode1
        '
        Me.TX_Barcode1.Location = New System.Drawing.Point(71, 75)
        Me.TX_Barcode1.Name = "TX_Barcode1"
        Me.TX_Barcode1.Size = New System.Drawing.Size(243, 20)
        Me.TX_Barcode1.TabIndex = 3
        '
        'TX_ItemCode
        '
        Me.TX_ItemCode.Location = New System.Drawing.Point(215, 49)
        Me.TX_ItemCode.Name = "TX_ItemCode"
        Me.TX_ItemCode.Size = New System.Drawing.Size(99, 20)
        Me.TX_ItemCode.TabIndex = 2
        '
        'TX_Model
        '
        Me.TX_Model.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TX_Model.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TX_Model.Location = New System.Drawing.Point(71, 23)
        Me.TX_Model.Name = "TX_Model"
        Me.TX_Model.Size = New System.Drawing.Size(243, 20)
        Me.TX_Model.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label8.Location = New System.Drawing.Point(27, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Model:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label3.Location = New System.Drawing.Point(30, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Color:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label4.Location = New System.Drawing.Point(19, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Part No:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label5.Location = New System.Drawing.Point(16, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Barcode:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label6.Location = New System.Drawing.Point(16, 182)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Country:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label7.Location = New System.Drawing.Point(27, 156)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Brand:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label9.Location = New System.Drawing.Point(183, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Code:"
        '
        'CheckBox_service
        '
        Me.CheckBox_service.AutoSize = True
        Me.CheckBox_service.Location = New System.Drawing.Point(231, 41)
        Me.CheckBox_service.Name = "CheckBox_service"
        Me.CheckBox_service.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox_service.TabIndex = 32
        Me.CheckBox_service.Text = "It is a Service"
        Me.CheckBox_service.UseVisualStyleBackColor = True
        '
        'Button_ZoomIn_main
        '
        Me.Button_ZoomIn_main.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ZoomIn_main.Location = New System.Drawing.Point(432, 40)
        Me.Button_ZoomIn_main.Name = "Button_ZoomIn_main"
        Me.Button_ZoomIn_main.Size = New System.Drawing.Size(27, 23)
        Me.Button_ZoomIn_main.TabIndex = 31
        Me.Button_ZoomIn_main.Text = "+"
        Me.Button_ZoomIn_main.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.PictureBox_main)
        Me.Panel1.Location = New System.Drawing.Point(429, 65)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(567, 387)
        Me.Panel1.TabIndex = 29
        '
        'PictureBox_main
        '
        Me.PictureBox_main.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_main.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_main.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox_main.Name = "PictureBox_main"
        Me.PictureBox_main.Size = New System.Drawing.Size(560, 378)
        Me.PictureBox_main.TabIndex = 10
        Me.PictureBox_main.TabStop = False
        '
        'BT_SelectPhoto
        '
        Me.BT_SelectPhoto.Location = New System.Drawing.Point(429, 460)
        Me.BT_SelectPhoto.Name = "BT_SelectPhoto"
        Me.BT_SelectPhoto.Size = New System.Drawing.Size(135, 23)
        Me.BT_SelectPhoto.TabIndex = 17
        Me.BT_SelectPhoto.Text = "Browse && Select Photo"
        Me.BT_SelectPhoto.UseVisualStyleBackColor = True
        '
        'BT_Remove_Photo
        '
        Me.BT_Remove_Photo.Image = My.Resources.Resources.misc06
        Me.BT_Remove_Photo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_Remove_Photo.Location = New System.Drawing.Point(857, 460)
        Me.BT_Remove_Photo.Name = "BT_Remove_Photo"
        Me.BT_Remove_Photo.Size = New System.Drawing.Size(136, 23)
        Me.BT_Remove_Photo.TabIndex = 100
        Me.BT_Remove_Photo.Text = "Remove photo"
        Me.BT_Remove_Photo.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!)
        Me.Label10.Location = New System.Drawing.Point(658, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 39)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Image"
        '
        'TextBox_comments
        '
        Me.TextBox_comments.Location = New System.Drawing.Point(80, 333)
        Me.TextBox_comments.Multiline = True
        Me.TextBox_comments.Name = "TextBox_comments"
        Me.TextBox_comments.Size = New System.Drawing.Size(240, 47)
        Me.TextBox_comments.TabIndex = 2
        '
        'Tx_TRA
        '
        Me.Tx_TRA.Location = New System.Drawing.Point(80, 387)
        Me.Tx_TRA.Name = "Tx_TRA"
        Me.Tx_TRA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_TRA.Size = New System.Drawing.Size(240, 20)
        Me.Tx_TRA.TabIndex = 3
        '
        'TX_itemID
        '
        Me.TX_itemID.Enabled = False
        Me.TX_itemID.Location = New System.Drawing.Point(107, 40)
        Me.TX_itemID.Name = "TX_itemID"
        Me.TX_itemID.Size = New System.Drawing.Size(117, 20)
        Me.TX_itemID.TabIndex = 0
        Me.TX_itemID.Text = "0"
        '
        'TX_Name
        '
        Me.TX_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TX_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TX_Name.Location = New System.Drawing.Point(106, 66)
        Me.TX_Name.MaxLength = 50
        Me.TX_Name.Name = "TX_Name"
        Me.TX_Name.Size = New System.Drawing.Size(215, 20)
        Me.TX_Name.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(41, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Item ID:"
        '
        'Label_itemdescription
        '
        Me.Label_itemdescription.AutoSize = True
        Me.Label_itemdescription.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label_itemdescription.Location = New System.Drawing.Point(37, 67)
        Me.Label_itemdescription.Name = "Label_itemdescription"
        Me.Label_itemdescription.Size = New System.Drawing.Size(62, 13)
        Me.Label_itemdescription.TabIndex = 2
        Me.Label_itemdescription.Text = "Category:"
        '
        'Label_serviceDescription
        '
        Me.Label_serviceDescription.AutoSize = True
        Me.Label_serviceDescription.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label_serviceDescription.Location = New System.Drawing.Point(8, 68)
        Me.Label_serviceDescription.Name = "Label_serviceDescription"
        Me.Label_serviceDescription.Size = New System.Drawing.Size(87, 13)
        Me.Label_serviceDescription.TabIndex = 34
        Me.Label_serviceDescription.Text = "Service Name:"
        Me.Label_serviceDescription.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(9, 351)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 13)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "Comments:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(23, 389)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(47, 13)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "TRA No:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tab_Base)
        Me.TabControl1.Controls.Add(Me.TabPage_Serials)
        Me.TabControl1.Controls.Add(Me.TabPage_History)
        Me.TabControl1.Location = New System.Drawing.Point(6, 91)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1035, 581)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage_History
        '
        Me.TabPage_History.Controls.Add(Me.DataGridView_itemHistory)
        Me.TabPage_History.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_History.Name = "TabPage_History"
        Me.TabPage_History.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_History.Size = New System.Drawing.Size(1027, 555)
        Me.TabPage_History.TabIndex = 6
        Me.TabPage_History.Text = "History"
        Me.TabPage_History.UseVisualStyleBackColor = True
        '
        'DataGridView_itemHistory
        '
        Me.DataGridView_itemHistory.AllowUserToAddRows = False
        Me.DataGridView_itemHistory.AutoGenerateColumns = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_itemHistory.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView_itemHistory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_itemHistory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._Column_history_Ssort, Me._Column_history_EDate, Me._Column_history_InvoiceID, Me._Column_history_Description, Me._Column_history_Qty, Me._Column_history_Price, Me._Column_history_Imei01, Me._Column_history_Vtype, Me._Column_view_voucher_history})
        Me.DataGridView_itemHistory.DataSource = Me.InvoicedetailsBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_itemHistory.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView_itemHistory.Location = New System.Drawing.Point(5, 22)
        Me.DataGridView_itemHistory.Name = "DataGridView_itemHistory"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_itemHistory.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView_itemHistory.RowHeadersVisible = False
        Me.DataGridView_itemHistory.Size = New System.Drawing.Size(883, 399)
        Me.DataGridView_itemHistory.TabIndex = 0
        '
        '_Column_view_voucher_history
        '
        Me._Column_view_voucher_history.DividerWidth = 5
        Me._Column_view_voucher_history.HeaderText = "..."
        Me._Column_view_voucher_history.Image = My.Resources.Resources.Find
        Me._Column_view_voucher_history.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me._Column_view_voucher_history.Name = "_Column_view_voucher_history"
        Me._Column_view_voucher_history.Width = 25
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(442, 218)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 134)
        Me.ListBox1.TabIndex = 100
        Me.ListBox1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Location = New System.Drawing.Point(901, 464)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(928, 83)
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label20.Location = New System.Drawing.Point(362, 62)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(206, 17)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "It is one time only ! , please wait"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(331, 39)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(272, 23)
        Me.ProgressBar1.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label11.Location = New System.Drawing.Point(327, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(276, 24)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Please wait, Preparing Quick list"
        '
        'TextBox_filter_name
        '
        Me.TextBox_filter_name.Location = New System.Drawing.Point(763, 60)
        Me.TextBox_filter_name.Name = "TextBox_filter_name"
        Me.TextBox_filter_name.Size = New System.Drawing.Size(278, 20)
        Me.TextBox_filter_name.TabIndex = 99
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(711, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 13)
        Me.Label12.TabIndex = 98
        Me.Label12.Text = "Search:"
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 14
        Me.ListBox2.Location = New System.Drawing.Point(13, 51)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(419, 228)
        Me.ListBox2.TabIndex = 101
        '
        'GroupBox_iteminInvoices
        '
        Me.GroupBox_iteminInvoices.Controls.Add(Me.Button2)
        Me.GroupBox_iteminInvoices.Controls.Add(Me.ListBox2)
        Me.GroupBox_iteminInvoices.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GroupBox_iteminInvoices.ForeColor = System.Drawing.Color.Red
        Me.GroupBox_iteminInvoices.Location = New System.Drawing.Point(397, 191)
        Me.GroupBox_iteminInvoices.Name = "GroupBox_iteminInvoices"
        Me.GroupBox_iteminInvoices.Size = New System.Drawing.Size(450, 301)
        Me.GroupBox_iteminInvoices.TabIndex = 102
        Me.GroupBox_iteminInvoices.TabStop = False
        Me.GroupBox_iteminInvoices.Text = "List of invoices and vouchers that this item has been used !!"
        Me.GroupBox_iteminInvoices.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(413, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(22, 23)
        Me.Button2.TabIndex = 102
        Me.Button2.Text = "X"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(575, 612)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(8, 20)
        Me.DateTimePicker1.TabIndex = 104
        '
        'CheckBox_loaded
        '
        Me.CheckBox_loaded.AutoSize = True
        Me.CheckBox_loaded.Location = New System.Drawing.Point(700, 7)
        Me.CheckBox_loaded.Name = "CheckBox_loaded"
        Me.CheckBox_loaded.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox_loaded.TabIndex = 105
        Me.CheckBox_loaded.Text = "CheckBox1"
        Me.CheckBox_loaded.UseVisualStyleBackColor = True
        Me.CheckBox_loaded.Visible = False
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.Frozen = True
        Me.DataGridViewImageColumn1.HeaderText = "Et"
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.tearoff_icon
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 20
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.Description = "Delete this item"
        Me.DataGridViewImageColumn2.Frozen = True
        Me.DataGridViewImageColumn2.HeaderText = "X"
        Me.DataGridViewImageColumn2.Image = My.Resources.Resources.misc06
        Me.DataGridViewImageColumn2.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.Width = 25
        '
        'DataGridViewImageColumn3
        '
        Me.DataGridViewImageColumn3.HeaderText = "..."
        Me.DataGridViewImageColumn3.Image = My.Resources.Resources.Delete
        Me.DataGridViewImageColumn3.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        Me.DataGridViewImageColumn3.ToolTipText = "Delete this IMEI / Unique serial number"
        Me.DataGridViewImageColumn3.Width = 20
        '
        'DataGridViewImageColumn4
        '
        Me.DataGridViewImageColumn4.DividerWidth = 5
        Me.DataGridViewImageColumn4.HeaderText = "..."
        Me.DataGridViewImageColumn4.Image = My.Resources.Resources.Find
        Me.DataGridViewImageColumn4.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.DataGridViewImageColumn4.Name = "DataGridViewImageColumn4"
        Me.DataGridViewImageColumn4.Width = 25
        '
        'PictureBox_float
        '
        Me.PictureBox_float.BackgroundImage = My.Resources.Resources.abstract_blue_background_vector
        Me.PictureBox_float.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox_float.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_float.Location = New System.Drawing.Point(716, 267)
        Me.PictureBox_float.Name = "PictureBox_float"
        Me.PictureBox_float.Size = New System.Drawing.Size(314, 213)
        Me.PictureBox_float.TabIndex = 103
        Me.PictureBox_float.TabStop = False
        Me.PictureBox_float.Visible = False
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.printer
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.Location = New System.Drawing.Point(513, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(143, 48)
        Me.Button5.TabIndex = 26
        Me.Button5.Text = "Print Barcodes"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.in_stock_icon
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.Location = New System.Drawing.Point(8, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(209, 48)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "List of Goods / Items"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Bt_New
        '
        Me.Bt_New.Image = My.Resources.Resources.b092
        Me.Bt_New.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_New.Location = New System.Drawing.Point(223, 4)
        Me.Bt_New.Name = "Bt_New"
        Me.Bt_New.Size = New System.Drawing.Size(143, 48)
        Me.Bt_New.TabIndex = 2
        Me.Bt_New.Text = "New Item / Goods"
        Me.Bt_New.UseVisualStyleBackColor = True
        '
        'Bt_printList
        '
        Me.Bt_printList.Image = My.Resources.Resources.printer
        Me.Bt_printList.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_printList.Location = New System.Drawing.Point(372, 4)
        Me.Bt_printList.Name = "Bt_printList"
        Me.Bt_printList.Size = New System.Drawing.Size(135, 48)
        Me.Bt_printList.TabIndex = 21
        Me.Bt_printList.Text = "Print list"
        Me.Bt_printList.UseVisualStyleBackColor = True
        '
        'BT_Save
        '
        Me.BT_Save.Enabled = False
        Me.BT_Save.Image = My.Resources.Resources.SAVE
        Me.BT_Save.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_Save.Location = New System.Drawing.Point(909, 3)
        Me.BT_Save.Name = "BT_Save"
        Me.BT_Save.Size = New System.Drawing.Size(128, 48)
        Me.BT_Save.TabIndex = 0
        Me.BT_Save.Text = "Save"
        Me.BT_Save.UseVisualStyleBackColor = True
        '
        'Bt_update
        '
        Me.Bt_update.Image = My.Resources.Resources.SAVE
        Me.Bt_update.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_update.Location = New System.Drawing.Point(873, 4)
        Me.Bt_update.Name = "Bt_update"
        Me.Bt_update.Size = New System.Drawing.Size(161, 48)
        Me.Bt_update.TabIndex = 1
        Me.Bt_update.Text = "Save Chagnes"
        Me.Bt_update.UseVisualStyleBackColor = True
        '
        'Serial_Exist_Column
        '
        Me.Serial_Exist_Column.DataPropertyName = "exist"
        Me.Serial_Exist_Column.HeaderText = "Exist"
        Me.Serial_Exist_Column.Name = "Serial_Exist_Column"
        Me.Serial_Exist_Column.ReadOnly = True
        Me.Serial_Exist_Column.ToolTipText = "Exist this item in inventory"
        Me.Serial_Exist_Column.Width = 30
        '
        'SortnoDataGridViewTextBoxColumn
        '
        Me.SortnoDataGridViewTextBoxColumn.DataPropertyName = "sortno"
        Me.SortnoDataGridViewTextBoxColumn.HeaderText = "SN"
        Me.SortnoDataGridViewTextBoxColumn.Name = "SortnoDataGridViewTextBoxColumn"
        Me.SortnoDataGridViewTextBoxColumn.ReadOnly = True
        Me.SortnoDataGridViewTextBoxColumn.Visible = False
        Me.SortnoDataGridViewTextBoxColumn.Width = 25
        '
        'imei_column
        '
        Me.imei_column.DataPropertyName = "imei"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        Me.imei_column.DefaultCellStyle = DataGridViewCellStyle10
        Me.imei_column.HeaderText = "IMEI 1"
        Me.imei_column.Name = "imei_column"
        Me.imei_column.ReadOnly = True
        Me.imei_column.Width = 200
        '
        'Serial_Serialno_Column
        '
        Me.Serial_Serialno_Column.DataPropertyName = "serialno"
        Me.Serial_Serialno_Column.HeaderText = "Serial #"
        Me.Serial_Serialno_Column.Name = "Serial_Serialno_Column"
        Me.Serial_Serialno_Column.ReadOnly = True
        '
        'imei02_column
        '
        Me.imei02_column.DataPropertyName = "imei02"
        Me.imei02_column.HeaderText = "IMEI 2"
        Me.imei02_column.Name = "imei02_column"
        Me.imei02_column.ReadOnly = True
        Me.imei02_column.Width = 150
        '
        'imei03_column
        '
        Me.imei03_column.DataPropertyName = "imei03"
        Me.imei03_column.HeaderText = "IMEI 3"
        Me.imei03_column.Name = "imei03_column"
        Me.imei03_column.ReadOnly = True
        Me.imei03_column.Width = 150
        '
        'imei04_column
        '
        Me.imei04_column.DataPropertyName = "imei04"
        Me.imei04_column.HeaderText = "IMEI 4"
        Me.imei04_column.Name = "imei04_column"
        Me.imei04_column.ReadOnly = True
        Me.imei04_column.Width = 150
        '
        'Id_serials_Column
        '
        Me.Id_serials_Column.DataPropertyName = "id"
        Me.Id_serials_Column.HeaderText = "id"
        Me.Id_serials_Column.Name = "Id_serials_Column"
        Me.Id_serials_Column.ReadOnly = True
        Me.Id_serials_Column.Visible = False
        '
        '_Itemid_serials_Column
        '
        Me._Itemid_serials_Column.DataPropertyName = "itemid"
        Me._Itemid_serials_Column.HeaderText = "itemid"
        Me._Itemid_serials_Column.Name = "_Itemid_serials_Column"
        Me._Itemid_serials_Column.ReadOnly = True
        Me._Itemid_serials_Column.Visible = False
        '
        'SerialsBindingSource
        '
        Me.SerialsBindingSource.DataMember = "serials"
        Me.SerialsBindingSource.DataSource = Me.DataSet_serials
        '
        'DataSet_serials
        '
        Me.DataSet_serials.DataSetName = "DataSet_serials"
        Me.DataSet_serials.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '_Column_history_Ssort
        '
        Me._Column_history_Ssort.DataPropertyName = "ssort"
        Me._Column_history_Ssort.HeaderText = "SN"
        Me._Column_history_Ssort.Name = "_Column_history_Ssort"
        Me._Column_history_Ssort.Width = 25
        '
        '_Column_history_EDate
        '
        Me._Column_history_EDate.DataPropertyName = "eDate"
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Column_history_EDate.DefaultCellStyle = DataGridViewCellStyle11
        Me._Column_history_EDate.HeaderText = "Date"
        Me._Column_history_EDate.Name = "_Column_history_EDate"
        '
        '_Column_history_InvoiceID
        '
        Me._Column_history_InvoiceID.DataPropertyName = "invoiceID"
        Me._Column_history_InvoiceID.HeaderText = "Voucher ID"
        Me._Column_history_InvoiceID.Name = "_Column_history_InvoiceID"
        '
        '_Column_history_Description
        '
        Me._Column_history_Description.DataPropertyName = "description"
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Column_history_Description.DefaultCellStyle = DataGridViewCellStyle12
        Me._Column_history_Description.HeaderText = "Description"
        Me._Column_history_Description.Name = "_Column_history_Description"
        Me._Column_history_Description.Width = 225
        '
        '_Column_history_Qty
        '
        Me._Column_history_Qty.DataPropertyName = "qty"
        Me._Column_history_Qty.HeaderText = "Qty"
        Me._Column_history_Qty.Name = "_Column_history_Qty"
        '
        '_Column_history_Price
        '
        Me._Column_history_Price.DataPropertyName = "price"
        Me._Column_history_Price.HeaderText = "Price"
        Me._Column_history_Price.Name = "_Column_history_Price"
        Me._Column_history_Price.Width = 120
        '
        '_Column_history_Imei01
        '
        Me._Column_history_Imei01.DataPropertyName = "imei01"
        Me._Column_history_Imei01.DividerWidth = 5
        Me._Column_history_Imei01.HeaderText = "IMEI / Unique Serial"
        Me._Column_history_Imei01.Name = "_Column_history_Imei01"
        Me._Column_history_Imei01.Width = 185
        '
        '_Column_history_Vtype
        '
        Me._Column_history_Vtype.DataPropertyName = "vtype"
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Azure
        Me._Column_history_Vtype.DefaultCellStyle = DataGridViewCellStyle13
        Me._Column_history_Vtype.HeaderText = "vtype"
        Me._Column_history_Vtype.Name = "_Column_history_Vtype"
        Me._Column_history_Vtype.Visible = False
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
        'Invoice_detailsTableAdapter
        '
        Me.Invoice_detailsTableAdapter.ClearBeforeFill = True
        '
        'SerialsTableAdapter
        '
        Me.SerialsTableAdapter.ClearBeforeFill = True
        '
        'ItemsBindingSource
        '
        Me.ItemsBindingSource.DataMember = "items"
        Me.ItemsBindingSource.DataSource = Me.DataSet_items
        '
        'DataSet_items
        '
        Me.DataSet_items.DataSetName = "DataSet_items"
        Me.DataSet_items.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ImagesBindingSource
        '
        Me.ImagesBindingSource.DataMember = "images"
        Me.ImagesBindingSource.DataSource = Me.DataSet_items
        '
        'AssembliesBindingSource
        '
        Me.AssembliesBindingSource.DataMember = "assemblies"
        Me.AssembliesBindingSource.DataSource = Me.DataSet_items
        '
        'ItemsTableAdapter
        '
        Me.ItemsTableAdapter.ClearBeforeFill = True
        '
        'ImagesTableAdapter
        '
        Me.ImagesTableAdapter.ClearBeforeFill = True
        '
        'AssembliesTableAdapter
        '
        Me.AssembliesTableAdapter.ClearBeforeFill = True
        '
        'StoresTableAdapter
        '
        Me.StoresTableAdapter.ClearBeforeFill = True
        '
        'ItemsBindingSource1
        '
        Me.ItemsBindingSource1.DataMember = "items"
        Me.ItemsBindingSource1.DataSource = Me.DataSet_items
        '
        'CheckBox_loadedlist
        '
        Me.CheckBox_loadedlist.AutoSize = True
        Me.CheckBox_loadedlist.Location = New System.Drawing.Point(700, 34)
        Me.CheckBox_loadedlist.Name = "CheckBox_loadedlist"
        Me.CheckBox_loadedlist.Size = New System.Drawing.Size(124, 17)
        Me.CheckBox_loadedlist.TabIndex = 106
        Me.CheckBox_loadedlist.Text = "CheckBox_loadedlist"
        Me.CheckBox_loadedlist.UseVisualStyleBackColor = True
        Me.CheckBox_loadedlist.Visible = False
        '
        'Column_Edit
        '
        Me.Column_Edit.Frozen = True
        Me.Column_Edit.HeaderText = "Et"
        Me.Column_Edit.Image = My.Resources.Resources.tearoff_icon
        Me.Column_Edit.Name = "Column_Edit"
        Me.Column_Edit.ReadOnly = True
        Me.Column_Edit.Width = 20
        '
        'Column_select
        '
        Me.Column_select.DataPropertyName = "id"
        Me.Column_select.Frozen = True
        Me.Column_select.HeaderText = "Edit"
        Me.Column_select.Name = "Column_select"
        Me.Column_select.ReadOnly = True
        Me.Column_select.Text = "Edit"
        Me.Column_select.ToolTipText = "Click to edit this item"
        Me.Column_select.Visible = False
        Me.Column_select.Width = 50
        '
        'IdData_Column
        '
        Me.IdData_Column.DataPropertyName = "id"
        Me.IdData_Column.Frozen = True
        Me.IdData_Column.HeaderText = "ID"
        Me.IdData_Column.Name = "IdData_Column"
        Me.IdData_Column.ReadOnly = True
        Me.IdData_Column.Width = 50
        '
        'Name_Column
        '
        Me.Name_Column.DataPropertyName = "name"
        Me.Name_Column.Frozen = True
        Me.Name_Column.HeaderText = "Description"
        Me.Name_Column.Name = "Name_Column"
        Me.Name_Column.ReadOnly = True
        Me.Name_Column.Width = 175
        '
        'Brand_Column
        '
        Me.Brand_Column.DataPropertyName = "brand"
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.SlateGray
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        Me.Brand_Column.DefaultCellStyle = DataGridViewCellStyle14
        Me.Brand_Column.Frozen = True
        Me.Brand_Column.HeaderText = "Brand"
        Me.Brand_Column.Name = "Brand_Column"
        Me.Brand_Column.ReadOnly = True
        Me.Brand_Column.Width = 150
        '
        'Model_Column
        '
        Me.Model_Column.DataPropertyName = "model"
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Model_Column.DefaultCellStyle = DataGridViewCellStyle15
        Me.Model_Column.Frozen = True
        Me.Model_Column.HeaderText = "Model"
        Me.Model_Column.Name = "Model_Column"
        Me.Model_Column.ReadOnly = True
        Me.Model_Column.Width = 200
        '
        '_column_color
        '
        Me._column_color.DataPropertyName = "color"
        Me._column_color.Frozen = True
        Me._column_color.HeaderText = "Color"
        Me._column_color.Name = "_column_color"
        Me._column_color.ReadOnly = True
        '
        'country_column
        '
        Me.country_column.DataPropertyName = "country"
        Me.country_column.Frozen = True
        Me.country_column.HeaderText = "Country"
        Me.country_column.Name = "country_column"
        Me.country_column.ReadOnly = True
        '
        'barcode1_column
        '
        Me.barcode1_column.DataPropertyName = "barcode1"
        Me.barcode1_column.Frozen = True
        Me.barcode1_column.HeaderText = "Barcode"
        Me.barcode1_column.Name = "barcode1_column"
        Me.barcode1_column.ReadOnly = True
        '
        'partno_column
        '
        Me.partno_column.DataPropertyName = "partno"
        Me.partno_column.Frozen = True
        Me.partno_column.HeaderText = "PartNo"
        Me.partno_column.Name = "partno_column"
        Me.partno_column.ReadOnly = True
        '
        'serialID_column
        '
        Me.serialID_column.DataPropertyName = "serialID"
        Me.serialID_column.Frozen = True
        Me.serialID_column.HeaderText = "Serials"
        Me.serialID_column.Name = "serialID_column"
        Me.serialID_column.ReadOnly = True
        Me.serialID_column.Visible = False
        '
        'imageID_column
        '
        Me.imageID_column.DataPropertyName = "imageID"
        Me.imageID_column.Frozen = True
        Me.imageID_column.HeaderText = "Image Album"
        Me.imageID_column.Name = "imageID_column"
        Me.imageID_column.ReadOnly = True
        Me.imageID_column.Visible = False
        '
        'LastSalesPrice_column
        '
        Me.LastSalesPrice_column.DataPropertyName = "LastSalesPrice"
        Me.LastSalesPrice_column.Frozen = True
        Me.LastSalesPrice_column.HeaderText = "LastSalesPrice"
        Me.LastSalesPrice_column.Name = "LastSalesPrice_column"
        Me.LastSalesPrice_column.ReadOnly = True
        Me.LastSalesPrice_column.Visible = False
        '
        'LastPurchasePrice_column
        '
        Me.LastPurchasePrice_column.DataPropertyName = "LastPurchasePrice"
        Me.LastPurchasePrice_column.Frozen = True
        Me.LastPurchasePrice_column.HeaderText = "LastPurchasePrice"
        Me.LastPurchasePrice_column.Name = "LastPurchasePrice_column"
        Me.LastPurchasePrice_column.ReadOnly = True
        Me.LastPurchasePrice_column.Visible = False
        '
        'Userid_Column
        '
        Me.Userid_Column.DataPropertyName = "userid"
        Me.Userid_Column.Frozen = True
        Me.Userid_Column.HeaderText = "Item #"
        Me.Userid_Column.Name = "Userid_Column"
        Me.Userid_Column.ReadOnly = True
        Me.Userid_Column.Visible = False
        Me.Userid_Column.Width = 50
        '
        'Column_delete
        '
        Me.Column_delete.Description = "Delete this item"
        Me.Column_delete.Frozen = True
        Me.Column_delete.HeaderText = "X"
        Me.Column_delete.Image = My.Resources.Resources.misc06
        Me.Column_delete.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.Column_delete.Name = "Column_delete"
        Me.Column_delete.ReadOnly = True
        Me.Column_delete.Width = 25
        '
        'Form_goods
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1050, 644)
        Me.Controls.Add(Me.CheckBox_loadedlist)
        Me.Controls.Add(Me.PictureBox_float)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CheckBox_loaded)
        Me.Controls.Add(Me.GroupBox_iteminInvoices)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Bt_New)
        Me.Controls.Add(Me.Bt_printList)
        Me.Controls.Add(Me.BT_Save)
        Me.Controls.Add(Me.Bt_update)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TextBox_filter_name)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_goods"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "List of ( Items / Goods / Products)"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Serials.ResumeLayout(False)
        Me.TabPage_Serials.PerformLayout()
        CType(Me.DataGridView_serials, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Base.ResumeLayout(False)
        Me.Tab_Base.PerformLayout()
        Me.GroupBox_item.ResumeLayout(False)
        Me.GroupBox_item.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox_main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_History.ResumeLayout(False)
        CType(Me.DataGridView_itemHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox_iteminInvoices.ResumeLayout(False)
        CType(Me.PictureBox_float, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_serials, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicedetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_invoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_items, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssembliesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
