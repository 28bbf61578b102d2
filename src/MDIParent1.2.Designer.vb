Partial Class MDIParent1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent1))
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip_createuser = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_images = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.userID_ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_currency = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_1euroPrice = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_OneSelectCurrency_dollar = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel9 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_update = New System.Windows.Forms.Label()
        Me.مدیریتدورههایحسابداریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditCurrenctProfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectOtherCompanyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ایجاددورهحسابداریجدیدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستدورههایحسابداریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.BackupDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataServerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.InvoiceSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.خدماتآنلاینToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrencyManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.دریافتآخریننرخارزToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutIGreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitWebPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThisVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.UpdateTablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exit_menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.AccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductsItemsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChartOfAccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankAccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalesPersonsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.UsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChangeYourPasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.POSLISTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.BRANCHESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator()
        Me.LogoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeginningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeginningInventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirTravelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoldLaboratoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewVisaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TicketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewTicketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PassengersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirAgenciesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.REPORTSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintLabelsOfPriceCodesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatementOfAccountSOAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StocksTurnoverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.IMEISERIALNOTraceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.INVENTORYREPORTOFIMEISERIALNOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalanceSheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdministratorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeletedInvoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.POSLISTToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripSeparator()
        Me.LanguagesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TranslatesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectLanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox_airagency = New System.Windows.Forms.GroupBox()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button_travel = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button_pricelabels = New System.Windows.Forms.Button()
        Me.Button_sales = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.LabelLabel_profile_address = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Bt_cashReceipt = New System.Windows.Forms.Button()
        Me.Bt_SOA = New System.Windows.Forms.Button()
        Me.Bt_CashPayment = New System.Windows.Forms.Button()
        Me.BT_Expense = New System.Windows.Forms.Button()
        Me.Bt_Items = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button_quotation = New System.Windows.Forms.Button()
        Me.Button_prepareDataServer = New System.Windows.Forms.Button()
        Me.Label_registered_Version = New System.Windows.Forms.LinkLabel()
        Me.GroupBox_profile = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button_update_profile = New System.Windows.Forms.Button()
        Me.LabelLabel_profile_tel = New System.Windows.Forms.Label()
        Me.Label_profile_company = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ProgressBar11 = New System.Windows.Forms.ProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox_simple = New System.Windows.Forms.GroupBox()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Bt_items_new = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.CheckBox_isstart = New System.Windows.Forms.CheckBox()
        Me.Button_PrintBarcodes = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_Qprint = New System.Windows.Forms.TextBox()
        Me.Button_Qprint = New System.Windows.Forms.Button()
        Me.Bt_Simple_Purchase_Credit = New System.Windows.Forms.Button()
        Me.Button_vat = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.ComboBox_DashboardView = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox_Mobile = New System.Windows.Forms.GroupBox()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.ComboBox_language = New System.Windows.Forms.ComboBox()
        Me.GroupBox_hostel = New System.Windows.Forms.GroupBox()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.GroupBox_easy = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label_progress = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GroupBox_air = New System.Windows.Forms.GroupBox()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.air_Button_CashFlow = New System.Windows.Forms.Button()
        Me.air_Button_ChartOfAccount = New System.Windows.Forms.Button()
        Me.air_Button_JournalEntry = New System.Windows.Forms.Button()
        Me.air_Button_StatementOfAccount = New System.Windows.Forms.Button()
        Me.air_Button_cashPayment = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.air_Button_Expense_entry = New System.Windows.Forms.Button()
        Me.GroupBox_warehousing = New System.Windows.Forms.GroupBox()
        Me.Bt_whsng_para = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Bt_Wh_InventoryReport = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.Button99 = New System.Windows.Forms.Button()
        Me.CheckBox_ReadyToUser = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip.SuspendLayout()
        Me.GroupBox_airagency.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_profile.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox_simple.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Mobile.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_hostel.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_easy.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_air.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_warehousing.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip
        '
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(35, 35)
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.ToolStripButton2, Me.ToolStripSeparator5, Me.ToolStripSeparator2, Me.ToolStripSeparator6, Me.ToolStripSeparator7, Me.ToolStripSeparator9, Me.ToolStripButton3, Me.ToolStripSeparator8, Me.ToolStripSeparator12, Me.ToolStripButton5, Me.ToolStripSeparator11, Me.ToolStripButton1, Me.ToolStripSeparator16, Me.ToolStrip_createuser, Me.ToolStripSeparator15, Me.ToolStripButton4, Me.ToolStripSeparator14, Me.ToolStripSeparator10, Me.ToolStripButton6, Me.ToolStripSeparator1, Me.ToolStripSeparator13, Me.ToolStripButton_images})
        Me.ToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(1273, 42)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.b092
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(39, 39)
        Me.ToolStripButton2.Text = "New Company"
        Me.ToolStripButton2.ToolTipText = "New Company"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = My.Resources.Resources.Dock___áFinder___alt
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(39, 39)
        Me.ToolStripButton3.Text = "Salespersons"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources.Customize
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(39, 39)
        Me.ToolStripButton5.Text = "Settings"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.DeskotpSalesOffice_32_32
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(39, 39)
        Me.ToolStripButton1.Text = "Currency rates"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStrip_createuser
        '
        Me.ToolStrip_createuser.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStrip_createuser.Image = My.Resources.Resources.icon_clients
        Me.ToolStrip_createuser.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip_createuser.Name = "ToolStrip_createuser"
        Me.ToolStrip_createuser.Size = New System.Drawing.Size(39, 39)
        Me.ToolStrip_createuser.Text = "Create User"
        Me.ToolStrip_createuser.ToolTipText = "Users Management"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = My.Resources.Resources.database
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(39, 39)
        Me.ToolStripButton4.Text = "Data Server"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = My.Resources.Resources.EMAIL
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(39, 39)
        Me.ToolStripButton6.Text = "Email Setting"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton_images
        '
        Me.ToolStripButton_images.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_images.Image = My.Resources.Resources.Movies
        Me.ToolStripButton_images.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_images.Name = "ToolStripButton_images"
        Me.ToolStripButton_images.Size = New System.Drawing.Size(39, 39)
        Me.ToolStripButton_images.Text = "Images & Documents"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel6, Me.userID_ToolStripStatusLabel, Me.ToolStripStatusLabel8, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel5, Me.StatusLabel_currency, Me.ToolStripStatusLabel4, Me.StatusLabel_1euroPrice, Me.ToolStripStatusLabel3, Me.StatusLabel_OneSelectCurrency_dollar, Me.ToolStripStatusLabel9})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 723)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1273, 24)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(22, 19)
        Me.ToolStripStatusLabel6.Text = " | "
        '
        'userID_ToolStripStatusLabel
        '
        Me.userID_ToolStripStatusLabel.IsLink = True
        Me.userID_ToolStripStatusLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.userID_ToolStripStatusLabel.Name = "userID_ToolStripStatusLabel"
        Me.userID_ToolStripStatusLabel.Size = New System.Drawing.Size(40, 19)
        Me.userID_ToolStripStatusLabel.Text = "userID"
        Me.userID_ToolStripStatusLabel.Visible = False
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(22, 19)
        Me.ToolStripStatusLabel8.Text = " | "
        Me.ToolStripStatusLabel8.Visible = False
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.IsLink = True
        Me.ToolStripStatusLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ToolStripStatusLabel1.LinkColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(149, 19)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel_server"
        Me.ToolStripStatusLabel1.Visible = False
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.IsLink = True
        Me.ToolStripStatusLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ToolStripStatusLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(165, 19)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel_database"
        Me.ToolStripStatusLabel2.Visible = False
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(22, 19)
        Me.ToolStripStatusLabel5.Text = " | "
        '
        'StatusLabel_currency
        '
        Me.StatusLabel_currency.IsLink = True
        Me.StatusLabel_currency.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.StatusLabel_currency.LinkColor = System.Drawing.Color.Red
        Me.StatusLabel_currency.Name = "StatusLabel_currency"
        Me.StatusLabel_currency.Size = New System.Drawing.Size(120, 19)
        Me.StatusLabel_currency.Text = "StatusLabel_Currency"
        Me.StatusLabel_currency.Visible = False
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(22, 19)
        Me.ToolStripStatusLabel4.Text = " | "
        '
        'StatusLabel_1euroPrice
        '
        Me.StatusLabel_1euroPrice.IsLink = True
        Me.StatusLabel_1euroPrice.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.StatusLabel_1euroPrice.LinkColor = System.Drawing.Color.Green
        Me.StatusLabel_1euroPrice.Name = "StatusLabel_1euroPrice"
        Me.StatusLabel_1euroPrice.Size = New System.Drawing.Size(128, 19)
        Me.StatusLabel_1euroPrice.Text = "StatusLabel_1euroPrice"
        Me.StatusLabel_1euroPrice.Visible = False
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(22, 19)
        Me.ToolStripStatusLabel3.Text = " | "
        '
        'StatusLabel_OneSelectCurrency_dollar
        '
        Me.StatusLabel_OneSelectCurrency_dollar.IsLink = True
        Me.StatusLabel_OneSelectCurrency_dollar.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.StatusLabel_OneSelectCurrency_dollar.LinkColor = System.Drawing.Color.Green
        Me.StatusLabel_OneSelectCurrency_dollar.Name = "StatusLabel_OneSelectCurrency_dollar"
        Me.StatusLabel_OneSelectCurrency_dollar.Size = New System.Drawing.Size(151, 19)
        Me.StatusLabel_OneSelectCurrency_dollar.Text = "StatusLabel_OneDollarPrice"
        Me.StatusLabel_OneSelectCurrency_dollar.Visible = False
        '
        'ToolStripStatusLabel9
        '
        Me.ToolStripStatusLabel9.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel9.Name = "ToolStripStatusLabel9"
        Me.ToolStripStatusLabel9.Size = New System.Drawing.Size(22, 19)
        Me.ToolStripStatusLabel9.Text = " | "
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.Secur07
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Location = New System.Drawing.Point(1208, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(37, 27)
        Me.PictureBox3.TabIndex = 29
        Me.PictureBox3.TabStop = False
        Me.ToolTip.SetToolTip(Me.PictureBox3, "Click to logout")
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(1154, 41)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox1.TabIndex = 23
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1064, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Home Currency:"
        '
        'Label_update
        '
        Me.Label_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_update.AutoSize = True
        Me.Label_update.Location = New System.Drawing.Point(1116, 729)
        Me.Label_update.Name = "Label_update"
        Me.Label_update.Size = New System.Drawing.Size(141, 13)
        Me.Label_update.TabIndex = 27
        Me.Label_update.Text = "Updated on :  8th July 2022"
        '
        'مدیریتدورههایحسابداریToolStripMenuItem
        '
        Me.مدیریتدورههایحسابداریToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProfilesToolStripMenuItem, Me.ToolStripMenuItem1, Me.SelectOtherCompanyToolStripMenuItem, Me.ToolStripMenuItem7, Me.ایجاددورهحسابداریجدیدToolStripMenuItem, Me.لیستدورههایحسابداریToolStripMenuItem, Me.ToolStripMenuItem9, Me.بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem, Me.ToolStripMenuItem8, Me.BackupDataToolStripMenuItem, Me.RestoreDataToolStripMenuItem, Me.ToolStripMenuItem15, Me.ImportExcelToolStripMenuItem})
        Me.مدیریتدورههایحسابداریToolStripMenuItem.Name = "مدیریتدورههایحسابداریToolStripMenuItem"
        Me.مدیریتدورههایحسابداریToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.مدیریتدورههایحسابداریToolStripMenuItem.Text = "FILES"
        '
        'ProfilesToolStripMenuItem
        '
        Me.ProfilesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditCurrenctProfileToolStripMenuItem})
        Me.ProfilesToolStripMenuItem.Name = "ProfilesToolStripMenuItem"
        Me.ProfilesToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ProfilesToolStripMenuItem.Text = "Profiles"
        '
        'EditCurrenctProfileToolStripMenuItem
        '
        Me.EditCurrenctProfileToolStripMenuItem.Name = "EditCurrenctProfileToolStripMenuItem"
        Me.EditCurrenctProfileToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.EditCurrenctProfileToolStripMenuItem.Text = "Edit Currenct Profile"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(186, 6)
        '
        'SelectOtherCompanyToolStripMenuItem
        '
        Me.SelectOtherCompanyToolStripMenuItem.Name = "SelectOtherCompanyToolStripMenuItem"
        Me.SelectOtherCompanyToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.SelectOtherCompanyToolStripMenuItem.Text = "Select other company"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(186, 6)
        '
        'ایجاددورهحسابداریجدیدToolStripMenuItem
        '
        Me.ایجاددورهحسابداریجدیدToolStripMenuItem.Name = "ایجاددورهحسابداریجدیدToolStripMenuItem"
        Me.ایجاددورهحسابداریجدیدToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ایجاددورهحسابداریجدیدToolStripMenuItem.Text = "New Company"
        '
        'لیستدورههایحسابداریToolStripMenuItem
        '
        Me.لیستدورههایحسابداریToolStripMenuItem.Name = "لیستدورههایحسابداریToolStripMenuItem"
        Me.لیستدورههایحسابداریToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.لیستدورههایحسابداریToolStripMenuItem.Text = "Edit Companies"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(186, 6)
        '
        'بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem
        '
        Me.بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem.Name = "بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem"
        Me.بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem.Text = "Recover Data File"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(186, 6)
        '
        'BackupDataToolStripMenuItem
        '
        Me.BackupDataToolStripMenuItem.Name = "BackupDataToolStripMenuItem"
        Me.BackupDataToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.BackupDataToolStripMenuItem.Text = "Backup Data"
        '
        'RestoreDataToolStripMenuItem
        '
        Me.RestoreDataToolStripMenuItem.Name = "RestoreDataToolStripMenuItem"
        Me.RestoreDataToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.RestoreDataToolStripMenuItem.Text = "Restore Data"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(186, 6)
        '
        'ImportExcelToolStripMenuItem
        '
        Me.ImportExcelToolStripMenuItem.Name = "ImportExcelToolStripMenuItem"
        Me.ImportExcelToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ImportExcelToolStripMenuItem.Text = "Import Excel"
        '
        'SettingToolStripMenuItem
        '
        Me.SettingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataServerToolStripMenuItem, Me.ToolStripMenuItem3, Me.InvoiceSettingsToolStripMenuItem, Me.خدماتآنلاینToolStripMenuItem, Me.ToolStripMenuItem11})
        Me.SettingToolStripMenuItem.Name = "SettingToolStripMenuItem"
        Me.SettingToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.SettingToolStripMenuItem.Text = "SETTINGS"
        '
        'DataServerToolStripMenuItem
        '
        Me.DataServerToolStripMenuItem.Name = "DataServerToolStripMenuItem"
        Me.DataServerToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.DataServerToolStripMenuItem.Text = "DataServer"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(154, 6)
        '
        'InvoiceSettingsToolStripMenuItem
        '
        Me.InvoiceSettingsToolStripMenuItem.Name = "InvoiceSettingsToolStripMenuItem"
        Me.InvoiceSettingsToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.InvoiceSettingsToolStripMenuItem.Text = "Invoice Settings"
        '
        'خدماتآنلاینToolStripMenuItem
        '
        Me.خدماتآنلاینToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrencyManagementToolStripMenuItem, Me.دریافتآخریننرخارزToolStripMenuItem})
        Me.خدماتآنلاینToolStripMenuItem.Name = "خدماتآنلاینToolStripMenuItem"
        Me.خدماتآنلاینToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.خدماتآنلاینToolStripMenuItem.Text = "Currencies"
        '
        'CurrencyManagementToolStripMenuItem
        '
        Me.CurrencyManagementToolStripMenuItem.Name = "CurrencyManagementToolStripMenuItem"
        Me.CurrencyManagementToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.CurrencyManagementToolStripMenuItem.Text = "Currency Management"
        '
        'دریافتآخریننرخارزToolStripMenuItem
        '
        Me.دریافتآخریننرخارزToolStripMenuItem.Name = "دریافتآخریننرخارزToolStripMenuItem"
        Me.دریافتآخریننرخارزToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.دریافتآخریننرخارزToolStripMenuItem.Text = "Update Currencies Rates"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(154, 6)
        '
        'AboutIGreenToolStripMenuItem
        '
        Me.AboutIGreenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisitWebPageToolStripMenuItem, Me.ThisVersionToolStripMenuItem, Me.ToolStripMenuItem2, Me.UpdateTablesToolStripMenuItem})
        Me.AboutIGreenToolStripMenuItem.Name = "AboutIGreenToolStripMenuItem"
        Me.AboutIGreenToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.AboutIGreenToolStripMenuItem.Text = "HELP"
        '
        'VisitWebPageToolStripMenuItem
        '
        Me.VisitWebPageToolStripMenuItem.Name = "VisitWebPageToolStripMenuItem"
        Me.VisitWebPageToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.VisitWebPageToolStripMenuItem.Text = "iGreen Web page"
        '
        'ThisVersionToolStripMenuItem
        '
        Me.ThisVersionToolStripMenuItem.Name = "ThisVersionToolStripMenuItem"
        Me.ThisVersionToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ThisVersionToolStripMenuItem.Text = "This Version"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(161, 6)
        '
        'UpdateTablesToolStripMenuItem
        '
        Me.UpdateTablesToolStripMenuItem.Name = "UpdateTablesToolStripMenuItem"
        Me.UpdateTablesToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.UpdateTablesToolStripMenuItem.Text = "Update Tables"
        '
        'Exit_menu
        '
        Me.Exit_menu.Name = "Exit_menu"
        Me.Exit_menu.Size = New System.Drawing.Size(41, 20)
        Me.Exit_menu.Text = "EXIT"
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.مدیریتدورههایحسابداریToolStripMenuItem, Me.AccountsToolStripMenuItem, Me.BeginningToolStripMenuItem, Me.AirTravelToolStripMenuItem, Me.GoldLaboratoryToolStripMenuItem, Me.REPORTSToolStripMenuItem, Me.SettingToolStripMenuItem, Me.AdministratorToolStripMenuItem, Me.AboutIGreenToolStripMenuItem, Me.Exit_menu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1273, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'AccountsToolStripMenuItem
        '
        Me.AccountsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProductsItemsToolStripMenuItem, Me.StoresToolStripMenuItem, Me.ClientsToolStripMenuItem, Me.ChartOfAccountsToolStripMenuItem, Me.BankAccountsToolStripMenuItem, Me.ToolStripMenuItem4, Me.SalesPersonsToolStripMenuItem1, Me.ToolStripMenuItem5, Me.UsersToolStripMenuItem, Me.POSLISTToolStripMenuItem, Me.ToolStripMenuItem14, Me.BRANCHESToolStripMenuItem, Me.ToolStripMenuItem16, Me.LogoutToolStripMenuItem})
        Me.AccountsToolStripMenuItem.Name = "AccountsToolStripMenuItem"
        Me.AccountsToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.AccountsToolStripMenuItem.Text = "ACCOUNTS"
        '
        'ProductsItemsToolStripMenuItem
        '
        Me.ProductsItemsToolStripMenuItem.Name = "ProductsItemsToolStripMenuItem"
        Me.ProductsItemsToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ProductsItemsToolStripMenuItem.Text = "Products / Items"
        '
        'StoresToolStripMenuItem
        '
        Me.StoresToolStripMenuItem.Name = "StoresToolStripMenuItem"
        Me.StoresToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.StoresToolStripMenuItem.Text = "Stores انبارها"
        '
        'ClientsToolStripMenuItem
        '
        Me.ClientsToolStripMenuItem.Name = "ClientsToolStripMenuItem"
        Me.ClientsToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ClientsToolStripMenuItem.Text = "Clients"
        '
        'ChartOfAccountsToolStripMenuItem
        '
        Me.ChartOfAccountsToolStripMenuItem.Name = "ChartOfAccountsToolStripMenuItem"
        Me.ChartOfAccountsToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ChartOfAccountsToolStripMenuItem.Text = "Chart of Accounts"
        '
        'BankAccountsToolStripMenuItem
        '
        Me.BankAccountsToolStripMenuItem.Name = "BankAccountsToolStripMenuItem"
        Me.BankAccountsToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BankAccountsToolStripMenuItem.Text = "Bank Accounts"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(167, 6)
        '
        'SalesPersonsToolStripMenuItem1
        '
        Me.SalesPersonsToolStripMenuItem1.Name = "SalesPersonsToolStripMenuItem1"
        Me.SalesPersonsToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.SalesPersonsToolStripMenuItem1.Text = "Sales Persons"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(167, 6)
        '
        'UsersToolStripMenuItem
        '
        Me.UsersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewUserToolStripMenuItem, Me.ToolStripMenuItem6, Me.ChangeYourPasswordToolStripMenuItem})
        Me.UsersToolStripMenuItem.Name = "UsersToolStripMenuItem"
        Me.UsersToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.UsersToolStripMenuItem.Text = "Users"
        '
        'NewUserToolStripMenuItem
        '
        Me.NewUserToolStripMenuItem.Name = "NewUserToolStripMenuItem"
        Me.NewUserToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.NewUserToolStripMenuItem.Text = "Users"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(192, 6)
        '
        'ChangeYourPasswordToolStripMenuItem
        '
        Me.ChangeYourPasswordToolStripMenuItem.Name = "ChangeYourPasswordToolStripMenuItem"
        Me.ChangeYourPasswordToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ChangeYourPasswordToolStripMenuItem.Text = "Change your password"
        '
        'POSLISTToolStripMenuItem
        '
        Me.POSLISTToolStripMenuItem.Name = "POSLISTToolStripMenuItem"
        Me.POSLISTToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.POSLISTToolStripMenuItem.Text = "POS LIST"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(167, 6)
        '
        'BRANCHESToolStripMenuItem
        '
        Me.BRANCHESToolStripMenuItem.Name = "BRANCHESToolStripMenuItem"
        Me.BRANCHESToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BRANCHESToolStripMenuItem.Text = "BRANCHES"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(167, 6)
        '
        'LogoutToolStripMenuItem
        '
        Me.LogoutToolStripMenuItem.Name = "LogoutToolStripMenuItem"
        Me.LogoutToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.LogoutToolStripMenuItem.Text = "Logout"
        '
        'BeginningToolStripMenuItem
        '
        Me.BeginningToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeginningInventoryToolStripMenuItem})
        Me.BeginningToolStripMenuItem.Name = "BeginningToolStripMenuItem"
        Me.BeginningToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.BeginningToolStripMenuItem.Text = "BEGINNING"
        '
        'BeginningInventoryToolStripMenuItem
        '
        Me.BeginningInventoryToolStripMenuItem.Name = "BeginningInventoryToolStripMenuItem"
        Me.BeginningInventoryToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.BeginningInventoryToolStripMenuItem.Text = "Beginning Inventory"
        '
        'AirTravelToolStripMenuItem
        '
        Me.AirTravelToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisaToolStripMenuItem, Me.TicketToolStripMenuItem, Me.PassengersToolStripMenuItem, Me.AirAgenciesToolStripMenuItem})
        Me.AirTravelToolStripMenuItem.Name = "AirTravelToolStripMenuItem"
        Me.AirTravelToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.AirTravelToolStripMenuItem.Text = "Air Travel"
        '
        'VisaToolStripMenuItem
        '
        Me.VisaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewVisaToolStripMenuItem})
        Me.VisaToolStripMenuItem.Name = "VisaToolStripMenuItem"
        Me.VisaToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.VisaToolStripMenuItem.Text = "Visa"
        '
        'NewVisaToolStripMenuItem
        '
        Me.NewVisaToolStripMenuItem.Name = "NewVisaToolStripMenuItem"
        Me.NewVisaToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.NewVisaToolStripMenuItem.Text = "New Visa"
        '
        'TicketToolStripMenuItem
        '
        Me.TicketToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewTicketToolStripMenuItem})
        Me.TicketToolStripMenuItem.Name = "TicketToolStripMenuItem"
        Me.TicketToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.TicketToolStripMenuItem.Text = "Ticket"
        '
        'NewTicketToolStripMenuItem
        '
        Me.NewTicketToolStripMenuItem.Name = "NewTicketToolStripMenuItem"
        Me.NewTicketToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.NewTicketToolStripMenuItem.Text = "New Ticket"
        '
        'PassengersToolStripMenuItem
        '
        Me.PassengersToolStripMenuItem.Name = "PassengersToolStripMenuItem"
        Me.PassengersToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.PassengersToolStripMenuItem.Text = "Passengers"
        '
        'AirAgenciesToolStripMenuItem
        '
        Me.AirAgenciesToolStripMenuItem.Name = "AirAgenciesToolStripMenuItem"
        Me.AirAgenciesToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.AirAgenciesToolStripMenuItem.Text = "Air Agencies"
        '
        'GoldLaboratoryToolStripMenuItem
        '
        Me.GoldLaboratoryToolStripMenuItem.Name = "GoldLaboratoryToolStripMenuItem"
        Me.GoldLaboratoryToolStripMenuItem.Size = New System.Drawing.Size(103, 20)
        Me.GoldLaboratoryToolStripMenuItem.Text = "Gold Laboratory"
        '
        'REPORTSToolStripMenuItem
        '
        Me.REPORTSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintLabelsOfPriceCodesToolStripMenuItem, Me.ToolStripMenuItem10, Me.StatementOfAccountSOAToolStripMenuItem, Me.StocksTurnoverToolStripMenuItem, Me.ToolStripMenuItem12, Me.IMEISERIALNOTraceToolStripMenuItem, Me.INVENTORYREPORTOFIMEISERIALNOToolStripMenuItem, Me.ToolStripMenuItem18, Me.BalanceSheetToolStripMenuItem})
        Me.REPORTSToolStripMenuItem.Name = "REPORTSToolStripMenuItem"
        Me.REPORTSToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.REPORTSToolStripMenuItem.Text = "REPORTS"
        '
        'PrintLabelsOfPriceCodesToolStripMenuItem
        '
        Me.PrintLabelsOfPriceCodesToolStripMenuItem.Name = "PrintLabelsOfPriceCodesToolStripMenuItem"
        Me.PrintLabelsOfPriceCodesToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.PrintLabelsOfPriceCodesToolStripMenuItem.Text = "Print labels of price codes"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(289, 6)
        '
        'StatementOfAccountSOAToolStripMenuItem
        '
        Me.StatementOfAccountSOAToolStripMenuItem.Name = "StatementOfAccountSOAToolStripMenuItem"
        Me.StatementOfAccountSOAToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.StatementOfAccountSOAToolStripMenuItem.Text = "Statement of Account (SOA)"
        '
        'StocksTurnoverToolStripMenuItem
        '
        Me.StocksTurnoverToolStripMenuItem.Name = "StocksTurnoverToolStripMenuItem"
        Me.StocksTurnoverToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.StocksTurnoverToolStripMenuItem.Text = "Stocks Turnover"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(289, 6)
        '
        'IMEISERIALNOTraceToolStripMenuItem
        '
        Me.IMEISERIALNOTraceToolStripMenuItem.Name = "IMEISERIALNOTraceToolStripMenuItem"
        Me.IMEISERIALNOTraceToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.IMEISERIALNOTraceToolStripMenuItem.Text = "IMEI / SERIAL NO Trace"
        '
        'INVENTORYREPORTOFIMEISERIALNOToolStripMenuItem
        '
        Me.INVENTORYREPORTOFIMEISERIALNOToolStripMenuItem.Name = "INVENTORYREPORTOFIMEISERIALNOToolStripMenuItem"
        Me.INVENTORYREPORTOFIMEISERIALNOToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.INVENTORYREPORTOFIMEISERIALNOToolStripMenuItem.Text = "INVENTORY REPORT OF IMEI / SERIAL NO"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(292, 22)
        Me.ToolStripMenuItem18.Text = "---"
        '
        'BalanceSheetToolStripMenuItem
        '
        Me.BalanceSheetToolStripMenuItem.Name = "BalanceSheetToolStripMenuItem"
        Me.BalanceSheetToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.BalanceSheetToolStripMenuItem.Text = "Balance Sheet"
        '
        'AdministratorToolStripMenuItem
        '
        Me.AdministratorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeletedInvoicesToolStripMenuItem, Me.ToolStripMenuItem13, Me.POSLISTToolStripMenuItem1, Me.ToolStripMenuItem17, Me.LanguagesToolStripMenuItem1})
        Me.AdministratorToolStripMenuItem.Name = "AdministratorToolStripMenuItem"
        Me.AdministratorToolStripMenuItem.Size = New System.Drawing.Size(92, 20)
        Me.AdministratorToolStripMenuItem.Text = "Administrator"
        '
        'DeletedInvoicesToolStripMenuItem
        '
        Me.DeletedInvoicesToolStripMenuItem.Name = "DeletedInvoicesToolStripMenuItem"
        Me.DeletedInvoicesToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.DeletedInvoicesToolStripMenuItem.Text = "Deleted Invoices"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(157, 6)
        '
        'POSLISTToolStripMenuItem1
        '
        Me.POSLISTToolStripMenuItem1.Name = "POSLISTToolStripMenuItem1"
        Me.POSLISTToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.POSLISTToolStripMenuItem1.Text = "POS LIST"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(157, 6)
        '
        'LanguagesToolStripMenuItem1
        '
        Me.LanguagesToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TranslatesToolStripMenuItem1, Me.SelectLanguageToolStripMenuItem})
        Me.LanguagesToolStripMenuItem1.Name = "LanguagesToolStripMenuItem1"
        Me.LanguagesToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.LanguagesToolStripMenuItem1.Text = "Languages"
        '
        'TranslatesToolStripMenuItem1
        '
        Me.TranslatesToolStripMenuItem1.Name = "TranslatesToolStripMenuItem1"
        Me.TranslatesToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.TranslatesToolStripMenuItem1.Text = "Translates"
        '
        'SelectLanguageToolStripMenuItem
        '
        Me.SelectLanguageToolStripMenuItem.Name = "SelectLanguageToolStripMenuItem"
        Me.SelectLanguageToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SelectLanguageToolStripMenuItem.Text = "Select Language"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupBox_airagency
        '
        Me.GroupBox_airagency.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_airagency.BackColor = System.Drawing.Color.FloralWhite
        Me.GroupBox_airagency.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox_airagency.Controls.Add(Me.Button66)
        Me.GroupBox_airagency.Controls.Add(Me.Button54)
        Me.GroupBox_airagency.Controls.Add(Me.Button_travel)
        Me.GroupBox_airagency.Controls.Add(Me.Button13)
        Me.GroupBox_airagency.Controls.Add(Me.Button12)
        Me.GroupBox_airagency.Controls.Add(Me.Button11)
        Me.GroupBox_airagency.Controls.Add(Me.Button10)
        Me.GroupBox_airagency.Controls.Add(Me.Button9)
        Me.GroupBox_airagency.Controls.Add(Me.Button1)
        Me.GroupBox_airagency.Controls.Add(Me.Button_pricelabels)
        Me.GroupBox_airagency.Controls.Add(Me.Button_sales)
        Me.GroupBox_airagency.Controls.Add(Me.Button7)
        Me.GroupBox_airagency.Controls.Add(Me.PictureBox4)
        Me.GroupBox_airagency.Controls.Add(Me.Button8)
        Me.GroupBox_airagency.Controls.Add(Me.Button6)
        Me.GroupBox_airagency.Controls.Add(Me.Button3)
        Me.GroupBox_airagency.Controls.Add(Me.LabelLabel_profile_address)
        Me.GroupBox_airagency.Controls.Add(Me.Button5)
        Me.GroupBox_airagency.Controls.Add(Me.Button4)
        Me.GroupBox_airagency.Controls.Add(Me.Bt_cashReceipt)
        Me.GroupBox_airagency.Controls.Add(Me.Bt_SOA)
        Me.GroupBox_airagency.Controls.Add(Me.Bt_CashPayment)
        Me.GroupBox_airagency.Controls.Add(Me.BT_Expense)
        Me.GroupBox_airagency.Controls.Add(Me.Bt_Items)
        Me.GroupBox_airagency.Controls.Add(Me.Button2)
        Me.GroupBox_airagency.Controls.Add(Me.Button_quotation)
        Me.GroupBox_airagency.Location = New System.Drawing.Point(24, 77)
        Me.GroupBox_airagency.Name = "GroupBox_airagency"
        Me.GroupBox_airagency.Size = New System.Drawing.Size(1286, 670)
        Me.GroupBox_airagency.TabIndex = 21
        Me.GroupBox_airagency.TabStop = False
        Me.GroupBox_airagency.Text = "Invoice"
        Me.GroupBox_airagency.Visible = False
        '
        'Button66
        '
        Me.Button66.Image = My.Resources.Resources.Dock___áFinder___alt
        Me.Button66.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button66.Location = New System.Drawing.Point(519, 161)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(231, 57)
        Me.Button66.TabIndex = 1015
        Me.Button66.Text = "Balance Sheet"
        Me.Button66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button66.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button54.Image = My.Resources.Resources.Add_record
        Me.Button54.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button54.Location = New System.Drawing.Point(1035, 355)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(232, 57)
        Me.Button54.TabIndex = 1014
        Me.Button54.Text = "VAT Report"
        Me.Button54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button54.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button_travel
        '
        Me.Button_travel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_travel.Image = My.Resources.Resources.air
        Me.Button_travel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_travel.Location = New System.Drawing.Point(784, 36)
        Me.Button_travel.Name = "Button_travel"
        Me.Button_travel.Size = New System.Drawing.Size(231, 57)
        Me.Button_travel.TabIndex = 1013
        Me.Button_travel.Text = "Travel Agency"
        Me.Button_travel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_travel.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button_travel.UseVisualStyleBackColor = True
        Me.Button_travel.Visible = False
        '
        'Button13
        '
        Me.Button13.Image = My.Resources.Resources.barcode
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button13.Location = New System.Drawing.Point(23, 289)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(229, 57)
        Me.Button13.TabIndex = 1012
        Me.Button13.Text = "History of IMEI / U Serial No"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.Location = New System.Drawing.Point(1035, 289)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(231, 57)
        Me.Button12.TabIndex = 1011
        Me.Button12.Text = "Sales Persons's Commissions"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Image = My.Resources.Resources.barcode
        Me.Button11.Location = New System.Drawing.Point(141, 225)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(111, 57)
        Me.Button11.TabIndex = 1010
        Me.Button11.Text = "Inventory Report by IMEI"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Image = My.Resources.Resources.in_stock_icon
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.Location = New System.Drawing.Point(394, 36)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(109, 57)
        Me.Button10.TabIndex = 1009
        Me.Button10.Text = "Purchase on Cash"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Image = My.Resources.Resources.in_stock_icon
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.Location = New System.Drawing.Point(272, 289)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(231, 57)
        Me.Button9.TabIndex = 1008
        Me.Button9.Text = "Sales Return"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Image = My.Resources.Resources.DeskotpSalesOffice_32_32
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(1035, 225)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(231, 57)
        Me.Button1.TabIndex = 1007
        Me.Button1.Text = "INVOICES PROFITS"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button_pricelabels
        '
        Me.Button_pricelabels.Image = My.Resources.Resources.Print
        Me.Button_pricelabels.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_pricelabels.Location = New System.Drawing.Point(272, 162)
        Me.Button_pricelabels.Name = "Button_pricelabels"
        Me.Button_pricelabels.Size = New System.Drawing.Size(231, 57)
        Me.Button_pricelabels.TabIndex = 1006
        Me.Button_pricelabels.Text = "PRINT PRICE LABELS (BARCODES)"
        Me.Button_pricelabels.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_pricelabels.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button_pricelabels.UseVisualStyleBackColor = True
        '
        'Button_sales
        '
        Me.Button_sales.Image = My.Resources.Resources.shopping_cart_accept_icon
        Me.Button_sales.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_sales.Location = New System.Drawing.Point(23, 36)
        Me.Button_sales.Name = "Button_sales"
        Me.Button_sales.Size = New System.Drawing.Size(111, 57)
        Me.Button_sales.TabIndex = 1005
        Me.Button_sales.Text = "INVOICE"
        Me.Button_sales.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_sales.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button_sales.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Image = My.Resources.Resources.Ali_Co_06132
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.Location = New System.Drawing.Point(143, 162)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(111, 57)
        Me.Button7.TabIndex = 1003
        Me.Button7.Text = "Beginning Inventory"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button7.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.logo_igreen_02
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Location = New System.Drawing.Point(1035, 570)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(230, 94)
        Me.PictureBox4.TabIndex = 1002
        Me.PictureBox4.TabStop = False
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.Image = My.Resources.Resources.Ali_Co_06013
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.Location = New System.Drawing.Point(1035, 162)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(231, 57)
        Me.Button8.TabIndex = 1001
        Me.Button8.Text = "Cash Flow Report"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Image = My.Resources.Resources.voucher1
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.Location = New System.Drawing.Point(519, 99)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(231, 57)
        Me.Button6.TabIndex = 37
        Me.Button6.Text = "Chat of Accounts"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.voucher1
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.Location = New System.Drawing.Point(519, 36)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(231, 57)
        Me.Button3.TabIndex = 36
        Me.Button3.Text = "Journal Entry"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button3.UseVisualStyleBackColor = True
        '
        'LabelLabel_profile_address
        '
        Me.LabelLabel_profile_address.Location = New System.Drawing.Point(524, 231)
        Me.LabelLabel_profile_address.Name = "LabelLabel_profile_address"
        Me.LabelLabel_profile_address.Size = New System.Drawing.Size(183, 23)
        Me.LabelLabel_profile_address.TabIndex = 35
        Me.LabelLabel_profile_address.Text = "Label6"
        Me.LabelLabel_profile_address.Visible = False
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.Custom_Icon_Design_Flatastic_4_Inventory_maintenance
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.Location = New System.Drawing.Point(23, 225)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(111, 57)
        Me.Button5.TabIndex = 27
        Me.Button5.Text = "Inventory Report"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.in_stock_icon
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(272, 36)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(116, 57)
        Me.Button4.TabIndex = 26
        Me.Button4.Text = "Purchase on Credit"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Bt_cashReceipt
        '
        Me.Bt_cashReceipt.Image = My.Resources.Resources.cash2
        Me.Bt_cashReceipt.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_cashReceipt.Location = New System.Drawing.Point(23, 99)
        Me.Bt_cashReceipt.Name = "Bt_cashReceipt"
        Me.Bt_cashReceipt.Size = New System.Drawing.Size(231, 57)
        Me.Bt_cashReceipt.TabIndex = 24
        Me.Bt_cashReceipt.Text = "Cash Receipt"
        Me.Bt_cashReceipt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_cashReceipt.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Bt_cashReceipt.UseVisualStyleBackColor = True
        '
        'Bt_SOA
        '
        Me.Bt_SOA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bt_SOA.Image = My.Resources.Resources.Dock___áFinder___alt
        Me.Bt_SOA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_SOA.Location = New System.Drawing.Point(1035, 99)
        Me.Bt_SOA.Name = "Bt_SOA"
        Me.Bt_SOA.Size = New System.Drawing.Size(231, 57)
        Me.Bt_SOA.TabIndex = 23
        Me.Bt_SOA.Text = "Statment of Accounts"
        Me.Bt_SOA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_SOA.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Bt_SOA.UseVisualStyleBackColor = True
        '
        'Bt_CashPayment
        '
        Me.Bt_CashPayment.Image = My.Resources.Resources.bundle
        Me.Bt_CashPayment.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_CashPayment.Location = New System.Drawing.Point(272, 99)
        Me.Bt_CashPayment.Name = "Bt_CashPayment"
        Me.Bt_CashPayment.Size = New System.Drawing.Size(231, 57)
        Me.Bt_CashPayment.TabIndex = 22
        Me.Bt_CashPayment.Text = "Cash Payment"
        Me.Bt_CashPayment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_CashPayment.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Bt_CashPayment.UseVisualStyleBackColor = True
        '
        'BT_Expense
        '
        Me.BT_Expense.Image = My.Resources.Resources.Ali_Co_06039
        Me.BT_Expense.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_Expense.Location = New System.Drawing.Point(272, 225)
        Me.BT_Expense.Name = "BT_Expense"
        Me.BT_Expense.Size = New System.Drawing.Size(231, 57)
        Me.BT_Expense.TabIndex = 21
        Me.BT_Expense.Text = "Expense Entry"
        Me.BT_Expense.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Expense.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.BT_Expense.UseVisualStyleBackColor = True
        '
        'Bt_Items
        '
        Me.Bt_Items.Image = My.Resources.Resources.Ali_Co_06134
        Me.Bt_Items.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_Items.Location = New System.Drawing.Point(23, 162)
        Me.Bt_Items.Name = "Bt_Items"
        Me.Bt_Items.Size = New System.Drawing.Size(111, 57)
        Me.Bt_Items.TabIndex = 18
        Me.Bt_Items.Text = "Items"
        Me.Bt_Items.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_Items.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Bt_Items.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Image = My.Resources.Resources.icon_clients
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(1035, 36)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(231, 57)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Clients (Customers / Vendors)"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button_quotation
        '
        Me.Button_quotation.Image = My.Resources.Resources.info_invoice
        Me.Button_quotation.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_quotation.Location = New System.Drawing.Point(143, 36)
        Me.Button_quotation.Name = "Button_quotation"
        Me.Button_quotation.Size = New System.Drawing.Size(111, 57)
        Me.Button_quotation.TabIndex = 9
        Me.Button_quotation.Text = "Qoutation"
        Me.Button_quotation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_quotation.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button_quotation.UseVisualStyleBackColor = True
        '
        'Button_prepareDataServer
        '
        Me.Button_prepareDataServer.Location = New System.Drawing.Point(550, 293)
        Me.Button_prepareDataServer.Name = "Button_prepareDataServer"
        Me.Button_prepareDataServer.Size = New System.Drawing.Size(75, 23)
        Me.Button_prepareDataServer.TabIndex = 14
        Me.Button_prepareDataServer.Text = "Button pre pare data tables"
        Me.Button_prepareDataServer.UseVisualStyleBackColor = True
        Me.Button_prepareDataServer.Visible = False
        '
        'Label_registered_Version
        '
        Me.Label_registered_Version.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_registered_Version.AutoSize = True
        Me.Label_registered_Version.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label_registered_Version.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Label_registered_Version.LinkVisited = True
        Me.Label_registered_Version.Location = New System.Drawing.Point(15, 549)
        Me.Label_registered_Version.Name = "Label_registered_Version"
        Me.Label_registered_Version.Size = New System.Drawing.Size(280, 17)
        Me.Label_registered_Version.TabIndex = 1000
        Me.Label_registered_Version.TabStop = True
        Me.Label_registered_Version.Text = "Trial Version !!,  Please Click here to register it"
        '
        'GroupBox_profile
        '
        Me.GroupBox_profile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_profile.Controls.Add(Me.PictureBox1)
        Me.GroupBox_profile.Controls.Add(Me.Button_update_profile)
        Me.GroupBox_profile.Controls.Add(Me.LabelLabel_profile_tel)
        Me.GroupBox_profile.Controls.Add(Me.Label_profile_company)
        Me.GroupBox_profile.ForeColor = System.Drawing.Color.Black
        Me.GroupBox_profile.Location = New System.Drawing.Point(12, 569)
        Me.GroupBox_profile.Name = "GroupBox_profile"
        Me.GroupBox_profile.Size = New System.Drawing.Size(295, 145)
        Me.GroupBox_profile.TabIndex = 32
        Me.GroupBox_profile.TabStop = False
        Me.GroupBox_profile.Text = "Profile of Active Company"
        Me.GroupBox_profile.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(201, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(87, 67)
        Me.PictureBox1.TabIndex = 1006
        Me.PictureBox1.TabStop = False
        '
        'Button_update_profile
        '
        Me.Button_update_profile.Image = My.Resources.Resources.tearoff_icon
        Me.Button_update_profile.Location = New System.Drawing.Point(265, 104)
        Me.Button_update_profile.Name = "Button_update_profile"
        Me.Button_update_profile.Size = New System.Drawing.Size(24, 24)
        Me.Button_update_profile.TabIndex = 35
        Me.Button_update_profile.UseVisualStyleBackColor = True
        '
        'LabelLabel_profile_tel
        '
        Me.LabelLabel_profile_tel.Location = New System.Drawing.Point(11, 86)
        Me.LabelLabel_profile_tel.Name = "LabelLabel_profile_tel"
        Me.LabelLabel_profile_tel.Size = New System.Drawing.Size(248, 42)
        Me.LabelLabel_profile_tel.TabIndex = 34
        Me.LabelLabel_profile_tel.Text = "Label5"
        '
        'Label_profile_company
        '
        Me.Label_profile_company.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_profile_company.Location = New System.Drawing.Point(9, 17)
        Me.Label_profile_company.Name = "Label_profile_company"
        Me.Label_profile_company.Size = New System.Drawing.Size(185, 60)
        Me.Label_profile_company.TabIndex = 33
        Me.Label_profile_company.Text = "Label3"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.ProgressBar11)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(337, 262)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(616, 80)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Preparing Dataserver......."
        Me.GroupBox1.Visible = False
        '
        'ProgressBar11
        '
        Me.ProgressBar11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar11.Location = New System.Drawing.Point(0, 1)
        Me.ProgressBar11.Name = "ProgressBar11"
        Me.ProgressBar11.Size = New System.Drawing.Size(575, 23)
        Me.ProgressBar11.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(23, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(575, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Preparing Dataserver, ... Please wait"
        '
        'GroupBox_simple
        '
        Me.GroupBox_simple.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_simple.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox_simple.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox_simple.Controls.Add(Me.Button75)
        Me.GroupBox_simple.Controls.Add(Me.Button74)
        Me.GroupBox_simple.Controls.Add(Me.Bt_items_new)
        Me.GroupBox_simple.Controls.Add(Me.Button67)
        Me.GroupBox_simple.Controls.Add(Me.Button56)
        Me.GroupBox_simple.Controls.Add(Me.CheckBox_isstart)
        Me.GroupBox_simple.Controls.Add(Me.Button_PrintBarcodes)
        Me.GroupBox_simple.Controls.Add(Me.GroupBox2)
        Me.GroupBox_simple.Controls.Add(Me.Bt_Simple_Purchase_Credit)
        Me.GroupBox_simple.Controls.Add(Me.Button_vat)
        Me.GroupBox_simple.Controls.Add(Me.Button51)
        Me.GroupBox_simple.Controls.Add(Me.Button18)
        Me.GroupBox_simple.Controls.Add(Me.Button23)
        Me.GroupBox_simple.Controls.Add(Me.Button24)
        Me.GroupBox_simple.Controls.Add(Me.PictureBox2)
        Me.GroupBox_simple.Controls.Add(Me.Button25)
        Me.GroupBox_simple.Controls.Add(Me.LinkLabel1)
        Me.GroupBox_simple.Controls.Add(Me.Button29)
        Me.GroupBox_simple.Controls.Add(Me.Button31)
        Me.GroupBox_simple.Controls.Add(Me.Button32)
        Me.GroupBox_simple.Controls.Add(Me.Button33)
        Me.GroupBox_simple.Controls.Add(Me.Button35)
        Me.GroupBox_simple.Controls.Add(Me.Button36)
        Me.GroupBox_simple.Location = New System.Drawing.Point(7, 119)
        Me.GroupBox_simple.Name = "GroupBox_simple"
        Me.GroupBox_simple.Size = New System.Drawing.Size(1261, 669)
        Me.GroupBox_simple.TabIndex = 1008
        Me.GroupBox_simple.TabStop = False
        Me.GroupBox_simple.Text = "Simple"
        Me.GroupBox_simple.Visible = False
        '
        'Button75
        '
        Me.Button75.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button75.Image = My.Resources.Resources.DeskotpSalesOffice_32_32
        Me.Button75.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button75.Location = New System.Drawing.Point(1013, 293)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(109, 57)
        Me.Button75.TabIndex = 1021
        Me.Button75.Text = "Sales of Items"
        Me.Button75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button75.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button74.Image = My.Resources.Resources.DeskotpSalesOffice_32_32
        Me.Button74.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button74.Location = New System.Drawing.Point(1130, 293)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(110, 57)
        Me.Button74.TabIndex = 1020
        Me.Button74.Text = "INVOICES PROFITS"
        Me.Button74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button74.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Bt_items_new
        '
        Me.Bt_items_new.Image = My.Resources.Resources.ABSTRCT1
        Me.Bt_items_new.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_items_new.Location = New System.Drawing.Point(25, 162)
        Me.Bt_items_new.Name = "Bt_items_new"
        Me.Bt_items_new.Size = New System.Drawing.Size(143, 57)
        Me.Bt_items_new.TabIndex = 1019
        Me.Bt_items_new.Text = "New Item"
        Me.Bt_items_new.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_items_new.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Bt_items_new.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Image = My.Resources.Resources.Custom_Icon_Design_Flatastic_4_Inventory_maintenance
        Me.Button67.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button67.Location = New System.Drawing.Point(23, 288)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(231, 57)
        Me.Button67.TabIndex = 1018
        Me.Button67.Text = "Stores   انبارها "
        Me.Button67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button67.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Image = My.Resources.Resources.Ali_Co_06039
        Me.Button56.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button56.Location = New System.Drawing.Point(272, 164)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(231, 57)
        Me.Button56.TabIndex = 1017
        Me.Button56.Text = "Expense Entry"
        Me.Button56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button56.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button56.UseVisualStyleBackColor = True
        '
        'CheckBox_isstart
        '
        Me.CheckBox_isstart.AutoSize = True
        Me.CheckBox_isstart.Location = New System.Drawing.Point(601, 90)
        Me.CheckBox_isstart.Name = "CheckBox_isstart"
        Me.CheckBox_isstart.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox_isstart.TabIndex = 1016
        Me.CheckBox_isstart.Text = "CheckBox1"
        Me.CheckBox_isstart.UseVisualStyleBackColor = True
        Me.CheckBox_isstart.Visible = False
        '
        'Button_PrintBarcodes
        '
        Me.Button_PrintBarcodes.Image = My.Resources.Resources.barcode
        Me.Button_PrintBarcodes.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_PrintBarcodes.Location = New System.Drawing.Point(23, 353)
        Me.Button_PrintBarcodes.Name = "Button_PrintBarcodes"
        Me.Button_PrintBarcodes.Size = New System.Drawing.Size(231, 57)
        Me.Button_PrintBarcodes.TabIndex = 1015
        Me.Button_PrintBarcodes.Text = "PRINT BARCODES"
        Me.Button_PrintBarcodes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_PrintBarcodes.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button_PrintBarcodes.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TextBox_Qprint)
        Me.GroupBox2.Controls.Add(Me.Button_Qprint)
        Me.GroupBox2.Location = New System.Drawing.Point(1010, 438)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(232, 74)
        Me.GroupBox2.TabIndex = 1013
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Quick Invoice print"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Invoice No:"
        '
        'TextBox_Qprint
        '
        Me.TextBox_Qprint.Location = New System.Drawing.Point(14, 44)
        Me.TextBox_Qprint.Name = "TextBox_Qprint"
        Me.TextBox_Qprint.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Qprint.TabIndex = 1
        Me.TextBox_Qprint.Text = "0"
        '
        'Button_Qprint
        '
        Me.Button_Qprint.Location = New System.Drawing.Point(120, 43)
        Me.Button_Qprint.Name = "Button_Qprint"
        Me.Button_Qprint.Size = New System.Drawing.Size(102, 23)
        Me.Button_Qprint.TabIndex = 0
        Me.Button_Qprint.Text = "Print"
        Me.Button_Qprint.UseVisualStyleBackColor = True
        '
        'Bt_Simple_Purchase_Credit
        '
        Me.Bt_Simple_Purchase_Credit.Image = My.Resources.Resources.in_stock_icon
        Me.Bt_Simple_Purchase_Credit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_Simple_Purchase_Credit.Location = New System.Drawing.Point(272, 36)
        Me.Bt_Simple_Purchase_Credit.Name = "Bt_Simple_Purchase_Credit"
        Me.Bt_Simple_Purchase_Credit.Size = New System.Drawing.Size(116, 57)
        Me.Bt_Simple_Purchase_Credit.TabIndex = 1012
        Me.Bt_Simple_Purchase_Credit.Text = "Purchase on Credit"
        Me.Bt_Simple_Purchase_Credit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_Simple_Purchase_Credit.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Bt_Simple_Purchase_Credit.UseVisualStyleBackColor = True
        '
        'Button_vat
        '
        Me.Button_vat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_vat.Image = My.Resources.Resources.info_invoice
        Me.Button_vat.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_vat.Location = New System.Drawing.Point(1010, 359)
        Me.Button_vat.Name = "Button_vat"
        Me.Button_vat.Size = New System.Drawing.Size(232, 57)
        Me.Button_vat.TabIndex = 1011
        Me.Button_vat.Text = "VAT Report"
        Me.Button_vat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_vat.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button_vat.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button51.Image = My.Resources.Resources.Dock___áFinder___alt
        Me.Button51.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button51.Location = New System.Drawing.Point(1125, 36)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(115, 57)
        Me.Button51.TabIndex = 1010
        Me.Button51.Text = "Vendors"
        Me.Button51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button51.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Image = My.Resources.Resources.in_stock_icon
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button18.Location = New System.Drawing.Point(394, 36)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(109, 57)
        Me.Button18.TabIndex = 1009
        Me.Button18.Text = "Purchase on Cash"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Image = My.Resources.Resources.shopping_cart_accept_icon
        Me.Button23.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button23.Location = New System.Drawing.Point(23, 36)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(231, 57)
        Me.Button23.TabIndex = 1005
        Me.Button23.Text = "INVOICE"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Image = My.Resources.Resources.Ali_Co_06132
        Me.Button24.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button24.Location = New System.Drawing.Point(23, 225)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(231, 57)
        Me.Button24.TabIndex = 1003
        Me.Button24.Text = "Beginning Inventory"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button24.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.logo_igreen_02
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Location = New System.Drawing.Point(1010, 569)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(230, 94)
        Me.PictureBox2.TabIndex = 1002
        Me.PictureBox2.TabStop = False
        '
        'Button25
        '
        Me.Button25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button25.Image = My.Resources.Resources.Ali_Co_06013
        Me.Button25.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button25.Location = New System.Drawing.Point(1010, 164)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(231, 57)
        Me.Button25.TabIndex = 1001
        Me.Button25.Text = "Cash Flow Report"
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button25.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button25.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkVisited = True
        Me.LinkLabel1.Location = New System.Drawing.Point(20, 648)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(687, 18)
        Me.LinkLabel1.TabIndex = 1000
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Trial Version !!,  Please Click here to register it"
        '
        'Button29
        '
        Me.Button29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button29.Image = My.Resources.Resources.Custom_Icon_Design_Flatastic_4_Inventory_maintenance
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button29.Location = New System.Drawing.Point(1010, 228)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(232, 57)
        Me.Button29.TabIndex = 27
        Me.Button29.Text = "Inventory Report"
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Image = My.Resources.Resources.cash2
        Me.Button31.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button31.Location = New System.Drawing.Point(23, 100)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(231, 57)
        Me.Button31.TabIndex = 24
        Me.Button31.Text = "Cash Receipt"
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button31.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button32.Image = My.Resources.Resources.voucher1
        Me.Button32.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button32.Location = New System.Drawing.Point(1010, 100)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(231, 57)
        Me.Button32.TabIndex = 23
        Me.Button32.Text = "Statment of Accounts"
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button32.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Image = My.Resources.Resources.bundle
        Me.Button33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button33.Location = New System.Drawing.Point(272, 100)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(231, 57)
        Me.Button33.TabIndex = 22
        Me.Button33.Text = "Cash Payment"
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button33.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Transparent
        Me.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button35.Image = My.Resources.Resources.Ali_Co_06134
        Me.Button35.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button35.Location = New System.Drawing.Point(175, 162)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(77, 57)
        Me.Button35.TabIndex = 18
        Me.Button35.Text = "list"
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button35.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button36.Image = My.Resources.Resources.icon_clients
        Me.Button36.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button36.Location = New System.Drawing.Point(1010, 36)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(109, 57)
        Me.Button36.TabIndex = 19
        Me.Button36.Text = "Customers"
        Me.Button36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button36.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button36.UseVisualStyleBackColor = True
        '
        'ComboBox_DashboardView
        '
        Me.ComboBox_DashboardView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_DashboardView.FormattingEnabled = True
        Me.ComboBox_DashboardView.Items.AddRange(New Object() {"EASY", "MOBILE SHOP", "AIR AGENCY", "ADVANCED", "Hostel", "SIMPLE", "Warehousing"})
        Me.ComboBox_DashboardView.Location = New System.Drawing.Point(970, 41)
        Me.ComboBox_DashboardView.Name = "ComboBox_DashboardView"
        Me.ComboBox_DashboardView.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox_DashboardView.TabIndex = 1009
        Me.ComboBox_DashboardView.Text = "---"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(876, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 13)
        Me.Label7.TabIndex = 1010
        Me.Label7.Text = "Dashboard View:"
        '
        'GroupBox_Mobile
        '
        Me.GroupBox_Mobile.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Mobile.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox_Mobile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox_Mobile.Controls.Add(Me.Button53)
        Me.GroupBox_Mobile.Controls.Add(Me.Button15)
        Me.GroupBox_Mobile.Controls.Add(Me.Button16)
        Me.GroupBox_Mobile.Controls.Add(Me.Button17)
        Me.GroupBox_Mobile.Controls.Add(Me.Button19)
        Me.GroupBox_Mobile.Controls.Add(Me.Button20)
        Me.GroupBox_Mobile.Controls.Add(Me.Button21)
        Me.GroupBox_Mobile.Controls.Add(Me.Button26)
        Me.GroupBox_Mobile.Controls.Add(Me.Button30)
        Me.GroupBox_Mobile.Controls.Add(Me.Button34)
        Me.GroupBox_Mobile.Controls.Add(Me.PictureBox6)
        Me.GroupBox_Mobile.Controls.Add(Me.Button37)
        Me.GroupBox_Mobile.Controls.Add(Me.Button41)
        Me.GroupBox_Mobile.Controls.Add(Me.Button42)
        Me.GroupBox_Mobile.Controls.Add(Me.Button43)
        Me.GroupBox_Mobile.Controls.Add(Me.Button44)
        Me.GroupBox_Mobile.Controls.Add(Me.Button45)
        Me.GroupBox_Mobile.Controls.Add(Me.Button46)
        Me.GroupBox_Mobile.Controls.Add(Me.Button47)
        Me.GroupBox_Mobile.Controls.Add(Me.Button48)
        Me.GroupBox_Mobile.Controls.Add(Me.Button49)
        Me.GroupBox_Mobile.Location = New System.Drawing.Point(57, 197)
        Me.GroupBox_Mobile.Name = "GroupBox_Mobile"
        Me.GroupBox_Mobile.Size = New System.Drawing.Size(1286, 670)
        Me.GroupBox_Mobile.TabIndex = 1012
        Me.GroupBox_Mobile.TabStop = False
        Me.GroupBox_Mobile.Text = "MOBILE"
        Me.GroupBox_Mobile.Visible = False
        '
        'Button53
        '
        Me.Button53.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button53.Image = My.Resources.Resources.Add_record
        Me.Button53.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button53.Location = New System.Drawing.Point(1035, 288)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(232, 57)
        Me.Button53.TabIndex = 1013
        Me.Button53.Text = "VAT Report"
        Me.Button53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button53.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Image = My.Resources.Resources.barcode
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button15.Location = New System.Drawing.Point(749, 225)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(207, 57)
        Me.Button15.TabIndex = 1012
        Me.Button15.Text = "History of IMEI / U Serial No"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.Location = New System.Drawing.Point(1034, 225)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(231, 57)
        Me.Button16.TabIndex = 1011
        Me.Button16.Text = "Sales Persons's Commissions"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Image = My.Resources.Resources.barcode
        Me.Button17.Location = New System.Drawing.Point(749, 162)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(207, 57)
        Me.Button17.TabIndex = 1010
        Me.Button17.Text = "Inventory Report by IMEI"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Image = My.Resources.Resources.in_stock_icon
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button19.Location = New System.Drawing.Point(265, 36)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(231, 57)
        Me.Button19.TabIndex = 1009
        Me.Button19.Text = "Purchase on Cash"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Image = My.Resources.Resources.in_stock_icon
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button20.Location = New System.Drawing.Point(23, 101)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(231, 57)
        Me.Button20.TabIndex = 1008
        Me.Button20.Text = "Sales Return"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Image = My.Resources.Resources.DeskotpSalesOffice_32_32
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button21.Location = New System.Drawing.Point(23, 225)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(231, 57)
        Me.Button21.TabIndex = 1007
        Me.Button21.Text = "INVOICES PROFITS"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Image = My.Resources.Resources.Print
        Me.Button26.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button26.Location = New System.Drawing.Point(265, 162)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(231, 57)
        Me.Button26.TabIndex = 1006
        Me.Button26.Text = "PRINT PRICE LABELS (BARCODES)"
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button26.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Image = My.Resources.Resources.shopping_cart_accept_icon
        Me.Button30.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button30.Location = New System.Drawing.Point(23, 36)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(231, 57)
        Me.Button30.TabIndex = 1005
        Me.Button30.Text = "INVOICE"
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button30.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Image = My.Resources.Resources.Ali_Co_06132
        Me.Button34.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button34.Location = New System.Drawing.Point(265, 225)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(231, 57)
        Me.Button34.TabIndex = 1003
        Me.Button34.Text = "Beginning Inventory"
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button34.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button34.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.logo_igreen_02
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Location = New System.Drawing.Point(1035, 570)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(230, 94)
        Me.PictureBox6.TabIndex = 1002
        Me.PictureBox6.TabStop = False
        '
        'Button37
        '
        Me.Button37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button37.Image = My.Resources.Resources.Ali_Co_06013
        Me.Button37.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button37.Location = New System.Drawing.Point(1034, 162)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(231, 57)
        Me.Button37.TabIndex = 1001
        Me.Button37.Text = "Cash Flow Report"
        Me.Button37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button37.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Image = My.Resources.Resources.Custom_Icon_Design_Flatastic_4_Inventory_maintenance
        Me.Button41.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button41.Location = New System.Drawing.Point(749, 101)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(207, 57)
        Me.Button41.TabIndex = 27
        Me.Button41.Text = "Inventory Report"
        Me.Button41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button41.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Image = My.Resources.Resources.in_stock_icon
        Me.Button42.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button42.Location = New System.Drawing.Point(265, 101)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(231, 57)
        Me.Button42.TabIndex = 26
        Me.Button42.Text = "Purchase on Credit"
        Me.Button42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button42.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Image = My.Resources.Resources.cash2
        Me.Button43.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button43.Location = New System.Drawing.Point(507, 36)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(231, 57)
        Me.Button43.TabIndex = 24
        Me.Button43.Text = "Cash Receipt"
        Me.Button43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button43.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button44.Image = My.Resources.Resources.Dock___áFinder___alt
        Me.Button44.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button44.Location = New System.Drawing.Point(1034, 101)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(231, 57)
        Me.Button44.TabIndex = 23
        Me.Button44.Text = "Statment of Accounts"
        Me.Button44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button44.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Image = My.Resources.Resources.bundle
        Me.Button45.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button45.Location = New System.Drawing.Point(507, 101)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(231, 57)
        Me.Button45.TabIndex = 22
        Me.Button45.Text = "Cash Payment"
        Me.Button45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button45.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Image = My.Resources.Resources.Ali_Co_06039
        Me.Button46.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button46.Location = New System.Drawing.Point(507, 162)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(231, 57)
        Me.Button46.TabIndex = 21
        Me.Button46.Text = "Expense Entry"
        Me.Button46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button46.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Image = My.Resources.Resources.Ali_Co_06134
        Me.Button47.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button47.Location = New System.Drawing.Point(749, 36)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(207, 57)
        Me.Button47.TabIndex = 18
        Me.Button47.Text = "Items"
        Me.Button47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button47.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button48.Image = My.Resources.Resources.icon_clients
        Me.Button48.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button48.Location = New System.Drawing.Point(1034, 36)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(231, 57)
        Me.Button48.TabIndex = 19
        Me.Button48.Text = "Clients (Customers / Vendors)"
        Me.Button48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button48.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Image = My.Resources.Resources.info_invoice
        Me.Button49.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button49.Location = New System.Drawing.Point(23, 162)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(231, 57)
        Me.Button49.TabIndex = 9
        Me.Button49.Text = "Qoutation"
        Me.Button49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button49.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button49.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(297, 428)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox2.TabIndex = 25
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        '
        'ComboBox_language
        '
        Me.ComboBox_language.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_language.FormattingEnabled = True
        Me.ComboBox_language.Location = New System.Drawing.Point(970, 5)
        Me.ComboBox_language.Name = "ComboBox_language"
        Me.ComboBox_language.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox_language.TabIndex = 1018
        Me.ComboBox_language.Text = "---"
        '
        'GroupBox_hostel
        '
        Me.GroupBox_hostel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_hostel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox_hostel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox_hostel.Controls.Add(Me.Button76)
        Me.GroupBox_hostel.Controls.Add(Me.GroupBox1)
        Me.GroupBox_hostel.Controls.Add(Me.Button65)
        Me.GroupBox_hostel.Controls.Add(Me.Button55)
        Me.GroupBox_hostel.Controls.Add(Me.Button61)
        Me.GroupBox_hostel.Controls.Add(Me.Button63)
        Me.GroupBox_hostel.Controls.Add(Me.Button60)
        Me.GroupBox_hostel.Controls.Add(Me.Button59)
        Me.GroupBox_hostel.Controls.Add(Me.Button58)
        Me.GroupBox_hostel.Controls.Add(Me.Button57)
        Me.GroupBox_hostel.Controls.Add(Me.CheckBox1)
        Me.GroupBox_hostel.Controls.Add(Me.Button62)
        Me.GroupBox_hostel.Controls.Add(Me.Button64)
        Me.GroupBox_hostel.Controls.Add(Me.LinkLabel2)
        Me.GroupBox_hostel.Controls.Add(Me.Button68)
        Me.GroupBox_hostel.Controls.Add(Me.Button69)
        Me.GroupBox_hostel.Controls.Add(Me.Button71)
        Me.GroupBox_hostel.Controls.Add(Me.Button72)
        Me.GroupBox_hostel.Controls.Add(Me.PictureBox9)
        Me.GroupBox_hostel.Location = New System.Drawing.Point(0, 134)
        Me.GroupBox_hostel.Name = "GroupBox_hostel"
        Me.GroupBox_hostel.Size = New System.Drawing.Size(1265, 650)
        Me.GroupBox_hostel.TabIndex = 1020
        Me.GroupBox_hostel.TabStop = False
        Me.GroupBox_hostel.Text = "Hostel"
        Me.GroupBox_hostel.Visible = False
        '
        'Button65
        '
        Me.Button65.Image = My.Resources.Resources.tearoff_icon
        Me.Button65.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button65.Location = New System.Drawing.Point(22, 234)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(308, 57)
        Me.Button65.TabIndex = 1024
        Me.Button65.Text = "Exiting of Passengers (No Check Out)"
        Me.Button65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button65.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button55.Image = My.Resources.Resources.Ali_Co_06039
        Me.Button55.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button55.Location = New System.Drawing.Point(934, 303)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(304, 57)
        Me.Button55.TabIndex = 1023
        Me.Button55.Text = "Cash Flow Report"
        Me.Button55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button55.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Image = My.Resources.Resources.Ali_Co_06039
        Me.Button61.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button61.Location = New System.Drawing.Point(498, 234)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(335, 57)
        Me.Button61.TabIndex = 1022
        Me.Button61.Text = "Expense Entry"
        Me.Button61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button61.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Image = My.Resources.Resources.bundle
        Me.Button63.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button63.Location = New System.Drawing.Point(498, 168)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(335, 57)
        Me.Button63.TabIndex = 1021
        Me.Button63.Text = "Cash Payment"
        Me.Button63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button63.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button60.Image = My.Resources.Resources.voucher1
        Me.Button60.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button60.Location = New System.Drawing.Point(934, 234)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(303, 57)
        Me.Button60.TabIndex = 1020
        Me.Button60.Text = "AP  / AR"
        Me.Button60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button60.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button59.Image = My.Resources.Resources.voucher1
        Me.Button59.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button59.Location = New System.Drawing.Point(934, 168)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(303, 57)
        Me.Button59.TabIndex = 1019
        Me.Button59.Text = "All Bookings"
        Me.Button59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button59.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Image = My.Resources.Resources.Ali_Co_06039
        Me.Button58.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button58.Location = New System.Drawing.Point(498, 36)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(335, 57)
        Me.Button58.TabIndex = 1018
        Me.Button58.Text = "Current Passengers"
        Me.Button58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button58.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Image = My.Resources.Resources.icons8_hospital_room_48
        Me.Button57.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button57.Location = New System.Drawing.Point(23, 166)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(307, 57)
        Me.Button57.TabIndex = 1017
        Me.Button57.Text = "BEDS"
        Me.Button57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button57.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button57.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(72, 322)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox1.TabIndex = 1016
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Button62
        '
        Me.Button62.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button62.Image = My.Resources.Resources.Dock___áFinder___alt
        Me.Button62.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button62.Location = New System.Drawing.Point(1097, 36)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(140, 57)
        Me.Button62.TabIndex = 1010
        Me.Button62.Text = "Vendors"
        Me.Button62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button62.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Image = My.Resources.Resources.icons8_booking_48
        Me.Button64.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button64.Location = New System.Drawing.Point(23, 36)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(157, 57)
        Me.Button64.TabIndex = 1005
        Me.Button64.Text = "Book BED"
        Me.Button64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button64.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button64.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.LinkVisited = True
        Me.LinkLabel2.Location = New System.Drawing.Point(20, 629)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(687, 18)
        Me.LinkLabel2.TabIndex = 1000
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Trial Version !!,  Please Click here to register it"
        '
        'Button68
        '
        Me.Button68.Image = My.Resources.Resources.cash2
        Me.Button68.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button68.Location = New System.Drawing.Point(498, 102)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(335, 57)
        Me.Button68.TabIndex = 24
        Me.Button68.Text = "Cash Receipt"
        Me.Button68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button68.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button69.Image = My.Resources.Resources.voucher1
        Me.Button69.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button69.Location = New System.Drawing.Point(934, 102)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(303, 57)
        Me.Button69.TabIndex = 23
        Me.Button69.Text = "Statment of Accounts"
        Me.Button69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button69.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Image = My.Resources.Resources.icons8_studio_floor_plan_48
        Me.Button71.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button71.Location = New System.Drawing.Point(22, 100)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(308, 57)
        Me.Button71.TabIndex = 18
        Me.Button71.Text = "ROOMS"
        Me.Button71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button71.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button72.Image = My.Resources.Resources.icon_clients
        Me.Button72.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button72.Location = New System.Drawing.Point(934, 36)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(157, 57)
        Me.Button72.TabIndex = 19
        Me.Button72.Text = "Customers"
        Me.Button72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button72.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button72.UseVisualStyleBackColor = True
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.Image = My.Resources.Resources.hotel
        Me.PictureBox9.Location = New System.Drawing.Point(772, 205)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(489, 442)
        Me.PictureBox9.TabIndex = 1025
        Me.PictureBox9.TabStop = False
        '
        'GroupBox_easy
        '
        Me.GroupBox_easy.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_easy.BackColor = System.Drawing.Color.FloralWhite
        Me.GroupBox_easy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox_easy.Controls.Add(Me.Label5)
        Me.GroupBox_easy.Controls.Add(Me.PictureBox7)
        Me.GroupBox_easy.Controls.Add(Me.Button80)
        Me.GroupBox_easy.Controls.Add(Me.Button81)
        Me.GroupBox_easy.Controls.Add(Me.Label4)
        Me.GroupBox_easy.Controls.Add(Me.Button84)
        Me.GroupBox_easy.Controls.Add(Me.Button85)
        Me.GroupBox_easy.Controls.Add(Me.Button86)
        Me.GroupBox_easy.Controls.Add(Me.Button89)
        Me.GroupBox_easy.Location = New System.Drawing.Point(748, 388)
        Me.GroupBox_easy.Name = "GroupBox_easy"
        Me.GroupBox_easy.Size = New System.Drawing.Size(1286, 670)
        Me.GroupBox_easy.TabIndex = 1022
        Me.GroupBox_easy.TabStop = False
        Me.GroupBox_easy.Text = "Simple"
        Me.GroupBox_easy.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label5.Location = New System.Drawing.Point(23, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(251, 23)
        Me.Label5.TabIndex = 1003
        Me.Label5.Text = "Easy credit && Debit vouchers"
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.logo_igreen_02
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Location = New System.Drawing.Point(1035, 570)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(230, 94)
        Me.PictureBox7.TabIndex = 1002
        Me.PictureBox7.TabStop = False
        '
        'Button80
        '
        Me.Button80.Image = My.Resources.Resources.voucher1
        Me.Button80.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button80.Location = New System.Drawing.Point(519, 177)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(231, 57)
        Me.Button80.TabIndex = 37
        Me.Button80.Text = "Chat of Accounts"
        Me.Button80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button80.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button80.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.Image = My.Resources.Resources.voucher1
        Me.Button81.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button81.Location = New System.Drawing.Point(519, 101)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(231, 57)
        Me.Button81.TabIndex = 36
        Me.Button81.Text = "Journal Entry"
        Me.Button81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button81.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(524, 225)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(183, 23)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Label6"
        Me.Label4.Visible = False
        '
        'Button84
        '
        Me.Button84.Image = My.Resources.Resources.cash2
        Me.Button84.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button84.Location = New System.Drawing.Point(23, 101)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(231, 57)
        Me.Button84.TabIndex = 24
        Me.Button84.Text = "Credit - Cash Receipt)"
        Me.Button84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button84.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button85.Image = My.Resources.Resources.Dock___áFinder___alt
        Me.Button85.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button85.Location = New System.Drawing.Point(1035, 177)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(231, 57)
        Me.Button85.TabIndex = 23
        Me.Button85.Text = "Statment of Accounts"
        Me.Button85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button85.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.Image = My.Resources.Resources.bundle
        Me.Button86.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button86.Location = New System.Drawing.Point(272, 101)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(231, 57)
        Me.Button86.TabIndex = 22
        Me.Button86.Text = "Debit - Cash Payment"
        Me.Button86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button86.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button89.Image = My.Resources.Resources.icon_clients
        Me.Button89.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button89.Location = New System.Drawing.Point(1035, 101)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(231, 57)
        Me.Button89.TabIndex = 19
        Me.Button89.Text = "Clients (Customers / Vendors)"
        Me.Button89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button89.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button89.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(385, 324)
        Me.ProgressBar1.MarqueeAnimationSpeed = 10
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(579, 34)
        Me.ProgressBar1.TabIndex = 1024
        Me.ProgressBar1.UseWaitCursor = True
        Me.ProgressBar1.Value = 25
        Me.ProgressBar1.Visible = False
        '
        'Label_progress
        '
        Me.Label_progress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_progress.AutoSize = True
        Me.Label_progress.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label_progress.Location = New System.Drawing.Point(652, 332)
        Me.Label_progress.Name = "Label_progress"
        Me.Label_progress.Size = New System.Drawing.Size(39, 19)
        Me.Label_progress.TabIndex = 1025
        Me.Label_progress.Text = "0 %"
        Me.Label_progress.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.logo_english_w
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Location = New System.Drawing.Point(1004, 624)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(257, 90)
        Me.PictureBox5.TabIndex = 1002
        Me.PictureBox5.TabStop = False
        '
        'GroupBox_air
        '
        Me.GroupBox_air.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_air.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox_air.BackgroundImage = My.Resources.Resources.bg_b
        Me.GroupBox_air.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox_air.Controls.Add(Me.Button52)
        Me.GroupBox_air.Controls.Add(Me.Button14)
        Me.GroupBox_air.Controls.Add(Me.Button22)
        Me.GroupBox_air.Controls.Add(Me.Button27)
        Me.GroupBox_air.Controls.Add(Me.Button28)
        Me.GroupBox_air.Controls.Add(Me.Button38)
        Me.GroupBox_air.Controls.Add(Me.Button40)
        Me.GroupBox_air.Controls.Add(Me.Button50)
        Me.GroupBox_air.Controls.Add(Me.PictureBox8)
        Me.GroupBox_air.Controls.Add(Me.Button39)
        Me.GroupBox_air.Controls.Add(Me.air_Button_CashFlow)
        Me.GroupBox_air.Controls.Add(Me.air_Button_ChartOfAccount)
        Me.GroupBox_air.Controls.Add(Me.air_Button_JournalEntry)
        Me.GroupBox_air.Controls.Add(Me.air_Button_StatementOfAccount)
        Me.GroupBox_air.Controls.Add(Me.air_Button_cashPayment)
        Me.GroupBox_air.Controls.Add(Me.Label8)
        Me.GroupBox_air.Controls.Add(Me.air_Button_Expense_entry)
        Me.GroupBox_air.Location = New System.Drawing.Point(263, 105)
        Me.GroupBox_air.Name = "GroupBox_air"
        Me.GroupBox_air.Size = New System.Drawing.Size(1286, 670)
        Me.GroupBox_air.TabIndex = 1014
        Me.GroupBox_air.TabStop = False
        Me.GroupBox_air.Text = "Air Travel"
        Me.GroupBox_air.Visible = False
        '
        'Button52
        '
        Me.Button52.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button52.Image = My.Resources.Resources.Add_record
        Me.Button52.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button52.Location = New System.Drawing.Point(1025, 282)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(232, 57)
        Me.Button52.TabIndex = 1029
        Me.Button52.Text = "VAT Report"
        Me.Button52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button52.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Image = My.Resources.Resources.icon_clients
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button14.Location = New System.Drawing.Point(322, 282)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(231, 57)
        Me.Button14.TabIndex = 1028
        Me.Button14.Text = "Sales Persons"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Image = My.Resources.Resources.passport
        Me.Button22.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button22.Location = New System.Drawing.Point(322, 126)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(231, 57)
        Me.Button22.TabIndex = 1027
        Me.Button22.Text = "PASSPORTS"
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Image = My.Resources.Resources.Ali_Co_06150
        Me.Button27.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button27.Location = New System.Drawing.Point(35, 126)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(231, 57)
        Me.Button27.TabIndex = 1026
        Me.Button27.Text = "TICKETS"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Image = My.Resources.Resources.air
        Me.Button28.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button28.Location = New System.Drawing.Point(322, 206)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(231, 57)
        Me.Button28.TabIndex = 1025
        Me.Button28.Text = "AIR AGENCIES"
        Me.Button28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button28.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Image = My.Resources.Resources.tours
        Me.Button38.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button38.Location = New System.Drawing.Point(35, 204)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(231, 57)
        Me.Button38.TabIndex = 1024
        Me.Button38.Text = "TOURS"
        Me.Button38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button38.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Image = My.Resources.Resources.Dock___áFinder___alt
        Me.Button40.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button40.Location = New System.Drawing.Point(322, 50)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(231, 57)
        Me.Button40.TabIndex = 1023
        Me.Button40.Text = "PASSENGERS"
        Me.Button40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button40.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Image = My.Resources.Resources.voucher1
        Me.Button50.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button50.Location = New System.Drawing.Point(35, 50)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(231, 57)
        Me.Button50.TabIndex = 1022
        Me.Button50.Text = "VISA"
        Me.Button50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button50.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button50.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.logo_igreen_02
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Location = New System.Drawing.Point(1027, 560)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(230, 94)
        Me.PictureBox8.TabIndex = 1002
        Me.PictureBox8.TabStop = False
        '
        'Button39
        '
        Me.Button39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button39.Location = New System.Drawing.Point(1026, 204)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(231, 57)
        Me.Button39.TabIndex = 1011
        Me.Button39.Text = "Sales Persons's Commissions"
        Me.Button39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button39.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button39.UseVisualStyleBackColor = True
        '
        'air_Button_CashFlow
        '
        Me.air_Button_CashFlow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.air_Button_CashFlow.Image = My.Resources.Resources.Ali_Co_06013
        Me.air_Button_CashFlow.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.air_Button_CashFlow.Location = New System.Drawing.Point(1026, 126)
        Me.air_Button_CashFlow.Name = "air_Button_CashFlow"
        Me.air_Button_CashFlow.Size = New System.Drawing.Size(231, 57)
        Me.air_Button_CashFlow.TabIndex = 1001
        Me.air_Button_CashFlow.Text = "Cash Flow Report"
        Me.air_Button_CashFlow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.air_Button_CashFlow.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.air_Button_CashFlow.UseVisualStyleBackColor = True
        '
        'air_Button_ChartOfAccount
        '
        Me.air_Button_ChartOfAccount.Image = My.Resources.Resources.voucher1
        Me.air_Button_ChartOfAccount.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.air_Button_ChartOfAccount.Location = New System.Drawing.Point(627, 50)
        Me.air_Button_ChartOfAccount.Name = "air_Button_ChartOfAccount"
        Me.air_Button_ChartOfAccount.Size = New System.Drawing.Size(231, 57)
        Me.air_Button_ChartOfAccount.TabIndex = 37
        Me.air_Button_ChartOfAccount.Text = "Chat of Accounts"
        Me.air_Button_ChartOfAccount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.air_Button_ChartOfAccount.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.air_Button_ChartOfAccount.UseVisualStyleBackColor = True
        '
        'air_Button_JournalEntry
        '
        Me.air_Button_JournalEntry.Image = My.Resources.Resources.voucher1
        Me.air_Button_JournalEntry.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.air_Button_JournalEntry.Location = New System.Drawing.Point(35, 282)
        Me.air_Button_JournalEntry.Name = "air_Button_JournalEntry"
        Me.air_Button_JournalEntry.Size = New System.Drawing.Size(231, 57)
        Me.air_Button_JournalEntry.TabIndex = 36
        Me.air_Button_JournalEntry.Text = "Journal Entry"
        Me.air_Button_JournalEntry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.air_Button_JournalEntry.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.air_Button_JournalEntry.UseVisualStyleBackColor = True
        '
        'air_Button_StatementOfAccount
        '
        Me.air_Button_StatementOfAccount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.air_Button_StatementOfAccount.Image = My.Resources.Resources.Dock___áFinder___alt
        Me.air_Button_StatementOfAccount.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.air_Button_StatementOfAccount.Location = New System.Drawing.Point(1026, 50)
        Me.air_Button_StatementOfAccount.Name = "air_Button_StatementOfAccount"
        Me.air_Button_StatementOfAccount.Size = New System.Drawing.Size(231, 57)
        Me.air_Button_StatementOfAccount.TabIndex = 23
        Me.air_Button_StatementOfAccount.Text = "Statment of Accounts"
        Me.air_Button_StatementOfAccount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.air_Button_StatementOfAccount.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.air_Button_StatementOfAccount.UseVisualStyleBackColor = True
        '
        'air_Button_cashPayment
        '
        Me.air_Button_cashPayment.Image = My.Resources.Resources.bundle
        Me.air_Button_cashPayment.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.air_Button_cashPayment.Location = New System.Drawing.Point(627, 126)
        Me.air_Button_cashPayment.Name = "air_Button_cashPayment"
        Me.air_Button_cashPayment.Size = New System.Drawing.Size(231, 57)
        Me.air_Button_cashPayment.TabIndex = 22
        Me.air_Button_cashPayment.Text = "Cash Payment"
        Me.air_Button_cashPayment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.air_Button_cashPayment.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.air_Button_cashPayment.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(791, 181)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(183, 23)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Label6"
        Me.Label8.Visible = False
        '
        'air_Button_Expense_entry
        '
        Me.air_Button_Expense_entry.Image = My.Resources.Resources.Ali_Co_06039
        Me.air_Button_Expense_entry.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.air_Button_Expense_entry.Location = New System.Drawing.Point(627, 206)
        Me.air_Button_Expense_entry.Name = "air_Button_Expense_entry"
        Me.air_Button_Expense_entry.Size = New System.Drawing.Size(231, 57)
        Me.air_Button_Expense_entry.TabIndex = 21
        Me.air_Button_Expense_entry.Text = "Expense Entry"
        Me.air_Button_Expense_entry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.air_Button_Expense_entry.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.air_Button_Expense_entry.UseVisualStyleBackColor = True
        '
        'GroupBox_warehousing
        '
        Me.GroupBox_warehousing.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_warehousing.BackgroundImage = My.Resources.Resources.shipping3
        Me.GroupBox_warehousing.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox_warehousing.Controls.Add(Me.Bt_whsng_para)
        Me.GroupBox_warehousing.Controls.Add(Me.Button73)
        Me.GroupBox_warehousing.Controls.Add(Me.Bt_Wh_InventoryReport)
        Me.GroupBox_warehousing.Controls.Add(Me.Button70)
        Me.GroupBox_warehousing.Controls.Add(Me.PictureBox10)
        Me.GroupBox_warehousing.Controls.Add(Me.Button88)
        Me.GroupBox_warehousing.Controls.Add(Me.Button93)
        Me.GroupBox_warehousing.Controls.Add(Me.Button94)
        Me.GroupBox_warehousing.Controls.Add(Me.Button95)
        Me.GroupBox_warehousing.Controls.Add(Me.Button96)
        Me.GroupBox_warehousing.Controls.Add(Me.Button97)
        Me.GroupBox_warehousing.Controls.Add(Me.Button99)
        Me.GroupBox_warehousing.Controls.Add(Me.CheckBox_ReadyToUser)
        Me.GroupBox_warehousing.Controls.Add(Me.Label6)
        Me.GroupBox_warehousing.Location = New System.Drawing.Point(32, 235)
        Me.GroupBox_warehousing.Name = "GroupBox_warehousing"
        Me.GroupBox_warehousing.Size = New System.Drawing.Size(1286, 670)
        Me.GroupBox_warehousing.TabIndex = 1016
        Me.GroupBox_warehousing.TabStop = False
        Me.GroupBox_warehousing.Text = "Warhousing"
        Me.GroupBox_warehousing.Visible = False
        '
        'Bt_whsng_para
        '
        Me.Bt_whsng_para.Image = My.Resources.Resources.iconMaintenance
        Me.Bt_whsng_para.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_whsng_para.Location = New System.Drawing.Point(38, 227)
        Me.Bt_whsng_para.Name = "Bt_whsng_para"
        Me.Bt_whsng_para.Size = New System.Drawing.Size(230, 57)
        Me.Bt_whsng_para.TabIndex = 1018
        Me.Bt_whsng_para.Text = "Warehousing Parameter"
        Me.Bt_whsng_para.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_whsng_para.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Bt_whsng_para.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Image = My.Resources.Resources.in_stock_icon
        Me.Button73.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button73.Location = New System.Drawing.Point(39, 100)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(230, 57)
        Me.Button73.TabIndex = 1017
        Me.Button73.Text = "Warehouse - OUT"
        Me.Button73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button73.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Bt_Wh_InventoryReport
        '
        Me.Bt_Wh_InventoryReport.Image = My.Resources.Resources.Custom_Icon_Design_Flatastic_4_Inventory_maintenance
        Me.Bt_Wh_InventoryReport.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_Wh_InventoryReport.Location = New System.Drawing.Point(38, 163)
        Me.Bt_Wh_InventoryReport.Name = "Bt_Wh_InventoryReport"
        Me.Bt_Wh_InventoryReport.Size = New System.Drawing.Size(230, 57)
        Me.Bt_Wh_InventoryReport.TabIndex = 1016
        Me.Bt_Wh_InventoryReport.Text = "Warehouse Report"
        Me.Bt_Wh_InventoryReport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_Wh_InventoryReport.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Bt_Wh_InventoryReport.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button70.Image = My.Resources.Resources.Add_record
        Me.Button70.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button70.Location = New System.Drawing.Point(1035, 227)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(232, 57)
        Me.Button70.TabIndex = 1014
        Me.Button70.Text = "VAT Report"
        Me.Button70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button70.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button70.UseVisualStyleBackColor = True
        '
        'PictureBox10
        '
        Me.PictureBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.logo_english_w
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Location = New System.Drawing.Point(1035, 570)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(230, 94)
        Me.PictureBox10.TabIndex = 1002
        Me.PictureBox10.TabStop = False
        '
        'Button88
        '
        Me.Button88.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button88.Image = My.Resources.Resources.Ali_Co_06013
        Me.Button88.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button88.Location = New System.Drawing.Point(1035, 163)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(231, 57)
        Me.Button88.TabIndex = 1001
        Me.Button88.Text = "Cash Flow Report"
        Me.Button88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button88.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button93
        '
        Me.Button93.Image = My.Resources.Resources.in_stock_icon
        Me.Button93.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button93.Location = New System.Drawing.Point(38, 37)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(230, 57)
        Me.Button93.TabIndex = 26
        Me.Button93.Text = "Warehouse - IN"
        Me.Button93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button93.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button93.UseVisualStyleBackColor = True
        '
        'Button94
        '
        Me.Button94.Image = My.Resources.Resources.cash2
        Me.Button94.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button94.Location = New System.Drawing.Point(728, 105)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(231, 57)
        Me.Button94.TabIndex = 24
        Me.Button94.Text = "Cash Receipt"
        Me.Button94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button94.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button95.Image = My.Resources.Resources.Dock___áFinder___alt
        Me.Button95.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button95.Location = New System.Drawing.Point(1035, 99)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(231, 57)
        Me.Button95.TabIndex = 23
        Me.Button95.Text = "Statment of Accounts"
        Me.Button95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button95.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.Image = My.Resources.Resources.bundle
        Me.Button96.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button96.Location = New System.Drawing.Point(728, 42)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(231, 57)
        Me.Button96.TabIndex = 22
        Me.Button96.Text = "Cash Payment"
        Me.Button96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button96.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Button97
        '
        Me.Button97.Image = My.Resources.Resources.Ali_Co_06039
        Me.Button97.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button97.Location = New System.Drawing.Point(728, 171)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(231, 57)
        Me.Button97.TabIndex = 21
        Me.Button97.Text = "Expense Entry"
        Me.Button97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button97.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button97.UseVisualStyleBackColor = True
        '
        'Button99
        '
        Me.Button99.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button99.Image = My.Resources.Resources.icon_clients
        Me.Button99.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button99.Location = New System.Drawing.Point(1035, 37)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(231, 57)
        Me.Button99.TabIndex = 19
        Me.Button99.Text = "Clients (Customers / Vendors)"
        Me.Button99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button99.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button99.UseVisualStyleBackColor = True
        '
        'CheckBox_ReadyToUser
        '
        Me.CheckBox_ReadyToUser.AutoSize = True
        Me.CheckBox_ReadyToUser.Location = New System.Drawing.Point(596, 174)
        Me.CheckBox_ReadyToUser.Name = "CheckBox_ReadyToUser"
        Me.CheckBox_ReadyToUser.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox_ReadyToUser.TabIndex = 25
        Me.CheckBox_ReadyToUser.Text = "CheckBox1"
        Me.CheckBox_ReadyToUser.UseVisualStyleBackColor = True
        Me.CheckBox_ReadyToUser.Visible = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(786, 321)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(183, 23)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Label6"
        Me.Label6.Visible = False
        '
        'Button76
        '
        Me.Button76.Image = My.Resources.Resources.icons8_hospital_room_48
        Me.Button76.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button76.Location = New System.Drawing.Point(186, 35)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(144, 57)
        Me.Button76.TabIndex = 1026
        Me.Button76.Text = "Change BEDS"
        Me.Button76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button76.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button76.UseVisualStyleBackColor = True
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1273, 747)
        Me.Controls.Add(Me.Label_progress)
        Me.Controls.Add(Me.GroupBox_profile)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.ComboBox_language)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label_registered_Version)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBox_DashboardView)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label_update)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Button_prepareDataServer)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GroupBox_hostel)
        Me.Controls.Add(Me.GroupBox_warehousing)
        Me.Controls.Add(Me.GroupBox_simple)
        Me.Controls.Add(Me.GroupBox_airagency)
        Me.Controls.Add(Me.GroupBox_Mobile)
        Me.Controls.Add(Me.GroupBox_easy)
        Me.Controls.Add(Me.GroupBox_air)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDIParent1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "iGreen Accounting"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.GroupBox_airagency.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_profile.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox_simple.ResumeLayout(False)
        Me.GroupBox_simple.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Mobile.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_hostel.ResumeLayout(False)
        Me.GroupBox_hostel.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_easy.ResumeLayout(False)
        Me.GroupBox_easy.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_air.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_warehousing.ResumeLayout(False)
        Me.GroupBox_warehousing.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
