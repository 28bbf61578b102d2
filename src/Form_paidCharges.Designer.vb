<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_paidCharges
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
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.BT_post = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tx_voucherNo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Tx_RefID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label_account = New System.Windows.Forms.Label()
        Me.tx_accountID = New System.Windows.Forms.TextBox()
        Me.Tx_accountName = New System.Windows.Forms.TextBox()
        Me.Button_account = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tx_CashID = New System.Windows.Forms.TextBox()
        Me.Tx_CashAccountName = New System.Windows.Forms.TextBox()
        Me.Button_cash = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Tx_amount = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tx_comments = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bt_new
        '
        Me.Bt_new.Image = My.Resources.Resources.b092
        Me.Bt_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_new.Location = New System.Drawing.Point(12, 12)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(110, 34)
        Me.Bt_new.TabIndex = 0
        Me.Bt_new.Text = "New"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'BT_post
        '
        Me.BT_post.Image = My.Resources.Resources.SAVE
        Me.BT_post.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_post.Location = New System.Drawing.Point(452, 300)
        Me.BT_post.Name = "BT_post"
        Me.BT_post.Size = New System.Drawing.Size(140, 40)
        Me.BT_post.TabIndex = 2
        Me.BT_post.Text = "Save"
        Me.BT_post.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tx_voucherNo)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Tx_RefID)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Label_account)
        Me.GroupBox1.Controls.Add(Me.tx_accountID)
        Me.GroupBox1.Controls.Add(Me.Tx_accountName)
        Me.GroupBox1.Controls.Add(Me.Button_account)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.tx_CashID)
        Me.GroupBox1.Controls.Add(Me.Tx_CashAccountName)
        Me.GroupBox1.Controls.Add(Me.Button_cash)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Tx_amount)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.tx_comments)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(580, 242)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Expense Entry"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Voucher #:"
        '
        'tx_voucherNo
        '
        Me.tx_voucherNo.Location = New System.Drawing.Point(140, 22)
        Me.tx_voucherNo.Name = "tx_voucherNo"
        Me.tx_voucherNo.ReadOnly = True
        Me.tx_voucherNo.Size = New System.Drawing.Size(80, 20)
        Me.tx_voucherNo.TabIndex = 20
        Me.tx_voucherNo.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(230, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Ref:"
        '
        'Tx_RefID
        '
        Me.Tx_RefID.Location = New System.Drawing.Point(263, 22)
        Me.Tx_RefID.Name = "Tx_RefID"
        Me.Tx_RefID.ReadOnly = True
        Me.Tx_RefID.Size = New System.Drawing.Size(90, 20)
        Me.Tx_RefID.TabIndex = 21
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(365, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Date:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(404, 21)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'Label_account
        '
        Me.Label_account.AutoSize = True
        Me.Label_account.Location = New System.Drawing.Point(10, 58)
        Me.Label_account.Name = "Label_account"
        Me.Label_account.Size = New System.Drawing.Size(85, 13)
        Me.Label_account.TabIndex = 3
        Me.Label_account.Text = "Expense Account:"
        '
        'tx_accountID
        '
        Me.tx_accountID.Location = New System.Drawing.Point(140, 55)
        Me.tx_accountID.Name = "tx_accountID"
        Me.tx_accountID.Size = New System.Drawing.Size(80, 20)
        Me.tx_accountID.TabIndex = 1
        Me.tx_accountID.Text = "0"
        '
        'Tx_accountName
        '
        Me.Tx_accountName.Location = New System.Drawing.Point(263, 55)
        Me.Tx_accountName.Name = "Tx_accountName"
        Me.Tx_accountName.ReadOnly = True
        Me.Tx_accountName.Size = New System.Drawing.Size(301, 20)
        Me.Tx_accountName.TabIndex = 22
        '
        'Button_account
        '
        Me.Button_account.Location = New System.Drawing.Point(224, 54)
        Me.Button_account.Name = "Button_account"
        Me.Button_account.Size = New System.Drawing.Size(32, 22)
        Me.Button_account.TabIndex = 2
        Me.Button_account.Text = "..."
        Me.Button_account.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Cash / Bank Account:"
        '
        'tx_CashID
        '
        Me.tx_CashID.Location = New System.Drawing.Point(140, 88)
        Me.tx_CashID.Name = "tx_CashID"
        Me.tx_CashID.Size = New System.Drawing.Size(80, 20)
        Me.tx_CashID.TabIndex = 3
        Me.tx_CashID.Text = "10100"
        '
        'Tx_CashAccountName
        '
        Me.Tx_CashAccountName.Location = New System.Drawing.Point(263, 88)
        Me.Tx_CashAccountName.Name = "Tx_CashAccountName"
        Me.Tx_CashAccountName.ReadOnly = True
        Me.Tx_CashAccountName.Size = New System.Drawing.Size(301, 20)
        Me.Tx_CashAccountName.TabIndex = 23
        '
        'Button_cash
        '
        Me.Button_cash.Location = New System.Drawing.Point(224, 87)
        Me.Button_cash.Name = "Button_cash"
        Me.Button_cash.Size = New System.Drawing.Size(32, 22)
        Me.Button_cash.TabIndex = 4
        Me.Button_cash.Text = "..."
        Me.Button_cash.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Amount:"
        '
        'Tx_amount
        '
        Me.Tx_amount.Location = New System.Drawing.Point(140, 121)
        Me.Tx_amount.Name = "Tx_amount"
        Me.Tx_amount.Size = New System.Drawing.Size(116, 20)
        Me.Tx_amount.TabIndex = 5
        Me.Tx_amount.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(263, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Currency:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(321, 120)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox1.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 157)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Description:"
        '
        'tx_comments
        '
        Me.tx_comments.Location = New System.Drawing.Point(140, 154)
        Me.tx_comments.Multiline = True
        Me.tx_comments.Name = "tx_comments"
        Me.tx_comments.Size = New System.Drawing.Size(424, 74)
        Me.tx_comments.TabIndex = 7
        '
        'Form_paidCharges
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(604, 352)
        Me.Controls.Add(Me.BT_post)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Bt_new)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_paidCharges"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Expense Entry"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bt_new As System.Windows.Forms.Button
    Friend WithEvents BT_post As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tx_voucherNo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Tx_RefID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label_account As System.Windows.Forms.Label
    Friend WithEvents tx_accountID As System.Windows.Forms.TextBox
    Friend WithEvents Tx_accountName As System.Windows.Forms.TextBox
    Friend WithEvents Button_account As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tx_CashID As System.Windows.Forms.TextBox
    Friend WithEvents Tx_CashAccountName As System.Windows.Forms.TextBox
    Friend WithEvents Button_cash As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Tx_amount As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tx_comments As System.Windows.Forms.TextBox
End Class
