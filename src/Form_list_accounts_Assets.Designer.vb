<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_list_accounts_Assets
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_accounts = New talvovio.DataSet_accounts()
        Me.AccountsTableAdapter = New talvovio.DataSet_accountsTableAdapters.accountsTableAdapter()
        Me._Column_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_accname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_parent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_filter = New System.Windows.Forms.TextBox()
        Me.TextBox_accountID = New System.Windows.Forms.TextBox()
        Me.TextBox_AccountName = New System.Windows.Forms.TextBox()
        Me.Button_select = New System.Windows.Forms.Button()
        Me.CheckBox_selected = New System.Windows.Forms.CheckBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_accounts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._Column_id, Me._Column_accname, Me._Column_parent})
        Me.DataGridView1.DataSource = Me.AccountsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 38)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(460, 330)
        Me.DataGridView1.TabIndex = 1
        '
        'AccountsBindingSource
        '
        Me.AccountsBindingSource.DataMember = "accounts"
        Me.AccountsBindingSource.DataSource = Me.DataSet_accounts
        '
        'DataSet_accounts
        '
        Me.DataSet_accounts.DataSetName = "DataSet_accounts"
        Me.DataSet_accounts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        '_Column_id
        '
        Me._Column_id.DataPropertyName = "id"
        Me._Column_id.HeaderText = "Account #"
        Me._Column_id.Name = "_Column_id"
        Me._Column_id.ReadOnly = True
        '
        '_Column_accname
        '
        Me._Column_accname.DataPropertyName = "accname"
        Me._Column_accname.HeaderText = "Account Name"
        Me._Column_accname.Name = "_Column_accname"
        Me._Column_accname.ReadOnly = True
        Me._Column_accname.Width = 250
        '
        '_Column_parent
        '
        Me._Column_parent.DataPropertyName = "parent"
        Me._Column_parent.HeaderText = "Group"
        Me._Column_parent.Name = "_Column_parent"
        Me._Column_parent.ReadOnly = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Find:"
        '
        'TextBox_filter
        '
        Me.TextBox_filter.Location = New System.Drawing.Point(50, 12)
        Me.TextBox_filter.Name = "TextBox_filter"
        Me.TextBox_filter.Size = New System.Drawing.Size(422, 20)
        Me.TextBox_filter.TabIndex = 0
        '
        'TextBox_accountID
        '
        Me.TextBox_accountID.Location = New System.Drawing.Point(12, 378)
        Me.TextBox_accountID.Name = "TextBox_accountID"
        Me.TextBox_accountID.ReadOnly = True
        Me.TextBox_accountID.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_accountID.TabIndex = 2
        '
        'TextBox_AccountName
        '
        Me.TextBox_AccountName.Location = New System.Drawing.Point(108, 378)
        Me.TextBox_AccountName.Name = "TextBox_AccountName"
        Me.TextBox_AccountName.ReadOnly = True
        Me.TextBox_AccountName.Size = New System.Drawing.Size(250, 20)
        Me.TextBox_AccountName.TabIndex = 3
        '
        'Button_select
        '
        Me.Button_select.Location = New System.Drawing.Point(372, 375)
        Me.Button_select.Name = "Button_select"
        Me.Button_select.Size = New System.Drawing.Size(100, 25)
        Me.Button_select.TabIndex = 4
        Me.Button_select.Text = "Select"
        Me.Button_select.UseVisualStyleBackColor = True
        '
        'CheckBox_selected
        '
        Me.CheckBox_selected.AutoSize = True
        Me.CheckBox_selected.Location = New System.Drawing.Point(12, 406)
        Me.CheckBox_selected.Name = "CheckBox_selected"
        Me.CheckBox_selected.Size = New System.Drawing.Size(68, 17)
        Me.CheckBox_selected.TabIndex = 6
        Me.CheckBox_selected.Text = "selected"
        Me.CheckBox_selected.UseVisualStyleBackColor = True
        Me.CheckBox_selected.Visible = False
        '
        'Form_list_accounts_Assets
        '
        Me.AcceptButton = Me.Button_select
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 411)
        Me.Controls.Add(Me.CheckBox_selected)
        Me.Controls.Add(Me.Button_select)
        Me.Controls.Add(Me.TextBox_AccountName)
        Me.Controls.Add(Me.TextBox_accountID)
        Me.Controls.Add(Me.TextBox_filter)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_list_accounts_Assets"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Cash or Bank Account"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_accounts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents AccountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_accounts As talvovio.DataSet_accounts
    Friend WithEvents AccountsTableAdapter As talvovio.DataSet_accountsTableAdapters.accountsTableAdapter
    Friend WithEvents _Column_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_accname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_parent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_filter As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_accountID As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_AccountName As System.Windows.Forms.TextBox
    Friend WithEvents Button_select As System.Windows.Forms.Button
    Friend WithEvents CheckBox_selected As System.Windows.Forms.CheckBox
End Class
