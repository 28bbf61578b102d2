<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_pos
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
        Me.Tx_pos_name = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Tx_bank_account_debit_pos_name = New System.Windows.Forms.TextBox()
        Me.Tx_bank_account_debit_pos = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Tx_pos_id = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me._Column_Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_DeposittoBankAccount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_DepositToBankAccountName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PoslistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_poslist = New talvovio.DataSet_poslist()
        Me.PoslistTableAdapter = New talvovio.DataSet_poslistTableAdapters.poslistTableAdapter()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.BT_post = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoslistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_poslist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tx_pos_name
        '
        Me.Tx_pos_name.Location = New System.Drawing.Point(85, 42)
        Me.Tx_pos_name.Name = "Tx_pos_name"
        Me.Tx_pos_name.Size = New System.Drawing.Size(208, 20)
        Me.Tx_pos_name.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "POS NAME:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.Tx_pos_id)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Tx_pos_name)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 47)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(533, 149)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "New POS Device"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox5.Controls.Add(Me.Button7)
        Me.GroupBox5.Controls.Add(Me.Tx_bank_account_debit_pos_name)
        Me.GroupBox5.Controls.Add(Me.Tx_bank_account_debit_pos)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Location = New System.Drawing.Point(18, 83)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(491, 55)
        Me.GroupBox5.TabIndex = 1025
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Bank Account of POS (Debit Account)"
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
        'Tx_pos_id
        '
        Me.Tx_pos_id.Location = New System.Drawing.Point(85, 16)
        Me.Tx_pos_id.Name = "Tx_pos_id"
        Me.Tx_pos_id.ReadOnly = True
        Me.Tx_pos_id.Size = New System.Drawing.Size(100, 20)
        Me.Tx_pos_id.TabIndex = 2
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._Column_Id, Me._Column_Name, Me._Column_DeposittoBankAccount, Me._Column_DepositToBankAccountName})
        Me.DataGridView1.DataSource = Me.PoslistBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 206)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(533, 150)
        Me.DataGridView1.TabIndex = 3
        '
        '_Column_Id
        '
        Me._Column_Id.DataPropertyName = "id"
        Me._Column_Id.HeaderText = "#"
        Me._Column_Id.Name = "_Column_Id"
        Me._Column_Id.Width = 30
        '
        '_Column_Name
        '
        Me._Column_Name.DataPropertyName = "name"
        Me._Column_Name.HeaderText = "Name"
        Me._Column_Name.Name = "_Column_Name"
        Me._Column_Name.Width = 150
        '
        '_Column_DeposittoBankAccount
        '
        Me._Column_DeposittoBankAccount.DataPropertyName = "DeposittoBankAccount"
        Me._Column_DeposittoBankAccount.HeaderText = "Bank Account"
        Me._Column_DeposittoBankAccount.Name = "_Column_DeposittoBankAccount"
        '
        '_Column_DepositToBankAccountName
        '
        Me._Column_DepositToBankAccountName.DataPropertyName = "DepositToBankAccountName"
        Me._Column_DepositToBankAccountName.HeaderText = "Bank Name"
        Me._Column_DepositToBankAccountName.Name = "_Column_DepositToBankAccountName"
        Me._Column_DepositToBankAccountName.Width = 250
        '
        'PoslistBindingSource
        '
        Me.PoslistBindingSource.DataMember = "poslist"
        Me.PoslistBindingSource.DataSource = Me.DataSet_poslist
        '
        'DataSet_poslist
        '
        Me.DataSet_poslist.DataSetName = "DataSet_poslist"
        Me.DataSet_poslist.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PoslistTableAdapter
        '
        Me.PoslistTableAdapter.ClearBeforeFill = True
        '
        'Bt_new
        '
        Me.Bt_new.Image = My.Resources.Resources.b092
        Me.Bt_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_new.Location = New System.Drawing.Point(12, 8)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(134, 34)
        Me.Bt_new.TabIndex = 9
        Me.Bt_new.Text = "New POS DEVICE"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'BT_post
        '
        Me.BT_post.Image = My.Resources.Resources.SAVE
        Me.BT_post.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_post.Location = New System.Drawing.Point(405, 8)
        Me.BT_post.Name = "BT_post"
        Me.BT_post.Size = New System.Drawing.Size(140, 34)
        Me.BT_post.TabIndex = 8
        Me.BT_post.Text = "Save"
        Me.BT_post.UseVisualStyleBackColor = True
        '
        'Form_pos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(559, 366)
        Me.Controls.Add(Me.Bt_new)
        Me.Controls.Add(Me.BT_post)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_pos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "List of POS DEVICES"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoslistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_poslist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tx_pos_name As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Tx_pos_id As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_poslist As talvovio.DataSet_poslist
    Friend WithEvents PoslistBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PoslistTableAdapter As talvovio.DataSet_poslistTableAdapters.poslistTableAdapter
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Tx_bank_account_debit_pos_name As System.Windows.Forms.TextBox
    Friend WithEvents Tx_bank_account_debit_pos As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents _Column_Id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_DeposittoBankAccount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_DepositToBankAccountName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bt_new As System.Windows.Forms.Button
    Friend WithEvents BT_post As System.Windows.Forms.Button
End Class
