Partial Class Form_invoice_header
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_invoice_header))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_others = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.tx_sc_9 = New System.Windows.Forms.TextBox()
        Me.tx_sc_5 = New System.Windows.Forms.TextBox()
        Me.tx_sc_3 = New System.Windows.Forms.TextBox()
        Me.tx_sc_2 = New System.Windows.Forms.TextBox()
        Me.tx_sc_1 = New System.Windows.Forms.TextBox()
        Me.tx_sc_0 = New System.Windows.Forms.TextBox()
        Me.tx_sc_6 = New System.Windows.Forms.TextBox()
        Me.tx_sc_7 = New System.Windows.Forms.TextBox()
        Me.tx_sc_8 = New System.Windows.Forms.TextBox()
        Me.tx_sc_4 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_focus_barcode_sales = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.label_posINfo = New System.Windows.Forms.Label()
        Me.Tx_bank_account_debit_pos_name = New System.Windows.Forms.TextBox()
        Me.ComboBox_posList = New System.Windows.Forms.ComboBox()
        Me.Tx_bank_account_debit_pos = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.CheckBox_option_sales_serialno_rows = New System.Windows.Forms.CheckBox()
        Me.CheckBox_year_option = New System.Windows.Forms.CheckBox()
        Me.CheckBox_IMEI_option = New System.Windows.Forms.CheckBox()
        Me.CheckBox_option_sales_store = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_option_purchase_serialno_rows = New System.Windows.Forms.CheckBox()
        Me.CheckBox_option_purchase_year = New System.Windows.Forms.CheckBox()
        Me.CheckBox_IMEI_purchase_option = New System.Windows.Forms.CheckBox()
        Me.CheckBox_option_purchase_store = New System.Windows.Forms.CheckBox()
        Me.CheckBox_activePriceCode = New System.Windows.Forms.CheckBox()
        Me.TabPage_header_invoice_image = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_no_image_01 = New System.Windows.Forms.Label()
        Me.Label_no_image_02 = New System.Windows.Forms.Label()
        Me.Bt_RemoveLogo = New System.Windows.Forms.Button()
        Me.PictureBox_Invoice_Header = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage_watermark = New System.Windows.Forms.TabPage()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.PictureBox_watermark = New System.Windows.Forms.PictureBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.TabPage_footer_images = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label_no_image_footer_browse = New System.Windows.Forms.Label()
        Me.Label_no_image_footer = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox_footerImage = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TabPage_footer_invoices = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RichTx_quotationFooter_ar = New System.Windows.Forms.RichTextBox()
        Me.RichTx_quotationFooter = New System.Windows.Forms.RichTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RichTx_invoiceFooter_ar = New System.Windows.Forms.RichTextBox()
        Me.RichTx_invoiceFooter = New System.Windows.Forms.RichTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage_printers = New System.Windows.Forms.TabPage()
        Me.ComboBox_printer_7cm = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ComboBox_printer_A4 = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ComboBox_printer_A5 = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBox_printer_default_paper_size = New System.Windows.Forms.ComboBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox_printer_label = New System.Windows.Forms.ComboBox()
        Me.ComboBox_printer_invoices = New System.Windows.Forms.ComboBox()
        Me.TabPage_tax = New System.Windows.Forms.TabPage()
        Me.TextBox_sales_VAT_Amount = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox_sales_VATNo = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox_sales_VAT = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage_design = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox_title = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button_save_header_image = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextBox_telephoe1 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TextBox_email = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TextBox_address = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TextBox_website = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TextBox_title_ar = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox_address_ar = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox_fax = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox_TRNNo = New System.Windows.Forms.TextBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_design_title_en = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button_bottom = New System.Windows.Forms.Button()
        Me.Button_right = New System.Windows.Forms.Button()
        Me.Label_header_address = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label_header_tel = New System.Windows.Forms.Label()
        Me.Label_header_title = New System.Windows.Forms.Label()
        Me.TabPage_smtp = New System.Windows.Forms.TabPage()
        Me.Tx_smtp_port = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox_ssl = New System.Windows.Forms.CheckBox()
        Me.Tx_password_smtp = New System.Windows.Forms.TextBox()
        Me.tx_smtp = New System.Windows.Forms.TextBox()
        Me.TX_EMAILaddress = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TabPage_file = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button_Save_autobackup = New System.Windows.Forms.Button()
        Me.TextBox_autobackup_path = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox_wait = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Tx_ar_warehous_inFooter = New System.Windows.Forms.RichTextBox()
        Me.Tx_warehous_inFooter = New System.Windows.Forms.RichTextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_others.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage_header_invoice_image.SuspendLayout()
        CType(Me.PictureBox_Invoice_Header, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_watermark.SuspendLayout()
        CType(Me.PictureBox_watermark, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_footer_images.SuspendLayout()
        CType(Me.PictureBox_footerImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_footer_invoices.SuspendLayout()
        Me.TabPage_printers.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_tax.SuspendLayout()
        Me.TabPage_design.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_smtp.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_file.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox_wait.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage_others)
        Me.TabControl1.Controls.Add(Me.TabPage_header_invoice_image)
        Me.TabControl1.Controls.Add(Me.TabPage_watermark)
        Me.TabControl1.Controls.Add(Me.TabPage_footer_images)
        Me.TabControl1.Controls.Add(Me.TabPage_footer_invoices)
        Me.TabControl1.Controls.Add(Me.TabPage_printers)
        Me.TabControl1.Controls.Add(Me.TabPage_tax)
        Me.TabControl1.Controls.Add(Me.TabPage_design)
        Me.TabControl1.Controls.Add(Me.TabPage_smtp)
        Me.TabControl1.Controls.Add(Me.TabPage_file)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1077, 429)
        Me.TabControl1.TabIndex = 49
        '
        'TabPage_others
        '
        Me.TabPage_others.Controls.Add(Me.GroupBox6)
        Me.TabPage_others.Controls.Add(Me.GroupBox3)
        Me.TabPage_others.Controls.Add(Me.GroupBox2)
        Me.TabPage_others.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_others.Name = "TabPage_others"
        Me.TabPage_others.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_others.Size = New System.Drawing.Size(1069, 403)
        Me.TabPage_others.TabIndex = 4
        Me.TabPage_others.Text = "SERIALS / INEI SETTINGS"
        Me.TabPage_others.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button14)
        Me.GroupBox6.Controls.Add(Me.tx_sc_9)
        Me.GroupBox6.Controls.Add(Me.tx_sc_5)
        Me.GroupBox6.Controls.Add(Me.tx_sc_3)
        Me.GroupBox6.Controls.Add(Me.tx_sc_2)
        Me.GroupBox6.Controls.Add(Me.tx_sc_1)
        Me.GroupBox6.Controls.Add(Me.tx_sc_0)
        Me.GroupBox6.Controls.Add(Me.tx_sc_6)
        Me.GroupBox6.Controls.Add(Me.tx_sc_7)
        Me.GroupBox6.Controls.Add(Me.tx_sc_8)
        Me.GroupBox6.Controls.Add(Me.tx_sc_4)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Location = New System.Drawing.Point(32, 294)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(414, 92)
        Me.GroupBox6.TabIndex = 10
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Secret Codes"
        '
        'Button14
        '
        Me.Button14.Image = My.Resources.Resources.chinaui
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button14.Location = New System.Drawing.Point(270, 9)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(138, 25)
        Me.Button14.TabIndex = 50
        Me.Button14.Text = "Default codes"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = True
        '
        'tx_sc_9
        '
        Me.tx_sc_9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tx_sc_9.Location = New System.Drawing.Point(340, 62)
        Me.tx_sc_9.MaxLength = 1
        Me.tx_sc_9.Name = "tx_sc_9"
        Me.tx_sc_9.Size = New System.Drawing.Size(21, 24)
        Me.tx_sc_9.TabIndex = 10
        Me.tx_sc_9.Text = "N"
        '
        'tx_sc_5
        '
        Me.tx_sc_5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tx_sc_5.Location = New System.Drawing.Point(217, 62)
        Me.tx_sc_5.MaxLength = 1
        Me.tx_sc_5.Name = "tx_sc_5"
        Me.tx_sc_5.Size = New System.Drawing.Size(21, 24)
        Me.tx_sc_5.TabIndex = 6
        Me.tx_sc_5.Text = "F"
        '
        'tx_sc_3
        '
        Me.tx_sc_3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tx_sc_3.Location = New System.Drawing.Point(156, 62)
        Me.tx_sc_3.MaxLength = 1
        Me.tx_sc_3.Name = "tx_sc_3"
        Me.tx_sc_3.Size = New System.Drawing.Size(21, 24)
        Me.tx_sc_3.TabIndex = 4
        Me.tx_sc_3.Text = "H"
        '
        'tx_sc_2
        '
        Me.tx_sc_2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tx_sc_2.Location = New System.Drawing.Point(124, 62)
        Me.tx_sc_2.MaxLength = 1
        Me.tx_sc_2.Name = "tx_sc_2"
        Me.tx_sc_2.Size = New System.Drawing.Size(21, 24)
        Me.tx_sc_2.TabIndex = 3
        Me.tx_sc_2.Text = "T"
        '
        'tx_sc_1
        '
        Me.tx_sc_1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tx_sc_1.Location = New System.Drawing.Point(94, 62)
        Me.tx_sc_1.MaxLength = 1
        Me.tx_sc_1.Name = "tx_sc_1"
        Me.tx_sc_1.Size = New System.Drawing.Size(21, 24)
        Me.tx_sc_1.TabIndex = 2
        Me.tx_sc_1.Text = "I"
        '
        'tx_sc_0
        '
        Me.tx_sc_0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tx_sc_0.Location = New System.Drawing.Point(61, 62)
        Me.tx_sc_0.MaxLength = 1
        Me.tx_sc_0.Name = "tx_sc_0"
        Me.tx_sc_0.Size = New System.Drawing.Size(21, 24)
        Me.tx_sc_0.TabIndex = 1
        Me.tx_sc_0.Text = "O"
        '
        'tx_sc_6
        '
        Me.tx_sc_6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tx_sc_6.Location = New System.Drawing.Point(248, 62)
        Me.tx_sc_6.MaxLength = 1
        Me.tx_sc_6.Name = "tx_sc_6"
        Me.tx_sc_6.Size = New System.Drawing.Size(21, 24)
        Me.tx_sc_6.TabIndex = 7
        Me.tx_sc_6.Text = "X"
        '
        'tx_sc_7
        '
        Me.tx_sc_7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tx_sc_7.Location = New System.Drawing.Point(277, 62)
        Me.tx_sc_7.MaxLength = 1
        Me.tx_sc_7.Name = "tx_sc_7"
        Me.tx_sc_7.Size = New System.Drawing.Size(21, 24)
        Me.tx_sc_7.TabIndex = 8
        Me.tx_sc_7.Text = "S"
        '
        'tx_sc_8
        '
        Me.tx_sc_8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tx_sc_8.Location = New System.Drawing.Point(309, 62)
        Me.tx_sc_8.MaxLength = 1
        Me.tx_sc_8.Name = "tx_sc_8"
        Me.tx_sc_8.Size = New System.Drawing.Size(21, 24)
        Me.tx_sc_8.TabIndex = 9
        Me.tx_sc_8.Text = "E"
        '
        'tx_sc_4
        '
        Me.tx_sc_4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tx_sc_4.Location = New System.Drawing.Point(187, 62)
        Me.tx_sc_4.MaxLength = 1
        Me.tx_sc_4.Name = "tx_sc_4"
        Me.tx_sc_4.Size = New System.Drawing.Size(21, 24)
        Me.tx_sc_4.TabIndex = 5
        Me.tx_sc_4.Text = "Y"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.Label20.Location = New System.Drawing.Point(59, 33)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(317, 33)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "0  1  2  3  4  5  6  7  8  9 "
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.LightBlue
        Me.GroupBox3.Controls.Add(Me.CheckBox_focus_barcode_sales)
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.CheckBox_option_sales_serialno_rows)
        Me.GroupBox3.Controls.Add(Me.CheckBox_year_option)
        Me.GroupBox3.Controls.Add(Me.CheckBox_IMEI_option)
        Me.GroupBox3.Controls.Add(Me.CheckBox_option_sales_store)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(508, 40)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(417, 346)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "SALES OPTIONS"
        '
        'CheckBox_focus_barcode_sales
        '
        Me.CheckBox_focus_barcode_sales.AutoSize = True
        Me.CheckBox_focus_barcode_sales.Location = New System.Drawing.Point(32, 156)
        Me.CheckBox_focus_barcode_sales.Name = "CheckBox_focus_barcode_sales"
        Me.CheckBox_focus_barcode_sales.Size = New System.Drawing.Size(259, 17)
        Me.CheckBox_focus_barcode_sales.TabIndex = 1030
        Me.CheckBox_focus_barcode_sales.Text = "Focus on Barcode for new row in invoicing"
        Me.CheckBox_focus_barcode_sales.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.label_posINfo)
        Me.GroupBox5.Controls.Add(Me.Tx_bank_account_debit_pos_name)
        Me.GroupBox5.Controls.Add(Me.ComboBox_posList)
        Me.GroupBox5.Controls.Add(Me.Tx_bank_account_debit_pos)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Location = New System.Drawing.Point(32, 241)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(364, 94)
        Me.GroupBox5.TabIndex = 1029
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Bank Account of POS (Debit Account)"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.Enabled = False
        Me.Label13.Location = New System.Drawing.Point(6, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 18)
        Me.Label13.TabIndex = 1031
        Me.Label13.Text = "POS ID:"
        '
        'label_posINfo
        '
        Me.label_posINfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.label_posINfo.Enabled = False
        Me.label_posINfo.Location = New System.Drawing.Point(7, 65)
        Me.label_posINfo.Name = "label_posINfo"
        Me.label_posINfo.Size = New System.Drawing.Size(82, 18)
        Me.label_posINfo.TabIndex = 1030
        Me.label_posINfo.Text = "POS Number 1"
        '
        'Tx_bank_account_debit_pos_name
        '
        Me.Tx_bank_account_debit_pos_name.Location = New System.Drawing.Point(174, 64)
        Me.Tx_bank_account_debit_pos_name.Name = "Tx_bank_account_debit_pos_name"
        Me.Tx_bank_account_debit_pos_name.ReadOnly = True
        Me.Tx_bank_account_debit_pos_name.Size = New System.Drawing.Size(185, 20)
        Me.Tx_bank_account_debit_pos_name.TabIndex = 1
        Me.Tx_bank_account_debit_pos_name.Text = "Regular Bank account"
        '
        'ComboBox_posList
        '
        Me.ComboBox_posList.FormattingEnabled = True
        Me.ComboBox_posList.Location = New System.Drawing.Point(6, 39)
        Me.ComboBox_posList.Name = "ComboBox_posList"
        Me.ComboBox_posList.Size = New System.Drawing.Size(87, 21)
        Me.ComboBox_posList.TabIndex = 1028
        '
        'Tx_bank_account_debit_pos
        '
        Me.Tx_bank_account_debit_pos.Location = New System.Drawing.Point(238, 18)
        Me.Tx_bank_account_debit_pos.Name = "Tx_bank_account_debit_pos"
        Me.Tx_bank_account_debit_pos.ReadOnly = True
        Me.Tx_bank_account_debit_pos.Size = New System.Drawing.Size(86, 20)
        Me.Tx_bank_account_debit_pos.TabIndex = 0
        Me.Tx_bank_account_debit_pos.Text = "102000"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(174, 22)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(68, 13)
        Me.Label50.TabIndex = 69
        Me.Label50.Text = "Account #:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(174, 47)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(91, 13)
        Me.Label51.TabIndex = 86
        Me.Label51.Text = "Account Name:"
        '
        'CheckBox_option_sales_serialno_rows
        '
        Me.CheckBox_option_sales_serialno_rows.AutoSize = True
        Me.CheckBox_option_sales_serialno_rows.Location = New System.Drawing.Point(32, 132)
        Me.CheckBox_option_sales_serialno_rows.Name = "CheckBox_option_sales_serialno_rows"
        Me.CheckBox_option_sales_serialno_rows.Size = New System.Drawing.Size(228, 17)
        Me.CheckBox_option_sales_serialno_rows.TabIndex = 7
        Me.CheckBox_option_sales_serialno_rows.Text = "Show Serial number column in Sales"
        Me.CheckBox_option_sales_serialno_rows.UseVisualStyleBackColor = True
        '
        'CheckBox_year_option
        '
        Me.CheckBox_year_option.AutoSize = True
        Me.CheckBox_year_option.Location = New System.Drawing.Point(32, 63)
        Me.CheckBox_year_option.Name = "CheckBox_year_option"
        Me.CheckBox_year_option.Size = New System.Drawing.Size(155, 17)
        Me.CheckBox_year_option.TabIndex = 0
        Me.CheckBox_year_option.Text = "Year option in Invoices"
        Me.CheckBox_year_option.UseVisualStyleBackColor = True
        '
        'CheckBox_IMEI_option
        '
        Me.CheckBox_IMEI_option.AutoSize = True
        Me.CheckBox_IMEI_option.Location = New System.Drawing.Point(32, 86)
        Me.CheckBox_IMEI_option.Name = "CheckBox_IMEI_option"
        Me.CheckBox_IMEI_option.Size = New System.Drawing.Size(251, 17)
        Me.CheckBox_IMEI_option.TabIndex = 1
        Me.CheckBox_IMEI_option.Text = "IMEI option for mobile shops in Invoices"
        Me.CheckBox_IMEI_option.UseVisualStyleBackColor = True
        '
        'CheckBox_option_sales_store
        '
        Me.CheckBox_option_sales_store.AutoSize = True
        Me.CheckBox_option_sales_store.Location = New System.Drawing.Point(32, 109)
        Me.CheckBox_option_sales_store.Name = "CheckBox_option_sales_store"
        Me.CheckBox_option_sales_store.Size = New System.Drawing.Size(157, 17)
        Me.CheckBox_option_sales_store.TabIndex = 6
        Me.CheckBox_option_sales_store.Text = "Select Store ID in Sales"
        Me.CheckBox_option_sales_store.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FloralWhite
        Me.GroupBox2.Controls.Add(Me.CheckBox_option_purchase_serialno_rows)
        Me.GroupBox2.Controls.Add(Me.CheckBox_option_purchase_year)
        Me.GroupBox2.Controls.Add(Me.CheckBox_IMEI_purchase_option)
        Me.GroupBox2.Controls.Add(Me.CheckBox_option_purchase_store)
        Me.GroupBox2.Controls.Add(Me.CheckBox_activePriceCode)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.Location = New System.Drawing.Point(32, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(414, 236)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PURCHASE OPTIONS"
        '
        'CheckBox_option_purchase_serialno_rows
        '
        Me.CheckBox_option_purchase_serialno_rows.AutoSize = True
        Me.CheckBox_option_purchase_serialno_rows.Location = New System.Drawing.Point(18, 132)
        Me.CheckBox_option_purchase_serialno_rows.Name = "CheckBox_option_purchase_serialno_rows"
        Me.CheckBox_option_purchase_serialno_rows.Size = New System.Drawing.Size(250, 17)
        Me.CheckBox_option_purchase_serialno_rows.TabIndex = 6
        Me.CheckBox_option_purchase_serialno_rows.Text = "Show Serial number column in Purchase"
        Me.CheckBox_option_purchase_serialno_rows.UseVisualStyleBackColor = True
        '
        'CheckBox_option_purchase_year
        '
        Me.CheckBox_option_purchase_year.AutoSize = True
        Me.CheckBox_option_purchase_year.Location = New System.Drawing.Point(18, 63)
        Me.CheckBox_option_purchase_year.Name = "CheckBox_option_purchase_year"
        Me.CheckBox_option_purchase_year.Size = New System.Drawing.Size(159, 17)
        Me.CheckBox_option_purchase_year.TabIndex = 3
        Me.CheckBox_option_purchase_year.Text = "Year option in Purchase"
        Me.CheckBox_option_purchase_year.UseVisualStyleBackColor = True
        '
        'CheckBox_IMEI_purchase_option
        '
        Me.CheckBox_IMEI_purchase_option.AutoSize = True
        Me.CheckBox_IMEI_purchase_option.Location = New System.Drawing.Point(18, 86)
        Me.CheckBox_IMEI_purchase_option.Name = "CheckBox_IMEI_purchase_option"
        Me.CheckBox_IMEI_purchase_option.Size = New System.Drawing.Size(255, 17)
        Me.CheckBox_IMEI_purchase_option.TabIndex = 2
        Me.CheckBox_IMEI_purchase_option.Text = "IMEI option for mobile shops in Purchase"
        Me.CheckBox_IMEI_purchase_option.UseVisualStyleBackColor = True
        '
        'CheckBox_option_purchase_store
        '
        Me.CheckBox_option_purchase_store.AutoSize = True
        Me.CheckBox_option_purchase_store.Location = New System.Drawing.Point(18, 109)
        Me.CheckBox_option_purchase_store.Name = "CheckBox_option_purchase_store"
        Me.CheckBox_option_purchase_store.Size = New System.Drawing.Size(179, 17)
        Me.CheckBox_option_purchase_store.TabIndex = 5
        Me.CheckBox_option_purchase_store.Text = "Select Store ID in Purchase"
        Me.CheckBox_option_purchase_store.UseVisualStyleBackColor = True
        '
        'CheckBox_activePriceCode
        '
        Me.CheckBox_activePriceCode.AutoSize = True
        Me.CheckBox_activePriceCode.Location = New System.Drawing.Point(16, 201)
        Me.CheckBox_activePriceCode.Name = "CheckBox_activePriceCode"
        Me.CheckBox_activePriceCode.Size = New System.Drawing.Size(378, 17)
        Me.CheckBox_activePriceCode.TabIndex = 4
        Me.CheckBox_activePriceCode.Text = "Unique pruchase price and sales price for each item in invoices"
        Me.CheckBox_activePriceCode.UseVisualStyleBackColor = True
        '
        'TabPage_header_invoice_image
        '
        Me.TabPage_header_invoice_image.Controls.Add(Me.Label18)
        Me.TabPage_header_invoice_image.Controls.Add(Me.Label2)
        Me.TabPage_header_invoice_image.Controls.Add(Me.Label_no_image_01)
        Me.TabPage_header_invoice_image.Controls.Add(Me.Label_no_image_02)
        Me.TabPage_header_invoice_image.Controls.Add(Me.Bt_RemoveLogo)
        Me.TabPage_header_invoice_image.Controls.Add(Me.PictureBox_Invoice_Header)
        Me.TabPage_header_invoice_image.Controls.Add(Me.Button1)
        Me.TabPage_header_invoice_image.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_header_invoice_image.Name = "TabPage_header_invoice_image"
        Me.TabPage_header_invoice_image.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_header_invoice_image.Size = New System.Drawing.Size(1069, 403)
        Me.TabPage_header_invoice_image.TabIndex = 0
        Me.TabPage_header_invoice_image.Text = "HEADER IMAGE - INVOICE PRINT"
        Me.TabPage_header_invoice_image.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(20, 22)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(628, 31)
        Me.Label18.TabIndex = 1057
        Me.Label18.Text = "SELECT HEADER IMAGE FOR INVOICE PIRNTS"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(560, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 16)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Best size of image is 1600 x 200px"
        '
        'Label_no_image_01
        '
        Me.Label_no_image_01.AutoSize = True
        Me.Label_no_image_01.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_no_image_01.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label_no_image_01.Location = New System.Drawing.Point(314, 200)
        Me.Label_no_image_01.Name = "Label_no_image_01"
        Me.Label_no_image_01.Size = New System.Drawing.Size(466, 22)
        Me.Label_no_image_01.TabIndex = 43
        Me.Label_no_image_01.Text = "Please click here on [Browse] botton and select image"
        '
        'Label_no_image_02
        '
        Me.Label_no_image_02.AutoSize = True
        Me.Label_no_image_02.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_no_image_02.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label_no_image_02.Location = New System.Drawing.Point(51, 133)
        Me.Label_no_image_02.Name = "Label_no_image_02"
        Me.Label_no_image_02.Size = New System.Drawing.Size(554, 32)
        Me.Label_no_image_02.TabIndex = 42
        Me.Label_no_image_02.Text = "No image selected for header of invoice print"
        '
        'Bt_RemoveLogo
        '
        Me.Bt_RemoveLogo.Image = My.Resources.Resources.Delete
        Me.Bt_RemoveLogo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_RemoveLogo.Location = New System.Drawing.Point(13, 234)
        Me.Bt_RemoveLogo.Name = "Bt_RemoveLogo"
        Me.Bt_RemoveLogo.Size = New System.Drawing.Size(124, 39)
        Me.Bt_RemoveLogo.TabIndex = 41
        Me.Bt_RemoveLogo.Text = "Remove header"
        Me.Bt_RemoveLogo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_RemoveLogo.UseVisualStyleBackColor = True
        '
        'PictureBox_Invoice_Header
        '
        Me.PictureBox_Invoice_Header.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Invoice_Header.Location = New System.Drawing.Point(13, 87)
        Me.PictureBox_Invoice_Header.Name = "PictureBox_Invoice_Header"
        Me.PictureBox_Invoice_Header.Size = New System.Drawing.Size(771, 139)
        Me.PictureBox_Invoice_Header.TabIndex = 40
        Me.PictureBox_Invoice_Header.TabStop = False
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.Add_record1
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(660, 232)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(124, 41)
        Me.Button1.TabIndex = 38
        Me.Button1.Text = "Browse"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabPage_watermark
        '
        Me.TabPage_watermark.Controls.Add(Me.Label31)
        Me.TabPage_watermark.Controls.Add(Me.Label32)
        Me.TabPage_watermark.Controls.Add(Me.Label33)
        Me.TabPage_watermark.Controls.Add(Me.Label34)
        Me.TabPage_watermark.Controls.Add(Me.Button16)
        Me.TabPage_watermark.Controls.Add(Me.PictureBox_watermark)
        Me.TabPage_watermark.Controls.Add(Me.Button17)
        Me.TabPage_watermark.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_watermark.Name = "TabPage_watermark"
        Me.TabPage_watermark.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_watermark.Size = New System.Drawing.Size(1069, 403)
        Me.TabPage_watermark.TabIndex = 9
        Me.TabPage_watermark.Text = "Water Mark in prints"
        Me.TabPage_watermark.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(247, 55)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(554, 31)
        Me.Label31.TabIndex = 1064
        Me.Label31.Text = "SELECT WATER MARK IMAGE IN  PIRNTS"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Green
        Me.Label32.Location = New System.Drawing.Point(418, 102)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(298, 16)
        Me.Label32.TabIndex = 1063
        Me.Label32.Text = "Best size of image 250 x 250 WITH 10% FADE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label33.Location = New System.Drawing.Point(333, 313)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(390, 16)
        Me.Label33.TabIndex = 1062
        Me.Label33.Text = "Please click here on [Browse] botton and select image"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label34.Location = New System.Drawing.Point(225, 172)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(471, 32)
        Me.Label34.TabIndex = 1061
        Me.Label34.Text = "No image selected for WATER MARK"
        '
        'Button16
        '
        Me.Button16.Image = My.Resources.Resources.Delete
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.Location = New System.Drawing.Point(363, 268)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(124, 39)
        Me.Button16.TabIndex = 1060
        Me.Button16.Text = "Remove header"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = True
        '
        'PictureBox_watermark
        '
        Me.PictureBox_watermark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_watermark.Location = New System.Drawing.Point(363, 121)
        Me.PictureBox_watermark.Name = "PictureBox_watermark"
        Me.PictureBox_watermark.Size = New System.Drawing.Size(356, 139)
        Me.PictureBox_watermark.TabIndex = 1059
        Me.PictureBox_watermark.TabStop = False
        '
        'Button17
        '
        Me.Button17.Image = My.Resources.Resources.Add_record1
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button17.Location = New System.Drawing.Point(595, 266)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(124, 41)
        Me.Button17.TabIndex = 1058
        Me.Button17.Text = "Browse"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = True
        '
        'TabPage_footer_images
        '
        Me.TabPage_footer_images.Controls.Add(Me.Label5)
        Me.TabPage_footer_images.Controls.Add(Me.Label_no_image_footer_browse)
        Me.TabPage_footer_images.Controls.Add(Me.Label_no_image_footer)
        Me.TabPage_footer_images.Controls.Add(Me.Label8)
        Me.TabPage_footer_images.Controls.Add(Me.Button3)
        Me.TabPage_footer_images.Controls.Add(Me.PictureBox_footerImage)
        Me.TabPage_footer_images.Controls.Add(Me.Button4)
        Me.TabPage_footer_images.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_footer_images.Name = "TabPage_footer_images"
        Me.TabPage_footer_images.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_footer_images.Size = New System.Drawing.Size(1069, 403)
        Me.TabPage_footer_images.TabIndex = 1
        Me.TabPage_footer_images.Text = "FOOTER IMAGE - INVOICE PRINT"
        Me.TabPage_footer_images.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(565, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(224, 16)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "Best size of image is 1600 x 100px"
        '
        'Label_no_image_footer_browse
        '
        Me.Label_no_image_footer_browse.AutoSize = True
        Me.Label_no_image_footer_browse.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_no_image_footer_browse.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label_no_image_footer_browse.Location = New System.Drawing.Point(318, 203)
        Me.Label_no_image_footer_browse.Name = "Label_no_image_footer_browse"
        Me.Label_no_image_footer_browse.Size = New System.Drawing.Size(466, 22)
        Me.Label_no_image_footer_browse.TabIndex = 54
        Me.Label_no_image_footer_browse.Text = "Please click here on [Browse] botton and select image"
        '
        'Label_no_image_footer
        '
        Me.Label_no_image_footer.AutoSize = True
        Me.Label_no_image_footer.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_no_image_footer.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label_no_image_footer.Location = New System.Drawing.Point(121, 139)
        Me.Label_no_image_footer.Name = "Label_no_image_footer"
        Me.Label_no_image_footer.Size = New System.Drawing.Size(554, 32)
        Me.Label_no_image_footer.TabIndex = 53
        Me.Label_no_image_footer.Text = "No image selected for header of invoice print"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Location = New System.Drawing.Point(26, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(360, 32)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Select footer for invoice print"
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.Delete
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.Location = New System.Drawing.Point(19, 238)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(124, 39)
        Me.Button3.TabIndex = 52
        Me.Button3.Text = "Remove header"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox_footerImage
        '
        Me.PictureBox_footerImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_footerImage.Location = New System.Drawing.Point(19, 93)
        Me.PictureBox_footerImage.Name = "PictureBox_footerImage"
        Me.PictureBox_footerImage.Size = New System.Drawing.Size(771, 139)
        Me.PictureBox_footerImage.TabIndex = 51
        Me.PictureBox_footerImage.TabStop = False
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.Add_record1
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(666, 236)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(124, 41)
        Me.Button4.TabIndex = 49
        Me.Button4.Text = "Browse"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TabPage_footer_invoices
        '
        Me.TabPage_footer_invoices.Controls.Add(Me.Label35)
        Me.TabPage_footer_invoices.Controls.Add(Me.Tx_ar_warehous_inFooter)
        Me.TabPage_footer_invoices.Controls.Add(Me.Tx_warehous_inFooter)
        Me.TabPage_footer_invoices.Controls.Add(Me.Label36)
        Me.TabPage_footer_invoices.Controls.Add(Me.Label12)
        Me.TabPage_footer_invoices.Controls.Add(Me.RichTx_quotationFooter_ar)
        Me.TabPage_footer_invoices.Controls.Add(Me.RichTx_quotationFooter)
        Me.TabPage_footer_invoices.Controls.Add(Me.Label11)
        Me.TabPage_footer_invoices.Controls.Add(Me.Label4)
        Me.TabPage_footer_invoices.Controls.Add(Me.RichTx_invoiceFooter_ar)
        Me.TabPage_footer_invoices.Controls.Add(Me.RichTx_invoiceFooter)
        Me.TabPage_footer_invoices.Controls.Add(Me.Label3)
        Me.TabPage_footer_invoices.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_footer_invoices.Name = "TabPage_footer_invoices"
        Me.TabPage_footer_invoices.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_footer_invoices.Size = New System.Drawing.Size(1069, 403)
        Me.TabPage_footer_invoices.TabIndex = 2
        Me.TabPage_footer_invoices.Text = "FOOTER TEXTS - INVOICE PRINTS"
        Me.TabPage_footer_invoices.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(691, 142)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(94, 13)
        Me.Label12.TabIndex = 49
        Me.Label12.Text = "التفاصيل في فاتورة"
        '
        'RichTx_quotationFooter_ar
        '
        Me.RichTx_quotationFooter_ar.Location = New System.Drawing.Point(401, 162)
        Me.RichTx_quotationFooter_ar.Name = "RichTx_quotationFooter_ar"
        Me.RichTx_quotationFooter_ar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RichTx_quotationFooter_ar.Size = New System.Drawing.Size(388, 102)
        Me.RichTx_quotationFooter_ar.TabIndex = 48
        Me.RichTx_quotationFooter_ar.Text = ""
        '
        'RichTx_quotationFooter
        '
        Me.RichTx_quotationFooter.Location = New System.Drawing.Point(18, 162)
        Me.RichTx_quotationFooter.Name = "RichTx_quotationFooter"
        Me.RichTx_quotationFooter.Size = New System.Drawing.Size(377, 102)
        Me.RichTx_quotationFooter.TabIndex = 47
        Me.RichTx_quotationFooter.Text = ""
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(15, 143)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(316, 17)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "Description in footer of Quotation printing:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(691, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 13)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "التفاصيل في فاتورة"
        '
        'RichTx_invoiceFooter_ar
        '
        Me.RichTx_invoiceFooter_ar.Location = New System.Drawing.Point(401, 32)
        Me.RichTx_invoiceFooter_ar.Name = "RichTx_invoiceFooter_ar"
        Me.RichTx_invoiceFooter_ar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RichTx_invoiceFooter_ar.Size = New System.Drawing.Size(388, 102)
        Me.RichTx_invoiceFooter_ar.TabIndex = 44
        Me.RichTx_invoiceFooter_ar.Text = ""
        '
        'RichTx_invoiceFooter
        '
        Me.RichTx_invoiceFooter.Location = New System.Drawing.Point(18, 32)
        Me.RichTx_invoiceFooter.Name = "RichTx_invoiceFooter"
        Me.RichTx_invoiceFooter.Size = New System.Drawing.Size(377, 102)
        Me.RichTx_invoiceFooter.TabIndex = 43
        Me.RichTx_invoiceFooter.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(296, 17)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "Description in footer of invoice printing:"
        '
        'TabPage_printers
        '
        Me.TabPage_printers.Controls.Add(Me.ComboBox_printer_7cm)
        Me.TabPage_printers.Controls.Add(Me.Label30)
        Me.TabPage_printers.Controls.Add(Me.Label29)
        Me.TabPage_printers.Controls.Add(Me.ComboBox_printer_A4)
        Me.TabPage_printers.Controls.Add(Me.Label26)
        Me.TabPage_printers.Controls.Add(Me.ComboBox_printer_A5)
        Me.TabPage_printers.Controls.Add(Me.Label24)
        Me.TabPage_printers.Controls.Add(Me.ComboBox_printer_default_paper_size)
        Me.TabPage_printers.Controls.Add(Me.PictureBox2)
        Me.TabPage_printers.Controls.Add(Me.Label16)
        Me.TabPage_printers.Controls.Add(Me.Label14)
        Me.TabPage_printers.Controls.Add(Me.Label22)
        Me.TabPage_printers.Controls.Add(Me.ComboBox_printer_label)
        Me.TabPage_printers.Controls.Add(Me.ComboBox_printer_invoices)
        Me.TabPage_printers.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_printers.Name = "TabPage_printers"
        Me.TabPage_printers.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_printers.Size = New System.Drawing.Size(1069, 403)
        Me.TabPage_printers.TabIndex = 6
        Me.TabPage_printers.Text = "Printers"
        Me.TabPage_printers.UseVisualStyleBackColor = True
        '
        'ComboBox_printer_7cm
        '
        Me.ComboBox_printer_7cm.FormattingEnabled = True
        Me.ComboBox_printer_7cm.Items.AddRange(New Object() {"Portrait", "Landscape"})
        Me.ComboBox_printer_7cm.Location = New System.Drawing.Point(223, 225)
        Me.ComboBox_printer_7cm.Name = "ComboBox_printer_7cm"
        Me.ComboBox_printer_7cm.Size = New System.Drawing.Size(405, 21)
        Me.ComboBox_printer_7cm.TabIndex = 1064
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(12, 229)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(204, 13)
        Me.Label30.TabIndex = 1063
        Me.Label30.Text = "Select printer for (Receipt print)7cm size:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(87, 203)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(129, 13)
        Me.Label29.TabIndex = 1062
        Me.Label29.Text = "Select printer for A5 size:"
        '
        'ComboBox_printer_A4
        '
        Me.ComboBox_printer_A4.FormattingEnabled = True
        Me.ComboBox_printer_A4.Items.AddRange(New Object() {"Portrait", "Landscape"})
        Me.ComboBox_printer_A4.Location = New System.Drawing.Point(223, 171)
        Me.ComboBox_printer_A4.Name = "ComboBox_printer_A4"
        Me.ComboBox_printer_A4.Size = New System.Drawing.Size(405, 21)
        Me.ComboBox_printer_A4.TabIndex = 1060
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(87, 176)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(129, 13)
        Me.Label26.TabIndex = 1059
        Me.Label26.Text = "Select printer for A4 size:"
        '
        'ComboBox_printer_A5
        '
        Me.ComboBox_printer_A5.FormattingEnabled = True
        Me.ComboBox_printer_A5.Items.AddRange(New Object() {"Portrait", "Landscape"})
        Me.ComboBox_printer_A5.Location = New System.Drawing.Point(223, 198)
        Me.ComboBox_printer_A5.Name = "ComboBox_printer_A5"
        Me.ComboBox_printer_A5.Size = New System.Drawing.Size(405, 21)
        Me.ComboBox_printer_A5.TabIndex = 1058
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(100, 120)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(120, 13)
        Me.Label24.TabIndex = 1057
        Me.Label24.Text = "Size of Invoice printing:"
        '
        'ComboBox_printer_default_paper_size
        '
        Me.ComboBox_printer_default_paper_size.FormattingEnabled = True
        Me.ComboBox_printer_default_paper_size.Items.AddRange(New Object() {"Receipt size (7 cm)", "A5  (10cm x 15cm) ", "A4  (20 cm x 30 cm)", "A3  (40 cm x 60 cm)"})
        Me.ComboBox_printer_default_paper_size.Location = New System.Drawing.Point(223, 117)
        Me.ComboBox_printer_default_paper_size.Name = "ComboBox_printer_default_paper_size"
        Me.ComboBox_printer_default_paper_size.Size = New System.Drawing.Size(132, 21)
        Me.ComboBox_printer_default_paper_size.TabIndex = 1056
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.printer_logo
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(640, 90)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(335, 226)
        Me.PictureBox2.TabIndex = 1055
        Me.PictureBox2.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(51, 93)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(169, 13)
        Me.Label16.TabIndex = 1054
        Me.Label16.Text = "Select printer for Invoice printing:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(28, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(679, 31)
        Me.Label14.TabIndex = 1051
        Me.Label14.Text = "SELECT PRINTER FOR INVOICE AND LABEL PRINT"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(73, 280)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(147, 13)
        Me.Label22.TabIndex = 1050
        Me.Label22.Text = "Select printer for print labels:"
        '
        'ComboBox_printer_label
        '
        Me.ComboBox_printer_label.FormattingEnabled = True
        Me.ComboBox_printer_label.Items.AddRange(New Object() {"Portrait", "Landscape"})
        Me.ComboBox_printer_label.Location = New System.Drawing.Point(223, 276)
        Me.ComboBox_printer_label.Name = "ComboBox_printer_label"
        Me.ComboBox_printer_label.Size = New System.Drawing.Size(405, 21)
        Me.ComboBox_printer_label.TabIndex = 1049
        '
        'ComboBox_printer_invoices
        '
        Me.ComboBox_printer_invoices.FormattingEnabled = True
        Me.ComboBox_printer_invoices.Items.AddRange(New Object() {"Portrait", "Landscape"})
        Me.ComboBox_printer_invoices.Location = New System.Drawing.Point(223, 90)
        Me.ComboBox_printer_invoices.Name = "ComboBox_printer_invoices"
        Me.ComboBox_printer_invoices.Size = New System.Drawing.Size(405, 21)
        Me.ComboBox_printer_invoices.TabIndex = 1053
        '
        'TabPage_tax
        '
        Me.TabPage_tax.Controls.Add(Me.TextBox_sales_VAT_Amount)
        Me.TabPage_tax.Controls.Add(Me.Label10)
        Me.TabPage_tax.Controls.Add(Me.Label9)
        Me.TabPage_tax.Controls.Add(Me.TextBox_sales_VATNo)
        Me.TabPage_tax.Controls.Add(Me.Label7)
        Me.TabPage_tax.Controls.Add(Me.TextBox_sales_VAT)
        Me.TabPage_tax.Controls.Add(Me.Label6)
        Me.TabPage_tax.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_tax.Name = "TabPage_tax"
        Me.TabPage_tax.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_tax.Size = New System.Drawing.Size(1069, 403)
        Me.TabPage_tax.TabIndex = 3
        Me.TabPage_tax.Text = "TAX SETTINGS"
        Me.TabPage_tax.UseVisualStyleBackColor = True
        '
        'TextBox_sales_VAT_Amount
        '
        Me.TextBox_sales_VAT_Amount.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TextBox_sales_VAT_Amount.Location = New System.Drawing.Point(213, 144)
        Me.TextBox_sales_VAT_Amount.Name = "TextBox_sales_VAT_Amount"
        Me.TextBox_sales_VAT_Amount.Size = New System.Drawing.Size(34, 27)
        Me.TextBox_sales_VAT_Amount.TabIndex = 6
        Me.TextBox_sales_VAT_Amount.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label10.Location = New System.Drawing.Point(253, 151)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 23)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "%"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(515, 108)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 17)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "(TRN)"
        '
        'TextBox_sales_VATNo
        '
        Me.TextBox_sales_VATNo.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TextBox_sales_VATNo.Location = New System.Drawing.Point(215, 103)
        Me.TextBox_sales_VATNo.Name = "TextBox_sales_VATNo"
        Me.TextBox_sales_VATNo.Size = New System.Drawing.Size(296, 27)
        Me.TextBox_sales_VATNo.TabIndex = 3
        Me.TextBox_sales_VATNo.Text = "000000000000000"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label7.Location = New System.Drawing.Point(142, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 19)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "VAT No:"
        '
        'TextBox_sales_VAT
        '
        Me.TextBox_sales_VAT.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TextBox_sales_VAT.Location = New System.Drawing.Point(292, 282)
        Me.TextBox_sales_VAT.Name = "TextBox_sales_VAT"
        Me.TextBox_sales_VAT.Size = New System.Drawing.Size(34, 27)
        Me.TextBox_sales_VAT.TabIndex = 1
        Me.TextBox_sales_VAT.Text = "0"
        Me.TextBox_sales_VAT.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(126, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 19)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Sales VAT:"
        '
        'TabPage_design
        '
        Me.TabPage_design.AllowDrop = True
        Me.TabPage_design.Controls.Add(Me.GroupBox4)
        Me.TabPage_design.Controls.Add(Me.GroupBox1)
        Me.TabPage_design.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_design.Name = "TabPage_design"
        Me.TabPage_design.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_design.Size = New System.Drawing.Size(1069, 403)
        Me.TabPage_design.TabIndex = 5
        Me.TabPage_design.Text = "Design of Header"
        Me.TabPage_design.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox_title)
        Me.GroupBox4.Controls.Add(Me.Button13)
        Me.GroupBox4.Controls.Add(Me.Button_save_header_image)
        Me.GroupBox4.Controls.Add(Me.Button12)
        Me.GroupBox4.Controls.Add(Me.TextBox_telephoe1)
        Me.GroupBox4.Controls.Add(Me.Button11)
        Me.GroupBox4.Controls.Add(Me.TextBox_email)
        Me.GroupBox4.Controls.Add(Me.Button10)
        Me.GroupBox4.Controls.Add(Me.TextBox_address)
        Me.GroupBox4.Controls.Add(Me.Button9)
        Me.GroupBox4.Controls.Add(Me.TextBox_website)
        Me.GroupBox4.Controls.Add(Me.Button8)
        Me.GroupBox4.Controls.Add(Me.TextBox_title_ar)
        Me.GroupBox4.Controls.Add(Me.Button7)
        Me.GroupBox4.Controls.Add(Me.TextBox_address_ar)
        Me.GroupBox4.Controls.Add(Me.Button6)
        Me.GroupBox4.Controls.Add(Me.TextBox_fax)
        Me.GroupBox4.Controls.Add(Me.Button5)
        Me.GroupBox4.Controls.Add(Me.TextBox_TRNNo)
        Me.GroupBox4.Controls.Add(Me.CheckBox8)
        Me.GroupBox4.Controls.Add(Me.CheckBox_design_title_en)
        Me.GroupBox4.Controls.Add(Me.CheckBox7)
        Me.GroupBox4.Controls.Add(Me.CheckBox1)
        Me.GroupBox4.Controls.Add(Me.CheckBox6)
        Me.GroupBox4.Controls.Add(Me.CheckBox2)
        Me.GroupBox4.Controls.Add(Me.CheckBox5)
        Me.GroupBox4.Controls.Add(Me.CheckBox3)
        Me.GroupBox4.Controls.Add(Me.CheckBox4)
        Me.GroupBox4.Location = New System.Drawing.Point(15, 220)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(957, 200)
        Me.GroupBox4.TabIndex = 33
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        Me.GroupBox4.Visible = False
        '
        'TextBox_title
        '
        Me.TextBox_title.Location = New System.Drawing.Point(75, 27)
        Me.TextBox_title.Name = "TextBox_title"
        Me.TextBox_title.Size = New System.Drawing.Size(243, 20)
        Me.TextBox_title.TabIndex = 2
        '
        'Button13
        '
        Me.Button13.Image = My.Resources.Resources.iconMaintenance
        Me.Button13.Location = New System.Drawing.Point(779, 100)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(37, 21)
        Me.Button13.TabIndex = 32
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button_save_header_image
        '
        Me.Button_save_header_image.Location = New System.Drawing.Point(851, 169)
        Me.Button_save_header_image.Name = "Button_save_header_image"
        Me.Button_save_header_image.Size = New System.Drawing.Size(158, 23)
        Me.Button_save_header_image.TabIndex = 1
        Me.Button_save_header_image.Text = "Save as header of invoice"
        Me.Button_save_header_image.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Image = My.Resources.Resources.iconMaintenance
        Me.Button12.Location = New System.Drawing.Point(779, 75)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(37, 21)
        Me.Button12.TabIndex = 31
        Me.Button12.UseVisualStyleBackColor = True
        '
        'TextBox_telephoe1
        '
        Me.TextBox_telephoe1.Location = New System.Drawing.Point(75, 53)
        Me.TextBox_telephoe1.Name = "TextBox_telephoe1"
        Me.TextBox_telephoe1.Size = New System.Drawing.Size(243, 20)
        Me.TextBox_telephoe1.TabIndex = 3
        '
        'Button11
        '
        Me.Button11.Image = My.Resources.Resources.iconMaintenance
        Me.Button11.Location = New System.Drawing.Point(324, 78)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(37, 21)
        Me.Button11.TabIndex = 30
        Me.Button11.UseVisualStyleBackColor = True
        '
        'TextBox_email
        '
        Me.TextBox_email.Location = New System.Drawing.Point(75, 79)
        Me.TextBox_email.Name = "TextBox_email"
        Me.TextBox_email.Size = New System.Drawing.Size(243, 20)
        Me.TextBox_email.TabIndex = 4
        '
        'Button10
        '
        Me.Button10.Image = My.Resources.Resources.iconMaintenance
        Me.Button10.Location = New System.Drawing.Point(324, 104)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(37, 21)
        Me.Button10.TabIndex = 29
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TextBox_address
        '
        Me.TextBox_address.Location = New System.Drawing.Point(75, 105)
        Me.TextBox_address.Name = "TextBox_address"
        Me.TextBox_address.Size = New System.Drawing.Size(243, 20)
        Me.TextBox_address.TabIndex = 5
        '
        'Button9
        '
        Me.Button9.Image = My.Resources.Resources.iconMaintenance
        Me.Button9.Location = New System.Drawing.Point(324, 130)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(37, 21)
        Me.Button9.TabIndex = 28
        Me.Button9.UseVisualStyleBackColor = True
        '
        'TextBox_website
        '
        Me.TextBox_website.Location = New System.Drawing.Point(75, 131)
        Me.TextBox_website.Name = "TextBox_website"
        Me.TextBox_website.Size = New System.Drawing.Size(243, 20)
        Me.TextBox_website.TabIndex = 6
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.iconMaintenance
        Me.Button8.Location = New System.Drawing.Point(779, 25)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(37, 21)
        Me.Button8.TabIndex = 27
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TextBox_title_ar
        '
        Me.TextBox_title_ar.Location = New System.Drawing.Point(531, 25)
        Me.TextBox_title_ar.Name = "TextBox_title_ar"
        Me.TextBox_title_ar.Size = New System.Drawing.Size(243, 20)
        Me.TextBox_title_ar.TabIndex = 7
        '
        'Button7
        '
        Me.Button7.Image = My.Resources.Resources.iconMaintenance
        Me.Button7.Location = New System.Drawing.Point(779, 50)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(37, 21)
        Me.Button7.TabIndex = 26
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox_address_ar
        '
        Me.TextBox_address_ar.Location = New System.Drawing.Point(531, 51)
        Me.TextBox_address_ar.Name = "TextBox_address_ar"
        Me.TextBox_address_ar.Size = New System.Drawing.Size(243, 20)
        Me.TextBox_address_ar.TabIndex = 12
        '
        'Button6
        '
        Me.Button6.Image = My.Resources.Resources.iconMaintenance
        Me.Button6.Location = New System.Drawing.Point(324, 52)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(37, 21)
        Me.Button6.TabIndex = 25
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox_fax
        '
        Me.TextBox_fax.Location = New System.Drawing.Point(531, 103)
        Me.TextBox_fax.Name = "TextBox_fax"
        Me.TextBox_fax.Size = New System.Drawing.Size(243, 20)
        Me.TextBox_fax.TabIndex = 13
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.iconMaintenance
        Me.Button5.Location = New System.Drawing.Point(324, 26)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(37, 21)
        Me.Button5.TabIndex = 24
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox_TRNNo
        '
        Me.TextBox_TRNNo.Location = New System.Drawing.Point(531, 77)
        Me.TextBox_TRNNo.Name = "TextBox_TRNNo"
        Me.TextBox_TRNNo.Size = New System.Drawing.Size(243, 20)
        Me.TextBox_TRNNo.TabIndex = 14
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Location = New System.Drawing.Point(510, 106)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 23
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox_design_title_en
        '
        Me.CheckBox_design_title_en.AutoSize = True
        Me.CheckBox_design_title_en.Checked = True
        Me.CheckBox_design_title_en.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_design_title_en.Location = New System.Drawing.Point(56, 30)
        Me.CheckBox_design_title_en.Name = "CheckBox_design_title_en"
        Me.CheckBox_design_title_en.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_design_title_en.TabIndex = 15
        Me.CheckBox_design_title_en.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Location = New System.Drawing.Point(510, 54)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 22
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(56, 56)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 16
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Location = New System.Drawing.Point(510, 28)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 21
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(56, 82)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 17
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(510, 80)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 20
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(56, 108)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 18
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(56, 134)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 19
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button_bottom)
        Me.GroupBox1.Controls.Add(Me.Button_right)
        Me.GroupBox1.Controls.Add(Me.Label_header_address)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.Label_header_tel)
        Me.GroupBox1.Controls.Add(Me.Label_header_title)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(933, 138)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'Button_bottom
        '
        Me.Button_bottom.Cursor = System.Windows.Forms.Cursors.SizeNS
        Me.Button_bottom.Location = New System.Drawing.Point(592, 113)
        Me.Button_bottom.Name = "Button_bottom"
        Me.Button_bottom.Size = New System.Drawing.Size(134, 7)
        Me.Button_bottom.TabIndex = 5
        Me.Button_bottom.UseVisualStyleBackColor = True
        '
        'Button_right
        '
        Me.Button_right.Cursor = System.Windows.Forms.Cursors.SizeWE
        Me.Button_right.Location = New System.Drawing.Point(722, 17)
        Me.Button_right.Name = "Button_right"
        Me.Button_right.Size = New System.Drawing.Size(5, 99)
        Me.Button_right.TabIndex = 4
        Me.Button_right.UseVisualStyleBackColor = True
        '
        'Label_header_address
        '
        Me.Label_header_address.AccessibleName = "Label_header_tel"
        Me.Label_header_address.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.Label_header_address.AllowDrop = True
        Me.Label_header_address.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label_header_address.AutoSize = True
        Me.Label_header_address.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label_header_address.Location = New System.Drawing.Point(369, 92)
        Me.Label_header_address.Name = "Label_header_address"
        Me.Label_header_address.Size = New System.Drawing.Size(116, 13)
        Me.Label_header_address.TabIndex = 3
        Me.Label_header_address.Text = "Label_header_address"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.AccessibleName = ""
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColorToolStripMenuItem, Me.FontToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(104, 48)
        '
        'ColorToolStripMenuItem
        '
        Me.ColorToolStripMenuItem.Name = "ColorToolStripMenuItem"
        Me.ColorToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ColorToolStripMenuItem.Text = "Color"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.FontToolStripMenuItem.Text = "Font"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(592, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(130, 96)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Label_header_tel
        '
        Me.Label_header_tel.AccessibleName = "Label_header_tel"
        Me.Label_header_tel.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.Label_header_tel.AllowDrop = True
        Me.Label_header_tel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label_header_tel.AutoSize = True
        Me.Label_header_tel.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label_header_tel.Location = New System.Drawing.Point(20, 107)
        Me.Label_header_tel.Name = "Label_header_tel"
        Me.Label_header_tel.Size = New System.Drawing.Size(90, 13)
        Me.Label_header_tel.TabIndex = 1
        Me.Label_header_tel.Text = "Label_header_tel"
        '
        'Label_header_title
        '
        Me.Label_header_title.AccessibleName = ""
        Me.Label_header_title.AllowDrop = True
        Me.Label_header_title.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label_header_title.AutoSize = True
        Me.Label_header_title.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label_header_title.Location = New System.Drawing.Point(369, 16)
        Me.Label_header_title.Name = "Label_header_title"
        Me.Label_header_title.Size = New System.Drawing.Size(96, 13)
        Me.Label_header_title.TabIndex = 0
        Me.Label_header_title.Text = "Label_header_title"
        '
        'TabPage_smtp
        '
        Me.TabPage_smtp.Controls.Add(Me.Tx_smtp_port)
        Me.TabPage_smtp.Controls.Add(Me.Label19)
        Me.TabPage_smtp.Controls.Add(Me.Label1)
        Me.TabPage_smtp.Controls.Add(Me.CheckBox_ssl)
        Me.TabPage_smtp.Controls.Add(Me.Tx_password_smtp)
        Me.TabPage_smtp.Controls.Add(Me.tx_smtp)
        Me.TabPage_smtp.Controls.Add(Me.TX_EMAILaddress)
        Me.TabPage_smtp.Controls.Add(Me.Label23)
        Me.TabPage_smtp.Controls.Add(Me.Label21)
        Me.TabPage_smtp.Controls.Add(Me.Label17)
        Me.TabPage_smtp.Controls.Add(Me.PictureBox3)
        Me.TabPage_smtp.Controls.Add(Me.Label15)
        Me.TabPage_smtp.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_smtp.Name = "TabPage_smtp"
        Me.TabPage_smtp.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_smtp.Size = New System.Drawing.Size(1069, 403)
        Me.TabPage_smtp.TabIndex = 7
        Me.TabPage_smtp.Text = "eMAIL SERVER"
        Me.TabPage_smtp.UseVisualStyleBackColor = True
        '
        'Tx_smtp_port
        '
        Me.Tx_smtp_port.Location = New System.Drawing.Point(197, 328)
        Me.Tx_smtp_port.Name = "Tx_smtp_port"
        Me.Tx_smtp_port.Size = New System.Drawing.Size(77, 20)
        Me.Tx_smtp_port.TabIndex = 1072
        Me.Tx_smtp_port.Text = "25"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(137, 328)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 17)
        Me.Label19.TabIndex = 1071
        Me.Label19.Text = "PORT:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(151, 295)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 17)
        Me.Label1.TabIndex = 1070
        Me.Label1.Text = "SSL:"
        '
        'CheckBox_ssl
        '
        Me.CheckBox_ssl.AutoSize = True
        Me.CheckBox_ssl.Location = New System.Drawing.Point(197, 296)
        Me.CheckBox_ssl.Name = "CheckBox_ssl"
        Me.CheckBox_ssl.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox_ssl.TabIndex = 1069
        Me.CheckBox_ssl.Text = "YES"
        Me.CheckBox_ssl.UseVisualStyleBackColor = True
        '
        'Tx_password_smtp
        '
        Me.Tx_password_smtp.Location = New System.Drawing.Point(197, 252)
        Me.Tx_password_smtp.Name = "Tx_password_smtp"
        Me.Tx_password_smtp.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Tx_password_smtp.Size = New System.Drawing.Size(377, 20)
        Me.Tx_password_smtp.TabIndex = 1068
        '
        'tx_smtp
        '
        Me.tx_smtp.Location = New System.Drawing.Point(197, 171)
        Me.tx_smtp.Name = "tx_smtp"
        Me.tx_smtp.Size = New System.Drawing.Size(377, 20)
        Me.tx_smtp.TabIndex = 1066
        '
        'TX_EMAILaddress
        '
        Me.TX_EMAILaddress.Location = New System.Drawing.Point(197, 212)
        Me.TX_EMAILaddress.Name = "TX_EMAILaddress"
        Me.TX_EMAILaddress.Size = New System.Drawing.Size(377, 20)
        Me.TX_EMAILaddress.TabIndex = 1065
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(118, 213)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(75, 17)
        Me.Label23.TabIndex = 1064
        Me.Label23.Text = "USER ID:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(92, 252)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(101, 17)
        Me.Label21.TabIndex = 1063
        Me.Label21.Text = "PASSWORD:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(71, 172)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(122, 17)
        Me.Label17.TabIndex = 1058
        Me.Label17.Text = "SMTP SERVER:"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.EMAIL
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(744, 38)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(221, 167)
        Me.PictureBox3.TabIndex = 1057
        Me.PictureBox3.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(31, 38)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(642, 31)
        Me.Label15.TabIndex = 1056
        Me.Label15.Text = "SMTP SETTINGS FOR SEND EMAILS BY IGREEN"
        '
        'TabPage_file
        '
        Me.TabPage_file.Controls.Add(Me.GroupBox7)
        Me.TabPage_file.Controls.Add(Me.Label25)
        Me.TabPage_file.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_file.Name = "TabPage_file"
        Me.TabPage_file.Size = New System.Drawing.Size(1069, 403)
        Me.TabPage_file.TabIndex = 8
        Me.TabPage_file.Text = "Backups"
        Me.TabPage_file.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.Button15)
        Me.GroupBox7.Controls.Add(Me.Button_Save_autobackup)
        Me.GroupBox7.Controls.Add(Me.TextBox_autobackup_path)
        Me.GroupBox7.Location = New System.Drawing.Point(24, 69)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(905, 201)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(19, 29)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(133, 19)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "Selected Drive:"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(730, 54)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(150, 23)
        Me.Button15.TabIndex = 2
        Me.Button15.Text = "Browse and Select a path (folder)"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button_Save_autobackup
        '
        Me.Button_Save_autobackup.Enabled = False
        Me.Button_Save_autobackup.Location = New System.Drawing.Point(730, 83)
        Me.Button_Save_autobackup.Name = "Button_Save_autobackup"
        Me.Button_Save_autobackup.Size = New System.Drawing.Size(150, 23)
        Me.Button_Save_autobackup.TabIndex = 3
        Me.Button_Save_autobackup.Text = "Save"
        Me.Button_Save_autobackup.UseVisualStyleBackColor = True
        '
        'TextBox_autobackup_path
        '
        Me.TextBox_autobackup_path.Location = New System.Drawing.Point(158, 28)
        Me.TextBox_autobackup_path.Name = "TextBox_autobackup_path"
        Me.TextBox_autobackup_path.ReadOnly = True
        Me.TextBox_autobackup_path.Size = New System.Drawing.Size(722, 20)
        Me.TextBox_autobackup_path.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.Location = New System.Drawing.Point(25, 42)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(452, 23)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Select a drive to have automatic backups on it"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog1"
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.SAVE
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(921, 462)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(168, 38)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "Save"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.Personal
        '
        'GroupBox_wait
        '
        Me.GroupBox_wait.Controls.Add(Me.Label27)
        Me.GroupBox_wait.Controls.Add(Me.ProgressBar1)
        Me.GroupBox_wait.Location = New System.Drawing.Point(346, 112)
        Me.GroupBox_wait.Name = "GroupBox_wait"
        Me.GroupBox_wait.Size = New System.Drawing.Size(431, 85)
        Me.GroupBox_wait.TabIndex = 50
        Me.GroupBox_wait.TabStop = False
        Me.GroupBox_wait.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.Location = New System.Drawing.Point(46, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(349, 22)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "Please wait, Checking papers of printers"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(10, 48)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(406, 23)
        Me.ProgressBar1.TabIndex = 0
        Me.ProgressBar1.Value = 10
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(691, 267)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(91, 13)
        Me.Label35.TabIndex = 53
        Me.Label35.Text = "التفاصيل في كاركو"
        '
        'Tx_ar_warehous_inFooter
        '
        Me.Tx_ar_warehous_inFooter.Location = New System.Drawing.Point(401, 287)
        Me.Tx_ar_warehous_inFooter.Name = "Tx_ar_warehous_inFooter"
        Me.Tx_ar_warehous_inFooter.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tx_ar_warehous_inFooter.Size = New System.Drawing.Size(388, 102)
        Me.Tx_ar_warehous_inFooter.TabIndex = 52
        Me.Tx_ar_warehous_inFooter.Text = ""
        '
        'Tx_warehous_inFooter
        '
        Me.Tx_warehous_inFooter.Location = New System.Drawing.Point(18, 287)
        Me.Tx_warehous_inFooter.Name = "Tx_warehous_inFooter"
        Me.Tx_warehous_inFooter.Size = New System.Drawing.Size(377, 102)
        Me.Tx_warehous_inFooter.TabIndex = 51
        Me.Tx_warehous_inFooter.Text = ""
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(15, 268)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(280, 17)
        Me.Label36.TabIndex = 50
        Me.Label36.Text = "Description in footer of Warehousing:"
        '
        'Form_invoice_header
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1112, 509)
        Me.Controls.Add(Me.GroupBox_wait)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_invoice_header"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SETTINGS / ADJUSTMENTS"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_others.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage_header_invoice_image.ResumeLayout(False)
        Me.TabPage_header_invoice_image.PerformLayout()
        CType(Me.PictureBox_Invoice_Header, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_watermark.ResumeLayout(False)
        Me.TabPage_watermark.PerformLayout()
        CType(Me.PictureBox_watermark, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_footer_images.ResumeLayout(False)
        Me.TabPage_footer_images.PerformLayout()
        CType(Me.PictureBox_footerImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_footer_invoices.ResumeLayout(False)
        Me.TabPage_footer_invoices.PerformLayout()
        Me.TabPage_printers.ResumeLayout(False)
        Me.TabPage_printers.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_tax.ResumeLayout(False)
        Me.TabPage_tax.PerformLayout()
        Me.TabPage_design.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_smtp.ResumeLayout(False)
        Me.TabPage_smtp.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_file.ResumeLayout(False)
        Me.TabPage_file.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox_wait.ResumeLayout(False)
        Me.GroupBox_wait.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
