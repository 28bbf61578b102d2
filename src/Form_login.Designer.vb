<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_login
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_UserName = New System.Windows.Forms.TextBox()
        Me.TextBox_password = New System.Windows.Forms.TextBox()
        Me.Bt_login = New System.Windows.Forms.Button()
        Me.Bt_cancel = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label_company = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "User name:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(30, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Password:"
        '
        'TextBox_UserName
        '
        Me.TextBox_UserName.Location = New System.Drawing.Point(110, 55)
        Me.TextBox_UserName.Name = "TextBox_UserName"
        Me.TextBox_UserName.Size = New System.Drawing.Size(180, 20)
        Me.TextBox_UserName.TabIndex = 2
        '
        'TextBox_password
        '
        Me.TextBox_password.Location = New System.Drawing.Point(110, 86)
        Me.TextBox_password.Name = "TextBox_password"
        Me.TextBox_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox_password.Size = New System.Drawing.Size(180, 20)
        Me.TextBox_password.TabIndex = 3
        '
        'Bt_login
        '
        Me.Bt_login.Location = New System.Drawing.Point(110, 122)
        Me.Bt_login.Name = "Bt_login"
        Me.Bt_login.Size = New System.Drawing.Size(85, 27)
        Me.Bt_login.TabIndex = 4
        Me.Bt_login.Text = "Login"
        Me.Bt_login.UseVisualStyleBackColor = True
        '
        'Bt_cancel
        '
        Me.Bt_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Bt_cancel.Location = New System.Drawing.Point(205, 122)
        Me.Bt_cancel.Name = "Bt_cancel"
        Me.Bt_cancel.Size = New System.Drawing.Size(85, 27)
        Me.Bt_cancel.TabIndex = 5
        Me.Bt_cancel.Text = "Cancel"
        Me.Bt_cancel.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(12, 160)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox1.TabIndex = 6
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Label_company
        '
        Me.Label_company.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_company.Location = New System.Drawing.Point(12, 15)
        Me.Label_company.Name = "Label_company"
        Me.Label_company.Size = New System.Drawing.Size(300, 23)
        Me.Label_company.TabIndex = 7
        Me.Label_company.Text = "Login"
        Me.Label_company.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form_login
        '
        Me.AcceptButton = Me.Bt_login
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Bt_cancel
        Me.ClientSize = New System.Drawing.Size(324, 180)
        Me.Controls.Add(Me.Label_company)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Bt_cancel)
        Me.Controls.Add(Me.Bt_login)
        Me.Controls.Add(Me.TextBox_password)
        Me.Controls.Add(Me.TextBox_UserName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_UserName As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_password As System.Windows.Forms.TextBox
    Friend WithEvents Bt_login As System.Windows.Forms.Button
    Friend WithEvents Bt_cancel As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_company As System.Windows.Forms.Label
End Class
