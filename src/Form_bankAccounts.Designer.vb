<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_bankAccounts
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataSet_accounts = New talvovio.DataSet_accounts()
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountsTableAdapter = New talvovio.DataSet_accountsTableAdapters.accountsTableAdapter()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Tx_bank_account_debit_pos_name = New System.Windows.Forms.TextBox()
        Me.Tx_bank_account_debit_pos = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Tx_account_id = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tx_bank_name = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Tx_account_nu = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Tx_description = New System.Windows.Forms.TextBox()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.BT_post = New System.Windows.Forms.Button()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AcclevelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SelectableDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IsBankDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_accounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.AccnameDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.ParentDataGridViewTextBoxColumn, Me.AcclevelDataGridViewTextBoxColumn, Me.AccTypeDataGridViewTextBoxColumn, Me.SelectableDataGridViewCheckBoxColumn, Me.IsBankDataGridViewCheckBoxColumn})
        Me.DataGridView1.DataSource = Me.AccountsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(25, 222)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(678, 206)
        Me.DataGridView1.TabIndex = 0
        '
        'DataSet_accounts
        '
        Me.DataSet_accounts.DataSetName = "DataSet_accounts"
        Me.DataSet_accounts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AccountsBindingSource
        '
        Me.AccountsBindingSource.DataMember = "accounts"
        Me.AccountsBindingSource.DataSource = Me.DataSet_accounts
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox5.Controls.Add(Me.Button7)
        Me.GroupBox5.Controls.Add(Me.Tx_bank_account_debit_pos_name)
        Me.GroupBox5.Controls.Add(Me.Tx_bank_account_debit_pos)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Location = New System.Drawing.Point(210, 36)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(491, 55)
        Me.GroupBox5.TabIndex = 1026
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Group Account of Bank Accounts"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(158, 23)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(32, 22)
        Me.Button7.TabIndex = 1038
        Me.Button7.Text = "..."
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Tx_bank_account_debit_pos_name
        '
        Me.Tx_bank_account_debit_pos_name.Location = New System.Drawing.Point(294, 23)
        Me.Tx_bank_account_debit_pos_name.Name = "Tx_bank_account_debit_pos_name"
        Me.Tx_bank_account_debit_pos_name.Size = New System.Drawing.Size(185, 20)
        Me.Tx_bank_account_debit_pos_name.TabIndex = 1
        Me.Tx_bank_account_debit_pos_name.Text = "Regular Bank account"
        '
        'Tx_bank_account_debit_pos
        '
        Me.Tx_bank_account_debit_pos.Location = New System.Drawing.Point(71, 24)
        Me.Tx_bank_account_debit_pos.Name = "Tx_bank_account_debit_pos"
        Me.Tx_bank_account_debit_pos.Size = New System.Drawing.Size(86, 20)
        Me.Tx_bank_account_debit_pos.TabIndex = 0
        Me.Tx_bank_account_debit_pos.Text = "10200"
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
        Me.Label51.Location = New System.Drawing.Point(208, 26)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(80, 13)
        Me.Label51.TabIndex = 86
        Me.Label51.Text = "Account Name:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.BT_post)
        Me.GroupBox1.Controls.Add(Me.Tx_description)
        Me.GroupBox1.Controls.Add(Me.Tx_account_nu)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Tx_account_id)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Tx_bank_name)
        Me.GroupBox1.Location = New System.Drawing.Point(25, 93)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(676, 123)
        Me.GroupBox1.TabIndex = 1027
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "New Bank Account"
        '
        'Tx_account_id
        '
        Me.Tx_account_id.Location = New System.Drawing.Point(417, 12)
        Me.Tx_account_id.Name = "Tx_account_id"
        Me.Tx_account_id.ReadOnly = True
        Me.Tx_account_id.Size = New System.Drawing.Size(100, 20)
        Me.Tx_account_id.TabIndex = 2
        Me.Tx_account_id.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Bank Name:"
        '
        'Tx_bank_name
        '
        Me.Tx_bank_name.Location = New System.Drawing.Point(85, 42)
        Me.Tx_bank_name.Name = "Tx_bank_name"
        Me.Tx_bank_name.Size = New System.Drawing.Size(208, 20)
        Me.Tx_bank_name.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Account No:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(389, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "ID:"
        '
        'Tx_account_nu
        '
        Me.Tx_account_nu.Location = New System.Drawing.Point(85, 16)
        Me.Tx_account_nu.Name = "Tx_account_nu"
        Me.Tx_account_nu.Size = New System.Drawing.Size(208, 20)
        Me.Tx_account_nu.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Description:"
        '
        'Tx_description
        '
        Me.Tx_description.Location = New System.Drawing.Point(85, 69)
        Me.Tx_description.Multiline = True
        Me.Tx_description.Name = "Tx_description"
        Me.Tx_description.Size = New System.Drawing.Size(432, 40)
        Me.Tx_description.TabIndex = 6
        '
        'Bt_new
        '
        Me.Bt_new.Image = My.Resources.Resources.b092
        Me.Bt_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_new.Location = New System.Drawing.Point(25, 34)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(134, 34)
        Me.Bt_new.TabIndex = 1029
        Me.Bt_new.Text = "New Bank Account"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'BT_post
        '
        Me.BT_post.Image = My.Resources.Resources.SAVE
        Me.BT_post.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_post.Location = New System.Drawing.Point(534, 69)
        Me.BT_post.Name = "BT_post"
        Me.BT_post.Size = New System.Drawing.Size(140, 40)
        Me.BT_post.TabIndex = 1028
        Me.BT_post.Text = "Save"
        Me.BT_post.UseVisualStyleBackColor = True
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        '
        'AccnameDataGridViewTextBoxColumn
        '
        Me.AccnameDataGridViewTextBoxColumn.DataPropertyName = "accname"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AccnameDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.AccnameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.AccnameDataGridViewTextBoxColumn.Name = "AccnameDataGridViewTextBoxColumn"
        Me.AccnameDataGridViewTextBoxColumn.Width = 200
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.Width = 375
        '
        'ParentDataGridViewTextBoxColumn
        '
        Me.ParentDataGridViewTextBoxColumn.DataPropertyName = "parent"
        Me.ParentDataGridViewTextBoxColumn.HeaderText = "parent"
        Me.ParentDataGridViewTextBoxColumn.Name = "ParentDataGridViewTextBoxColumn"
        Me.ParentDataGridViewTextBoxColumn.Visible = False
        '
        'AcclevelDataGridViewTextBoxColumn
        '
        Me.AcclevelDataGridViewTextBoxColumn.DataPropertyName = "acclevel"
        Me.AcclevelDataGridViewTextBoxColumn.HeaderText = "acclevel"
        Me.AcclevelDataGridViewTextBoxColumn.Name = "AcclevelDataGridViewTextBoxColumn"
        Me.AcclevelDataGridViewTextBoxColumn.Visible = False
        '
        'AccTypeDataGridViewTextBoxColumn
        '
        Me.AccTypeDataGridViewTextBoxColumn.DataPropertyName = "accType"
        Me.AccTypeDataGridViewTextBoxColumn.HeaderText = "accType"
        Me.AccTypeDataGridViewTextBoxColumn.Name = "AccTypeDataGridViewTextBoxColumn"
        Me.AccTypeDataGridViewTextBoxColumn.Visible = False
        '
        'SelectableDataGridViewCheckBoxColumn
        '
        Me.SelectableDataGridViewCheckBoxColumn.DataPropertyName = "Selectable"
        Me.SelectableDataGridViewCheckBoxColumn.HeaderText = "Selectable"
        Me.SelectableDataGridViewCheckBoxColumn.Name = "SelectableDataGridViewCheckBoxColumn"
        Me.SelectableDataGridViewCheckBoxColumn.Visible = False
        '
        'IsBankDataGridViewCheckBoxColumn
        '
        Me.IsBankDataGridViewCheckBoxColumn.DataPropertyName = "isBank"
        Me.IsBankDataGridViewCheckBoxColumn.HeaderText = "isBank"
        Me.IsBankDataGridViewCheckBoxColumn.Name = "IsBankDataGridViewCheckBoxColumn"
        Me.IsBankDataGridViewCheckBoxColumn.Visible = False
        '
        'Form_bankAccounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(717, 440)
        Me.Controls.Add(Me.Bt_new)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.DataGridView1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_bankAccounts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "List of Bank Accounts"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_accounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_accounts As talvovio.DataSet_accounts
    Friend WithEvents AccountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsTableAdapter As talvovio.DataSet_accountsTableAdapters.accountsTableAdapter
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Tx_bank_account_debit_pos_name As System.Windows.Forms.TextBox
    Friend WithEvents Tx_bank_account_debit_pos As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Tx_description As System.Windows.Forms.TextBox
    Friend WithEvents Tx_account_nu As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tx_account_id As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Tx_bank_name As System.Windows.Forms.TextBox
    Friend WithEvents BT_post As System.Windows.Forms.Button
    Friend WithEvents Bt_new As System.Windows.Forms.Button
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AcclevelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SelectableDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IsBankDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
