<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class balanceSheet_form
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TextBox_balance_Assets = New System.Windows.Forms.TextBox()
        Me.TextBox_balance_Capital = New System.Windows.Forms.TextBox()
        Me.TextBox_balance_Liabilities = New System.Windows.Forms.TextBox()
        Me.Assets = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView_assets = New System.Windows.Forms.DataGridView()
        Me.AccountsBindingSource_assets = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_accounts_Assets = New talvovio.DataSet_accounts()
        Me.DataGridView_Liabilities = New System.Windows.Forms.DataGridView()
        Me.AccountsBindingSource_liabilities = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_accounts_liabilities = New talvovio.DataSet_accounts()
        Me.DataGridView_Equity = New System.Windows.Forms.DataGridView()
        Me.AccountsBindingSource_Capital = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_accounts_Capital = New talvovio.DataSet_accounts()
        Me.DataGridView_Income = New System.Windows.Forms.DataGridView()
        Me.AccountsBindingSource_income = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_accounts_Income = New talvovio.DataSet_accounts()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGridView_Expense = New System.Windows.Forms.DataGridView()
        Me.AccountsBindingSource_Expense = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_accounts_Expenses = New talvovio.DataSet_accounts()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_balance_Income = New System.Windows.Forms.TextBox()
        Me.TextBox_balance_Expense = New System.Windows.Forms.TextBox()
        Me.AccountsTableAdapter = New talvovio.DataSet_accountsTableAdapters.accountsTableAdapter()
        Me._column_ID_Assets = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Accname_Assets = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Balance_Assets = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_ID_Income = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Accname_Income = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Balance_Income = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_ID_Capital = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Accname_Capital = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Balance_Capital = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_ID_liabilities = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Accname_Liabilities = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Balance_liabilities = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_ID_Expense = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Accname_Expense = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Balance_Expense = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView_assets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource_assets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_accounts_Assets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Liabilities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource_liabilities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_accounts_liabilities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Equity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource_Capital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_accounts_Capital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Income, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource_income, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_accounts_Income, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Expense, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource_Expense, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_accounts_Expenses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox_balance_Assets
        '
        Me.TextBox_balance_Assets.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_balance_Assets.Location = New System.Drawing.Point(369, 469)
        Me.TextBox_balance_Assets.Name = "TextBox_balance_Assets"
        Me.TextBox_balance_Assets.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_balance_Assets.TabIndex = 1
        Me.TextBox_balance_Assets.Text = "0"
        '
        'TextBox_balance_Capital
        '
        Me.TextBox_balance_Capital.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_balance_Capital.Location = New System.Drawing.Point(879, 479)
        Me.TextBox_balance_Capital.Name = "TextBox_balance_Capital"
        Me.TextBox_balance_Capital.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_balance_Capital.TabIndex = 2
        Me.TextBox_balance_Capital.Text = "0"
        '
        'TextBox_balance_Liabilities
        '
        Me.TextBox_balance_Liabilities.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_balance_Liabilities.Location = New System.Drawing.Point(368, 705)
        Me.TextBox_balance_Liabilities.Name = "TextBox_balance_Liabilities"
        Me.TextBox_balance_Liabilities.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_balance_Liabilities.TabIndex = 5
        Me.TextBox_balance_Liabilities.Text = "0"
        '
        'Assets
        '
        Me.Assets.AutoSize = True
        Me.Assets.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Italic)
        Me.Assets.Location = New System.Drawing.Point(13, 4)
        Me.Assets.Name = "Assets"
        Me.Assets.Size = New System.Drawing.Size(74, 27)
        Me.Assets.TabIndex = 6
        Me.Assets.Text = "Assets"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Italic)
        Me.Label1.Location = New System.Drawing.Point(12, 471)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 27)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Liabilities"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Italic)
        Me.Label2.Location = New System.Drawing.Point(520, 243)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(176, 27)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Equities (Capital)"
        '
        'DataGridView_assets
        '
        Me.DataGridView_assets.AllowUserToAddRows = False
        Me.DataGridView_assets.AutoGenerateColumns = False
        Me.DataGridView_assets.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_assets.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._column_ID_Assets, Me._column_Accname_Assets, Me._column_Balance_Assets})
        Me.DataGridView_assets.DataSource = Me.AccountsBindingSource_assets
        Me.DataGridView_assets.GridColor = System.Drawing.SystemColors.Control
        Me.DataGridView_assets.Location = New System.Drawing.Point(16, 28)
        Me.DataGridView_assets.Name = "DataGridView_assets"
        Me.DataGridView_assets.RowHeadersVisible = False
        Me.DataGridView_assets.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_assets.Size = New System.Drawing.Size(472, 440)
        Me.DataGridView_assets.TabIndex = 9
        '
        'AccountsBindingSource_assets
        '
        Me.AccountsBindingSource_assets.DataMember = "accounts"
        Me.AccountsBindingSource_assets.DataSource = Me.DataSet_accounts_Assets
        '
        'DataSet_accounts_Assets
        '
        Me.DataSet_accounts_Assets.DataSetName = "DataSet_accounts"
        Me.DataSet_accounts_Assets.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView_Liabilities
        '
        Me.DataGridView_Liabilities.AllowUserToAddRows = False
        Me.DataGridView_Liabilities.AutoGenerateColumns = False
        Me.DataGridView_Liabilities.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Liabilities.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._column_ID_liabilities, Me._column_Accname_Liabilities, Me._column_Balance_liabilities})
        Me.DataGridView_Liabilities.DataSource = Me.AccountsBindingSource_liabilities
        Me.DataGridView_Liabilities.Location = New System.Drawing.Point(17, 498)
        Me.DataGridView_Liabilities.Name = "DataGridView_Liabilities"
        Me.DataGridView_Liabilities.RowHeadersVisible = False
        Me.DataGridView_Liabilities.Size = New System.Drawing.Size(471, 206)
        Me.DataGridView_Liabilities.TabIndex = 10
        '
        'AccountsBindingSource_liabilities
        '
        Me.AccountsBindingSource_liabilities.DataMember = "accounts"
        Me.AccountsBindingSource_liabilities.DataSource = Me.DataSet_accounts_liabilities
        '
        'DataSet_accounts_liabilities
        '
        Me.DataSet_accounts_liabilities.DataSetName = "DataSet_accounts"
        Me.DataSet_accounts_liabilities.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView_Equity
        '
        Me.DataGridView_Equity.AllowUserToAddRows = False
        Me.DataGridView_Equity.AutoGenerateColumns = False
        Me.DataGridView_Equity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Equity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._column_ID_Capital, Me._column_Accname_Capital, Me._column_Balance_Capital})
        Me.DataGridView_Equity.DataSource = Me.AccountsBindingSource_Capital
        Me.DataGridView_Equity.Location = New System.Drawing.Point(525, 267)
        Me.DataGridView_Equity.Name = "DataGridView_Equity"
        Me.DataGridView_Equity.RowHeadersVisible = False
        Me.DataGridView_Equity.Size = New System.Drawing.Size(469, 212)
        Me.DataGridView_Equity.TabIndex = 11
        '
        'AccountsBindingSource_Capital
        '
        Me.AccountsBindingSource_Capital.DataMember = "accounts"
        Me.AccountsBindingSource_Capital.DataSource = Me.DataSet_accounts_Capital
        '
        'DataSet_accounts_Capital
        '
        Me.DataSet_accounts_Capital.DataSetName = "DataSet_accounts"
        Me.DataSet_accounts_Capital.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView_Income
        '
        Me.DataGridView_Income.AllowUserToAddRows = False
        Me.DataGridView_Income.AutoGenerateColumns = False
        Me.DataGridView_Income.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Income.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._column_ID_Income, Me._column_Accname_Income, Me._column_Balance_Income})
        Me.DataGridView_Income.DataSource = Me.AccountsBindingSource_income
        Me.DataGridView_Income.Location = New System.Drawing.Point(520, 28)
        Me.DataGridView_Income.Name = "DataGridView_Income"
        Me.DataGridView_Income.RowHeadersVisible = False
        Me.DataGridView_Income.Size = New System.Drawing.Size(474, 206)
        Me.DataGridView_Income.TabIndex = 13
        '
        'AccountsBindingSource_income
        '
        Me.AccountsBindingSource_income.DataMember = "accounts"
        Me.AccountsBindingSource_income.DataSource = Me.DataSet_accounts_Income
        '
        'DataSet_accounts_Income
        '
        Me.DataSet_accounts_Income.DataSetName = "DataSet_accounts"
        Me.DataSet_accounts_Income.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Italic)
        Me.Label3.Location = New System.Drawing.Point(515, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 27)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Income"
        '
        'DataGridView_Expense
        '
        Me.DataGridView_Expense.AllowUserToAddRows = False
        Me.DataGridView_Expense.AutoGenerateColumns = False
        Me.DataGridView_Expense.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Expense.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._column_ID_Expense, Me._column_Accname_Expense, Me._column_Balance_Expense})
        Me.DataGridView_Expense.DataSource = Me.AccountsBindingSource_Expense
        Me.DataGridView_Expense.Location = New System.Drawing.Point(529, 498)
        Me.DataGridView_Expense.Name = "DataGridView_Expense"
        Me.DataGridView_Expense.RowHeadersVisible = False
        Me.DataGridView_Expense.Size = New System.Drawing.Size(465, 206)
        Me.DataGridView_Expense.TabIndex = 15
        '
        'AccountsBindingSource_Expense
        '
        Me.AccountsBindingSource_Expense.DataMember = "accounts"
        Me.AccountsBindingSource_Expense.DataSource = Me.DataSet_accounts_Expenses
        '
        'DataSet_accounts_Expenses
        '
        Me.DataSet_accounts_Expenses.DataSetName = "DataSet_accounts"
        Me.DataSet_accounts_Expenses.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Italic)
        Me.Label4.Location = New System.Drawing.Point(524, 475)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 27)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Expenses"
        '
        'TextBox_balance_Income
        '
        Me.TextBox_balance_Income.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_balance_Income.Location = New System.Drawing.Point(879, 235)
        Me.TextBox_balance_Income.Name = "TextBox_balance_Income"
        Me.TextBox_balance_Income.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_balance_Income.TabIndex = 16
        Me.TextBox_balance_Income.Text = "0"
        '
        'TextBox_balance_Expense
        '
        Me.TextBox_balance_Expense.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_balance_Expense.Location = New System.Drawing.Point(879, 704)
        Me.TextBox_balance_Expense.Name = "TextBox_balance_Expense"
        Me.TextBox_balance_Expense.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_balance_Expense.TabIndex = 17
        Me.TextBox_balance_Expense.Text = "0"
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        '_column_ID_Assets
        '
        Me._column_ID_Assets.DataPropertyName = "id"
        Me._column_ID_Assets.HeaderText = "ID"
        Me._column_ID_Assets.Name = "_column_ID_Assets"
        Me._column_ID_Assets.Width = 75
        '
        '_column_Accname_Assets
        '
        Me._column_Accname_Assets.DataPropertyName = "accname"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._column_Accname_Assets.DefaultCellStyle = DataGridViewCellStyle4
        Me._column_Accname_Assets.HeaderText = "Account Name"
        Me._column_Accname_Assets.Name = "_column_Accname_Assets"
        Me._column_Accname_Assets.Width = 275
        '
        '_column_Balance_Assets
        '
        Me._column_Balance_Assets.DataPropertyName = "Balance_db"
        Me._column_Balance_Assets.HeaderText = "Balance"
        Me._column_Balance_Assets.Name = "_column_Balance_Assets"
        '
        '_column_ID_Income
        '
        Me._column_ID_Income.DataPropertyName = "id"
        Me._column_ID_Income.HeaderText = "ID"
        Me._column_ID_Income.Name = "_column_ID_Income"
        Me._column_ID_Income.Width = 75
        '
        '_column_Accname_Income
        '
        Me._column_Accname_Income.DataPropertyName = "accname"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._column_Accname_Income.DefaultCellStyle = DataGridViewCellStyle5
        Me._column_Accname_Income.HeaderText = "Account Name"
        Me._column_Accname_Income.Name = "_column_Accname_Income"
        Me._column_Accname_Income.Width = 275
        '
        '_column_Balance_Income
        '
        Me._column_Balance_Income.DataPropertyName = "Balance_db"
        Me._column_Balance_Income.HeaderText = "Balance"
        Me._column_Balance_Income.Name = "_column_Balance_Income"
        '
        '_column_ID_Capital
        '
        Me._column_ID_Capital.DataPropertyName = "id"
        Me._column_ID_Capital.HeaderText = "ID"
        Me._column_ID_Capital.Name = "_column_ID_Capital"
        Me._column_ID_Capital.Width = 75
        '
        '_column_Accname_Capital
        '
        Me._column_Accname_Capital.DataPropertyName = "accname"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._column_Accname_Capital.DefaultCellStyle = DataGridViewCellStyle6
        Me._column_Accname_Capital.HeaderText = "Account Name"
        Me._column_Accname_Capital.Name = "_column_Accname_Capital"
        Me._column_Accname_Capital.Width = 275
        '
        '_column_Balance_Capital
        '
        Me._column_Balance_Capital.DataPropertyName = "Balance_db"
        Me._column_Balance_Capital.HeaderText = "Balance"
        Me._column_Balance_Capital.Name = "_column_Balance_Capital"
        '
        '_column_ID_liabilities
        '
        Me._column_ID_liabilities.DataPropertyName = "id"
        Me._column_ID_liabilities.HeaderText = "ID"
        Me._column_ID_liabilities.Name = "_column_ID_liabilities"
        Me._column_ID_liabilities.Width = 75
        '
        '_column_Accname_Liabilities
        '
        Me._column_Accname_Liabilities.DataPropertyName = "accname"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._column_Accname_Liabilities.DefaultCellStyle = DataGridViewCellStyle7
        Me._column_Accname_Liabilities.HeaderText = "Account Name"
        Me._column_Accname_Liabilities.Name = "_column_Accname_Liabilities"
        Me._column_Accname_Liabilities.Width = 275
        '
        '_column_Balance_liabilities
        '
        Me._column_Balance_liabilities.DataPropertyName = "Balance_db"
        Me._column_Balance_liabilities.HeaderText = "Balance"
        Me._column_Balance_liabilities.Name = "_column_Balance_liabilities"
        '
        '_column_ID_Expense
        '
        Me._column_ID_Expense.DataPropertyName = "id"
        Me._column_ID_Expense.HeaderText = "ID"
        Me._column_ID_Expense.Name = "_column_ID_Expense"
        Me._column_ID_Expense.Width = 75
        '
        '_column_Accname_Expense
        '
        Me._column_Accname_Expense.DataPropertyName = "accname"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._column_Accname_Expense.DefaultCellStyle = DataGridViewCellStyle8
        Me._column_Accname_Expense.HeaderText = "Account Name"
        Me._column_Accname_Expense.Name = "_column_Accname_Expense"
        Me._column_Accname_Expense.Width = 275
        '
        '_column_Balance_Expense
        '
        Me._column_Balance_Expense.DataPropertyName = "Balance_db"
        Me._column_Balance_Expense.HeaderText = "Balance"
        Me._column_Balance_Expense.Name = "_column_Balance_Expense"
        '
        'balanceSheet_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 731)
        Me.Controls.Add(Me.TextBox_balance_Expense)
        Me.Controls.Add(Me.TextBox_balance_Income)
        Me.Controls.Add(Me.DataGridView_Expense)
        Me.Controls.Add(Me.DataGridView_Income)
        Me.Controls.Add(Me.DataGridView_Equity)
        Me.Controls.Add(Me.DataGridView_Liabilities)
        Me.Controls.Add(Me.DataGridView_assets)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_balance_Liabilities)
        Me.Controls.Add(Me.TextBox_balance_Capital)
        Me.Controls.Add(Me.TextBox_balance_Assets)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Assets)
        Me.Controls.Add(Me.Label3)
        Me.MaximizeBox = False
        Me.Name = "balanceSheet_form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Balance Sheet"
        CType(Me.DataGridView_assets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource_assets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_accounts_Assets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Liabilities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource_liabilities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_accounts_liabilities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Equity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource_Capital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_accounts_Capital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Income, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource_income, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_accounts_Income, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Expense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource_Expense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_accounts_Expenses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_balance_Assets As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_balance_Capital As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_balance_Liabilities As System.Windows.Forms.TextBox
    Friend WithEvents Assets As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridView_assets As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_accounts_Assets As talvovio.DataSet_accounts
    Friend WithEvents AccountsBindingSource_assets As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsTableAdapter As talvovio.DataSet_accountsTableAdapters.accountsTableAdapter
    Friend WithEvents DataGridView_Liabilities As System.Windows.Forms.DataGridView
    Friend WithEvents AccountsBindingSource_liabilities As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView_Equity As System.Windows.Forms.DataGridView
    Friend WithEvents AccountsBindingSource_Capital As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_accounts_liabilities As talvovio.DataSet_accounts
    Friend WithEvents DataSet_accounts_Capital As talvovio.DataSet_accounts
    Friend WithEvents DataSet_accounts_Income As talvovio.DataSet_accounts
    Friend WithEvents DataSet_accounts_Expenses As talvovio.DataSet_accounts
    Friend WithEvents AccountsBindingSource_income As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsBindingSource_Expense As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView_Income As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridView_Expense As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_balance_Income As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_balance_Expense As System.Windows.Forms.TextBox
    Friend WithEvents _column_ID_Assets As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Accname_Assets As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Balance_Assets As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_ID_liabilities As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Accname_Liabilities As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Balance_liabilities As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_ID_Capital As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Accname_Capital As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Balance_Capital As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_ID_Income As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Accname_Income As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Balance_Income As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_ID_Expense As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Accname_Expense As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Balance_Expense As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
