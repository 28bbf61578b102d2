<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_accounts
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
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.DataSet_accounts = New talvovio.DataSet_accounts()
        Me.AccountsTableAdapter = New talvovio.DataSet_accountsTableAdapters.accountsTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tx_parent_id = New System.Windows.Forms.TextBox()
        Me.Tx_parent_name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Tx_account_id = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tx_account_name = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Tx_description = New System.Windows.Forms.TextBox()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.BT_post = New System.Windows.Forms.Button()
        CType(Me.DataSet_accounts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.HideSelection = False
        Me.TreeView1.Location = New System.Drawing.Point(12, 12)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(360, 460)
        Me.TreeView1.TabIndex = 0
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Tx_parent_id)
        Me.GroupBox1.Controls.Add(Me.Tx_parent_name)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Tx_account_id)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Tx_account_name)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Tx_description)
        Me.GroupBox1.Controls.Add(Me.BT_post)
        Me.GroupBox1.Location = New System.Drawing.Point(384, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 210)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Account"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Group:"
        '
        'Tx_parent_id
        '
        Me.Tx_parent_id.Location = New System.Drawing.Point(85, 21)
        Me.Tx_parent_id.Name = "Tx_parent_id"
        Me.Tx_parent_id.ReadOnly = True
        Me.Tx_parent_id.Size = New System.Drawing.Size(80, 20)
        Me.Tx_parent_id.TabIndex = 1
        Me.Tx_parent_id.Text = "0"
        '
        'Tx_parent_name
        '
        Me.Tx_parent_name.Location = New System.Drawing.Point(171, 21)
        Me.Tx_parent_name.Name = "Tx_parent_name"
        Me.Tx_parent_name.ReadOnly = True
        Me.Tx_parent_name.Size = New System.Drawing.Size(178, 20)
        Me.Tx_parent_name.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Account #:"
        '
        'Tx_account_id
        '
        Me.Tx_account_id.Location = New System.Drawing.Point(85, 47)
        Me.Tx_account_id.Name = "Tx_account_id"
        Me.Tx_account_id.ReadOnly = True
        Me.Tx_account_id.Size = New System.Drawing.Size(80, 20)
        Me.Tx_account_id.TabIndex = 4
        Me.Tx_account_id.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Name:"
        '
        'Tx_account_name
        '
        Me.Tx_account_name.Location = New System.Drawing.Point(85, 73)
        Me.Tx_account_name.Name = "Tx_account_name"
        Me.Tx_account_name.Size = New System.Drawing.Size(264, 20)
        Me.Tx_account_name.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Description:"
        '
        'Tx_description
        '
        Me.Tx_description.Location = New System.Drawing.Point(85, 99)
        Me.Tx_description.Multiline = True
        Me.Tx_description.Name = "Tx_description"
        Me.Tx_description.Size = New System.Drawing.Size(264, 56)
        Me.Tx_description.TabIndex = 8
        '
        'BT_post
        '
        Me.BT_post.Image = My.Resources.Resources.SAVE
        Me.BT_post.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_post.Location = New System.Drawing.Point(229, 161)
        Me.BT_post.Name = "BT_post"
        Me.BT_post.Size = New System.Drawing.Size(120, 40)
        Me.BT_post.TabIndex = 9
        Me.BT_post.Text = "Save"
        Me.BT_post.UseVisualStyleBackColor = True
        '
        'Bt_new
        '
        Me.Bt_new.Image = My.Resources.Resources.b092
        Me.Bt_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_new.Location = New System.Drawing.Point(384, 12)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(160, 38)
        Me.Bt_new.TabIndex = 1
        Me.Bt_new.Text = "New Sub-Account"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'Form_accounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(756, 484)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Bt_new)
        Me.Controls.Add(Me.TreeView1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_accounts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Chart of Accounts"
        CType(Me.DataSet_accounts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents DataSet_accounts As talvovio.DataSet_accounts
    Friend WithEvents AccountsTableAdapter As talvovio.DataSet_accountsTableAdapters.accountsTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tx_parent_id As System.Windows.Forms.TextBox
    Friend WithEvents Tx_parent_name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Tx_account_id As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Tx_account_name As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Tx_description As System.Windows.Forms.TextBox
    Friend WithEvents BT_post As System.Windows.Forms.Button
    Friend WithEvents Bt_new As System.Windows.Forms.Button
End Class
