<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_acounts_statement
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.voucher_dtlsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_journal = New talvovio.DataSet_journal()
        Me.Tx_CashAccountName = New System.Windows.Forms.TextBox()
        Me.tx_CashID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button_export_xsl = New System.Windows.Forms.Button()
        Me.ComboBox_buyers = New System.Windows.Forms.ComboBox()
        Me.Button_S_Client = New System.Windows.Forms.Button()
        Me.Button_S_chartofAccounts = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button_export = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button_AllDates = New System.Windows.Forms.Button()
        Me.DateTimePicker_from = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker_to = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.yw_rate = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.yw_ComboBox_toCurrency = New System.Windows.Forms.ComboBox()
        Me.yw_ComboBox_from = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me._column_vouchertype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.accountID_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_seeVoucher = New System.Windows.Forms.DataGridViewImageColumn()
        Me._column_PrintVoucher = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column_Signed = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.sortno_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Vdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_VoucherID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_OrgCurency_debit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_OrgCurency_credit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_CurrencyID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_CurrencyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Debit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Credit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_SavedCurrency = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_op_accountID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Op_accountName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_CurrencyRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.accountID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_delete = New System.Windows.Forms.DataGridViewImageColumn()
        Me.VoucherdtlsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TextBox_lastbalance = New System.Windows.Forms.TextBox()
        Me.tx_credit_total = New System.Windows.Forms.TextBox()
        Me.GroupBox_showvouchers = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CheckBox_loaded = New System.Windows.Forms.CheckBox()
        Me.tx_debit_total = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label_lastbalance = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button_statement = New System.Windows.Forms.Button()
        Me.DataSet_accounts1 = New talvovio.DataSet_accounts()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Voucher_dtlsTableAdapter = New talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter()
        Me.Label_balance_Todate = New System.Windows.Forms.Label()
        Me.Label_messages = New System.Windows.Forms.Label()
        CType(Me.voucher_dtlsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherdtlsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.GroupBox_showvouchers.SuspendLayout()
        CType(Me.DataSet_accounts1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'voucher_dtlsBindingSource
        '
        Me.voucher_dtlsBindingSource.DataMember = "voucher_dtls"
        Me.voucher_dtlsBindingSource.DataSource = Me.DataSet_journal
        '
        'DataSet_journal
        '
        Me.DataSet_journal.DataSetName = "DataSet_journal"
        Me.DataSet_journal.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tx_CashAccountName
        '
        Me.Tx_CashAccountName.Location = New System.Drawing.Point(377, 357)
        Me.Tx_CashAccountName.Name = "Tx_CashAccountName"
        Me.Tx_CashAccountName.Size = New System.Drawing.Size(345, 20)
        Me.Tx_CashAccountName.TabIndex = 1
        '
        'tx_CashID
        '
        Me.tx_CashID.Location = New System.Drawing.Point(88, 62)
        Me.tx_CashID.Name = "tx_CashID"
        Me.tx_CashID.Size = New System.Drawing.Size(120, 20)
        Me.tx_CashID.TabIndex = 0
        Me.tx_CashID.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Account #:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.PowderBlue
        Me.GroupBox2.Controls.Add(Me.Button_export_xsl)
        Me.GroupBox2.Controls.Add(Me.ComboBox_buyers)
        Me.GroupBox2.Controls.Add(Me.Button_S_Client)
        Me.GroupBox2.Controls.Add(Me.Button_S_chartofAccounts)
        Me.GroupBox2.Controls.Add(Me.tx_CashID)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Button_export)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Location = New System.Drawing.Point(1, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1200, 94)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select Account"
        '
        'Button_export_xsl
        '
        Me.Button_export_xsl.Enabled = False
        Me.Button_export_xsl.Image = My.Resources.Resources.printer
        Me.Button_export_xsl.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_export_xsl.Location = New System.Drawing.Point(1127, 3)
        Me.Button_export_xsl.Name = "Button_export_xsl"
        Me.Button_export_xsl.Size = New System.Drawing.Size(71, 33)
        Me.Button_export_xsl.TabIndex = 1005
        Me.Button_export_xsl.Text = "Excel"
        Me.Button_export_xsl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_export_xsl.UseVisualStyleBackColor = True
        '
        'ComboBox_buyers
        '
        Me.ComboBox_buyers.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox_buyers.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_buyers.FormattingEnabled = True
        Me.ComboBox_buyers.Location = New System.Drawing.Point(88, 34)
        Me.ComboBox_buyers.Name = "ComboBox_buyers"
        Me.ComboBox_buyers.Size = New System.Drawing.Size(324, 21)
        Me.ComboBox_buyers.TabIndex = 1004
        '
        'Button_S_Client
        '
        Me.Button_S_Client.Location = New System.Drawing.Point(418, 19)
        Me.Button_S_Client.Name = "Button_S_Client"
        Me.Button_S_Client.Size = New System.Drawing.Size(55, 23)
        Me.Button_S_Client.TabIndex = 72
        Me.Button_S_Client.Text = "List"
        Me.Button_S_Client.UseVisualStyleBackColor = True
        Me.Button_S_Client.Visible = False
        '
        'Button_S_chartofAccounts
        '
        Me.Button_S_chartofAccounts.Image = My.Resources.Resources.Ali_Co_06013
        Me.Button_S_chartofAccounts.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_S_chartofAccounts.Location = New System.Drawing.Point(214, 61)
        Me.Button_S_chartofAccounts.Name = "Button_S_chartofAccounts"
        Me.Button_S_chartofAccounts.Size = New System.Drawing.Size(198, 22)
        Me.Button_S_chartofAccounts.TabIndex = 70
        Me.Button_S_chartofAccounts.Text = "Select from chart of accounts"
        Me.Button_S_chartofAccounts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_S_chartofAccounts.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(47, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Name:"
        '
        'Button_export
        '
        Me.Button_export.Enabled = False
        Me.Button_export.Image = My.Resources.Resources.printer
        Me.Button_export.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_export.Location = New System.Drawing.Point(1042, 3)
        Me.Button_export.Name = "Button_export"
        Me.Button_export.Size = New System.Drawing.Size(79, 33)
        Me.Button_export.TabIndex = 24
        Me.Button_export.Text = "PDF"
        Me.Button_export.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_export.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.PowderBlue
        Me.GroupBox1.Controls.Add(Me.Button_AllDates)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker_from)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker_to)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(743, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(293, 84)
        Me.GroupBox1.TabIndex = 1005
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Date Range"
        '
        'Button_AllDates
        '
        Me.Button_AllDates.Image = My.Resources.Resources.voucher1
        Me.Button_AllDates.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_AllDates.Location = New System.Drawing.Point(85, 6)
        Me.Button_AllDates.Name = "Button_AllDates"
        Me.Button_AllDates.Size = New System.Drawing.Size(202, 22)
        Me.Button_AllDates.TabIndex = 1006
        Me.Button_AllDates.Text = "Show All Dates"
        Me.Button_AllDates.UseVisualStyleBackColor = True
        '
        'DateTimePicker_from
        '
        Me.DateTimePicker_from.Location = New System.Drawing.Point(86, 34)
        Me.DateTimePicker_from.Name = "DateTimePicker_from"
        Me.DateTimePicker_from.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker_from.TabIndex = 76
        '
        'DateTimePicker_to
        '
        Me.DateTimePicker_to.Location = New System.Drawing.Point(86, 62)
        Me.DateTimePicker_to.Name = "DateTimePicker_to"
        Me.DateTimePicker_to.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker_to.TabIndex = 77
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "From Date:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(34, 66)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 78
        Me.Label7.Text = "To Date:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Info
        Me.Panel2.Controls.Add(Me.yw_rate)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.yw_ComboBox_toCurrency)
        Me.Panel2.Controls.Add(Me.yw_ComboBox_from)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(517, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(184, 78)
        Me.Panel2.TabIndex = 23
        Me.Panel2.Visible = False
        '
        'yw_rate
        '
        Me.yw_rate.Location = New System.Drawing.Point(18, 28)
        Me.yw_rate.Name = "yw_rate"
        Me.yw_rate.Size = New System.Drawing.Size(66, 20)
        Me.yw_rate.TabIndex = 73
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(28, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Equal to 1"
        '
        'yw_ComboBox_toCurrency
        '
        Me.yw_ComboBox_toCurrency.FormattingEnabled = True
        Me.yw_ComboBox_toCurrency.Location = New System.Drawing.Point(87, 52)
        Me.yw_ComboBox_toCurrency.Name = "yw_ComboBox_toCurrency"
        Me.yw_ComboBox_toCurrency.Size = New System.Drawing.Size(92, 21)
        Me.yw_ComboBox_toCurrency.TabIndex = 23
        '
        'yw_ComboBox_from
        '
        Me.yw_ComboBox_from.FormattingEnabled = True
        Me.yw_ComboBox_from.Location = New System.Drawing.Point(87, 27)
        Me.yw_ComboBox_from.Name = "yw_ComboBox_from"
        Me.yw_ComboBox_from.Size = New System.Drawing.Size(92, 21)
        Me.yw_ComboBox_from.TabIndex = 22
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label6.Location = New System.Drawing.Point(17, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 13)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Check Currency rate:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightYellow
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(216, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 25)
        Me.Panel1.TabIndex = 22
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(113, 2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(83, 21)
        Me.ComboBox1.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(3, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Show amounts in:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._column_vouchertype, Me.accountID_column, Me._column_seeVoucher, Me._column_PrintVoucher, Me.Column_Signed, Me.sortno_column, Me._column_Vdate, Me._column_VoucherID, Me._column_Description, Me._Column_OrgCurency_debit, Me._Column_OrgCurency_credit, Me._column_CurrencyID, Me._column_CurrencyName, Me._column_Debit, Me._column_Credit, Me._column_balance, Me._column_SavedCurrency, Me._column_op_accountID, Me._column_Op_accountName, Me._column_CurrencyRate, Me.accountID, Me.Column_delete})
        Me.DataGridView1.DataSource = Me.VoucherdtlsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(1, 102)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1199, 431)
        Me.DataGridView1.TabIndex = 19
        Me.DataGridView1.VirtualMode = True
        '
        '_column_vouchertype
        '
        Me._column_vouchertype.DataPropertyName = "vouchertype"
        Me._column_vouchertype.HeaderText = "vouchertype"
        Me._column_vouchertype.Name = "_column_vouchertype"
        Me._column_vouchertype.ReadOnly = True
        Me._column_vouchertype.Visible = False
        Me._column_vouchertype.Width = 50
        '
        'accountID_column
        '
        Me.accountID_column.DataPropertyName = "accountID"
        Me.accountID_column.HeaderText = "accountID"
        Me.accountID_column.Name = "accountID_column"
        Me.accountID_column.ReadOnly = True
        Me.accountID_column.Visible = False
        '
        '_column_seeVoucher
        '
        Me._column_seeVoucher.FillWeight = 20.91265!
        Me._column_seeVoucher.HeaderText = "..."
        Me._column_seeVoucher.Image = My.Resources.Resources.tearoff_icon
        Me._column_seeVoucher.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me._column_seeVoucher.Name = "_column_seeVoucher"
        Me._column_seeVoucher.ReadOnly = True
        Me._column_seeVoucher.ToolTipText = "Edit this voucher"
        Me._column_seeVoucher.Width = 25
        '
        '_column_PrintVoucher
        '
        Me._column_PrintVoucher.FillWeight = 20.31259!
        Me._column_PrintVoucher.HeaderText = "..."
        Me._column_PrintVoucher.Image = My.Resources.Resources.printer
        Me._column_PrintVoucher.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me._column_PrintVoucher.Name = "_column_PrintVoucher"
        Me._column_PrintVoucher.ReadOnly = True
        Me._column_PrintVoucher.ToolTipText = "View voucher details"
        Me._column_PrintVoucher.Width = 24
        '
        'Column_Signed
        '
        Me.Column_Signed.FillWeight = 28.19335!
        Me.Column_Signed.HeaderText = ""
        Me.Column_Signed.Name = "Column_Signed"
        Me.Column_Signed.ReadOnly = True
        Me.Column_Signed.Width = 33
        '
        'sortno_column
        '
        Me.sortno_column.DataPropertyName = "sortno"
        Me.sortno_column.HeaderText = "sortno"
        Me.sortno_column.Name = "sortno_column"
        Me.sortno_column.ReadOnly = True
        Me.sortno_column.Visible = False
        Me.sortno_column.Width = 20
        '
        '_column_Vdate
        '
        Me._column_Vdate.DataPropertyName = "vdate"
        Me._column_Vdate.FillWeight = 28.19335!
        Me._column_Vdate.HeaderText = "Date"
        Me._column_Vdate.Name = "_column_Vdate"
        Me._column_Vdate.ReadOnly = True
        Me._column_Vdate.Width = 85
        '
        '_column_VoucherID
        '
        Me._column_VoucherID.DataPropertyName = "voucherid"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._column_VoucherID.DefaultCellStyle = DataGridViewCellStyle1
        Me._column_VoucherID.FillWeight = 28.19335!
        Me._column_VoucherID.HeaderText = "V #"
        Me._column_VoucherID.Name = "_column_VoucherID"
        Me._column_VoucherID.ReadOnly = True
        Me._column_VoucherID.ToolTipText = "Voucher Number"
        Me._column_VoucherID.Width = 75
        '
        '_column_Description
        '
        Me._column_Description.DataPropertyName = "description"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Ivory
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Gray
        Me._column_Description.DefaultCellStyle = DataGridViewCellStyle2
        Me._column_Description.FillWeight = 761.4213!
        Me._column_Description.HeaderText = "Description"
        Me._column_Description.Name = "_column_Description"
        Me._column_Description.ReadOnly = True
        Me._column_Description.Width = 450
        '
        '_Column_OrgCurency_debit
        '
        Me._Column_OrgCurency_debit.DataPropertyName = "OrgCurency_debit"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Linen
        DataGridViewCellStyle3.Format = "N2"
        Me._Column_OrgCurency_debit.DefaultCellStyle = DataGridViewCellStyle3
        Me._Column_OrgCurency_debit.HeaderText = "Debit (Org)"
        Me._Column_OrgCurency_debit.Name = "_Column_OrgCurency_debit"
        Me._Column_OrgCurency_debit.ReadOnly = True
        Me._Column_OrgCurency_debit.ToolTipText = "Orginal Debit amount"
        '
        '_Column_OrgCurency_credit
        '
        Me._Column_OrgCurency_credit.DataPropertyName = "OrgCurency_credit"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Linen
        DataGridViewCellStyle4.Format = "N2"
        Me._Column_OrgCurency_credit.DefaultCellStyle = DataGridViewCellStyle4
        Me._Column_OrgCurency_credit.HeaderText = "Credit (Org)"
        Me._Column_OrgCurency_credit.Name = "_Column_OrgCurency_credit"
        Me._Column_OrgCurency_credit.ReadOnly = True
        Me._Column_OrgCurency_credit.ToolTipText = "Orginal Credit Amount"
        '
        '_column_CurrencyID
        '
        Me._column_CurrencyID.DataPropertyName = "CurrencyID"
        Me._column_CurrencyID.HeaderText = "Crn#"
        Me._column_CurrencyID.Name = "_column_CurrencyID"
        Me._column_CurrencyID.ReadOnly = True
        Me._column_CurrencyID.Visible = False
        Me._column_CurrencyID.Width = 25
        '
        '_column_CurrencyName
        '
        Me._column_CurrencyName.DataPropertyName = "CurrencyName"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._column_CurrencyName.DefaultCellStyle = DataGridViewCellStyle5
        Me._column_CurrencyName.HeaderText = ""
        Me._column_CurrencyName.Name = "_column_CurrencyName"
        Me._column_CurrencyName.ReadOnly = True
        Me._column_CurrencyName.Width = 30
        '
        '_column_Debit
        '
        Me._column_Debit.DataPropertyName = "debit"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me._column_Debit.DefaultCellStyle = DataGridViewCellStyle6
        Me._column_Debit.FillWeight = 28.19335!
        Me._column_Debit.HeaderText = "Debit"
        Me._column_Debit.Name = "_column_Debit"
        Me._column_Debit.ReadOnly = True
        Me._column_Debit.ToolTipText = "Debit amount in selected currency"
        '
        '_column_Credit
        '
        Me._column_Credit.DataPropertyName = "credit"
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me._column_Credit.DefaultCellStyle = DataGridViewCellStyle7
        Me._column_Credit.FillWeight = 28.19335!
        Me._column_Credit.HeaderText = "Credit"
        Me._column_Credit.Name = "_column_Credit"
        Me._column_Credit.ReadOnly = True
        Me._column_Credit.ToolTipText = "Debit amount in selected currency"
        '
        '_column_balance
        '
        Me._column_balance.DataPropertyName = "balance"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me._column_balance.DefaultCellStyle = DataGridViewCellStyle8
        Me._column_balance.FillWeight = 28.19335!
        Me._column_balance.HeaderText = "Balance"
        Me._column_balance.Name = "_column_balance"
        Me._column_balance.ReadOnly = True
        Me._column_balance.Width = 120
        '
        '_column_SavedCurrency
        '
        Me._column_SavedCurrency.DataPropertyName = "CurrencyID"
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Linen
        Me._column_SavedCurrency.DefaultCellStyle = DataGridViewCellStyle9
        Me._column_SavedCurrency.HeaderText = "Cur"
        Me._column_SavedCurrency.Name = "_column_SavedCurrency"
        Me._column_SavedCurrency.ReadOnly = True
        Me._column_SavedCurrency.ToolTipText = "Saved Currency"
        Me._column_SavedCurrency.Visible = False
        Me._column_SavedCurrency.Width = 20
        '
        '_column_op_accountID
        '
        Me._column_op_accountID.DataPropertyName = "op_accountID"
        Me._column_op_accountID.HeaderText = "op_accountID"
        Me._column_op_accountID.Name = "_column_op_accountID"
        Me._column_op_accountID.ReadOnly = True
        Me._column_op_accountID.Visible = False
        '
        '_column_Op_accountName
        '
        Me._column_Op_accountName.DataPropertyName = "Op_accountName"
        Me._column_Op_accountName.HeaderText = "Op_accountName"
        Me._column_Op_accountName.Name = "_column_Op_accountName"
        Me._column_Op_accountName.ReadOnly = True
        Me._column_Op_accountName.Visible = False
        '
        '_column_CurrencyRate
        '
        Me._column_CurrencyRate.DataPropertyName = "CurrencyRate"
        Me._column_CurrencyRate.HeaderText = "CurrencyRate"
        Me._column_CurrencyRate.Name = "_column_CurrencyRate"
        Me._column_CurrencyRate.ReadOnly = True
        Me._column_CurrencyRate.Visible = False
        '
        'accountID
        '
        Me.accountID.DataPropertyName = "accountID"
        Me.accountID.HeaderText = "accountID"
        Me.accountID.Name = "accountID"
        Me.accountID.ReadOnly = True
        Me.accountID.Visible = False
        '
        'Column_delete
        '
        Me.Column_delete.FillWeight = 28.19335!
        Me.Column_delete.HeaderText = "X"
        Me.Column_delete.Image = My.Resources.Resources.misc06
        Me.Column_delete.Name = "Column_delete"
        Me.Column_delete.ReadOnly = True
        Me.Column_delete.ToolTipText = "Delete this voucher"
        Me.Column_delete.Width = 34
        '
        'VoucherdtlsBindingSource
        '
        Me.VoucherdtlsBindingSource.DataMember = "voucher_dtls"
        Me.VoucherdtlsBindingSource.DataSource = Me.DataSet_journal
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.SystemColors.Info
        Me.Panel3.Controls.Add(Me.TextBox_lastbalance)
        Me.Panel3.Location = New System.Drawing.Point(833, 529)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(363, 35)
        Me.Panel3.TabIndex = 75
        '
        'TextBox_lastbalance
        '
        Me.TextBox_lastbalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_lastbalance.Location = New System.Drawing.Point(208, 7)
        Me.TextBox_lastbalance.Name = "TextBox_lastbalance"
        Me.TextBox_lastbalance.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_lastbalance.TabIndex = 73
        '
        'tx_credit_total
        '
        Me.tx_credit_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tx_credit_total.Location = New System.Drawing.Point(935, 536)
        Me.tx_credit_total.Name = "tx_credit_total"
        Me.tx_credit_total.Size = New System.Drawing.Size(101, 20)
        Me.tx_credit_total.TabIndex = 1009
        Me.tx_credit_total.Text = "0"
        '
        'GroupBox_showvouchers
        '
        Me.GroupBox_showvouchers.BackColor = System.Drawing.Color.PowderBlue
        Me.GroupBox_showvouchers.Controls.Add(Me.Label8)
        Me.GroupBox_showvouchers.Location = New System.Drawing.Point(307, 183)
        Me.GroupBox_showvouchers.Name = "GroupBox_showvouchers"
        Me.GroupBox_showvouchers.Size = New System.Drawing.Size(462, 55)
        Me.GroupBox_showvouchers.TabIndex = 1006
        Me.GroupBox_showvouchers.TabStop = False
        Me.GroupBox_showvouchers.Text = "Show Voucher ... "
        Me.GroupBox_showvouchers.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(178, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Please wait"
        '
        'CheckBox_loaded
        '
        Me.CheckBox_loaded.AutoSize = True
        Me.CheckBox_loaded.Location = New System.Drawing.Point(124, 381)
        Me.CheckBox_loaded.Name = "CheckBox_loaded"
        Me.CheckBox_loaded.Size = New System.Drawing.Size(108, 17)
        Me.CheckBox_loaded.TabIndex = 1007
        Me.CheckBox_loaded.Text = "CheckBox loaded"
        Me.CheckBox_loaded.UseVisualStyleBackColor = True
        Me.CheckBox_loaded.Visible = False
        '
        'tx_debit_total
        '
        Me.tx_debit_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tx_debit_total.Location = New System.Drawing.Point(839, 536)
        Me.tx_debit_total.Name = "tx_debit_total"
        Me.tx_debit_total.Size = New System.Drawing.Size(94, 20)
        Me.tx_debit_total.TabIndex = 74
        Me.tx_debit_total.Text = "0"
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.Location = New System.Drawing.Point(551, 484)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(94, 20)
        Me.TextBox2.TabIndex = 1008
        '
        'Label_lastbalance
        '
        Me.Label_lastbalance.AutoSize = True
        Me.Label_lastbalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_lastbalance.ForeColor = System.Drawing.Color.Gray
        Me.Label_lastbalance.Location = New System.Drawing.Point(546, 570)
        Me.Label_lastbalance.Name = "Label_lastbalance"
        Me.Label_lastbalance.Size = New System.Drawing.Size(72, 13)
        Me.Label_lastbalance.TabIndex = 1010
        Me.Label_lastbalance.Text = "Please wait"
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet_voucherDetails"
        ReportDataSource1.Value = Me.voucher_dtlsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "talvovio.Report_soa_001.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(-271, 357)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(656, 309)
        Me.ReportViewer1.TabIndex = 1011
        Me.ReportViewer1.Visible = False
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "ID"
        Me.DataGridViewImageColumn1.HeaderText = "Column1"
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.Find
        Me.DataGridViewImageColumn1.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ToolTipText = "View voucher details"
        Me.DataGridViewImageColumn1.Width = 25
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = "..."
        Me.DataGridViewImageColumn2.Image = My.Resources.Resources.tearoff_icon
        Me.DataGridViewImageColumn2.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ToolTipText = "Edit this voucher"
        Me.DataGridViewImageColumn2.Width = 20
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.printer
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(1077, 153)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(156, 33)
        Me.Button1.TabIndex = 1005
        Me.Button1.Text = "close Report"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button_statement
        '
        Me.Button_statement.Image = My.Resources.Resources.info_invoice
        Me.Button_statement.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_statement.Location = New System.Drawing.Point(1042, 44)
        Me.Button_statement.Name = "Button_statement"
        Me.Button_statement.Size = New System.Drawing.Size(156, 56)
        Me.Button_statement.TabIndex = 79
        Me.Button_statement.Text = "Show Statement"
        Me.Button_statement.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_statement.UseVisualStyleBackColor = True
        '
        'DataSet_accounts1
        '
        Me.DataSet_accounts1.DataSetName = "DataSet_accounts"
        Me.DataSet_accounts1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "pdf"
        '
        'Voucher_dtlsTableAdapter
        '
        Me.Voucher_dtlsTableAdapter.ClearBeforeFill = True
        '
        'Label_balance_Todate
        '
        Me.Label_balance_Todate.AutoSize = True
        Me.Label_balance_Todate.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label_balance_Todate.ForeColor = System.Drawing.Color.Red
        Me.Label_balance_Todate.Location = New System.Drawing.Point(420, 70)
        Me.Label_balance_Todate.Name = "Label_balance_Todate"
        Me.Label_balance_Todate.Size = New System.Drawing.Size(42, 13)
        Me.Label_balance_Todate.TabIndex = 1006
        Me.Label_balance_Todate.Text = "Name:"
        '
        'Label_messages
        '
        Me.Label_messages.BackColor = System.Drawing.Color.White
        Me.Label_messages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_messages.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_messages.ForeColor = System.Drawing.Color.Gray
        Me.Label_messages.Location = New System.Drawing.Point(257, 217)
        Me.Label_messages.Name = "Label_messages"
        Me.Label_messages.Size = New System.Drawing.Size(659, 124)
        Me.Label_messages.TabIndex = 22
        Me.Label_messages.Text = "Please wait"
        Me.Label_messages.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_messages.Visible = False
        '
        'Form_acounts_statement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1207, 592)
        Me.Controls.Add(Me.Label_messages)
        Me.Controls.Add(Me.Label_balance_Todate)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.GroupBox_showvouchers)
        Me.Controls.Add(Me.Label_lastbalance)
        Me.Controls.Add(Me.tx_credit_total)
        Me.Controls.Add(Me.tx_debit_total)
        Me.Controls.Add(Me.CheckBox_loaded)
        Me.Controls.Add(Me.Button_statement)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Tx_CashAccountName)
        Me.Controls.Add(Me.TextBox2)
        Me.MaximizeBox = False
        Me.Name = "Form_acounts_statement"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Statement Of Account ( SOA )"
        CType(Me.voucher_dtlsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherdtlsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox_showvouchers.ResumeLayout(False)
        Me.GroupBox_showvouchers.PerformLayout()
        CType(Me.DataSet_accounts1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tx_CashAccountName As System.Windows.Forms.TextBox
    Friend WithEvents tx_CashID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_journal As talvovio.DataSet_journal
    Friend WithEvents VoucherdtlsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Voucher_dtlsTableAdapter As talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button_S_Client As System.Windows.Forms.Button
    Friend WithEvents Button_S_chartofAccounts As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents yw_rate As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents yw_ComboBox_toCurrency As System.Windows.Forms.ComboBox
    Friend WithEvents yw_ComboBox_from As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button_export As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_lastbalance As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker_from As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker_to As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_buyers As System.Windows.Forms.ComboBox
    Friend WithEvents Button_statement As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_showvouchers As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents CheckBox_loaded As System.Windows.Forms.CheckBox
    Friend WithEvents tx_credit_total As System.Windows.Forms.TextBox
    Friend WithEvents tx_debit_total As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_lastbalance As System.Windows.Forms.Label
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents voucher_dtlsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DataSet_accounts1 As talvovio.DataSet_accounts
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button_export_xsl As System.Windows.Forms.Button
    Friend WithEvents Label_balance_Todate As System.Windows.Forms.Label
    Friend WithEvents Label_messages As System.Windows.Forms.Label
    Friend WithEvents Button_AllDates As System.Windows.Forms.Button
    Friend WithEvents _column_vouchertype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents accountID_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_seeVoucher As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents _column_PrintVoucher As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column_Signed As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents sortno_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Vdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_VoucherID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_OrgCurency_debit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_OrgCurency_credit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_CurrencyID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_CurrencyName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Debit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Credit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_SavedCurrency As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_op_accountID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Op_accountName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_CurrencyRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents accountID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_delete As System.Windows.Forms.DataGridViewImageColumn

End Class
