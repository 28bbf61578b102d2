<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_xml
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
        Me.TextBox_password = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tx_database = New System.Windows.Forms.TextBox()
        Me.tx_password = New System.Windows.Forms.TextBox()
        Me.tx_user = New System.Windows.Forms.TextBox()
        Me.tx_server = New System.Windows.Forms.TextBox()
        Me.bt_write = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button_defaultserver2 = New System.Windows.Forms.Button()
        Me.Button_defaultserver = New System.Windows.Forms.Button()
        Me.Bt_Read = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button_default = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.rTx_database = New System.Windows.Forms.TextBox()
        Me.rTx_pass = New System.Windows.Forms.TextBox()
        Me.rTx_user = New System.Windows.Forms.TextBox()
        Me.rTx_server = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox_password
        '
        Me.TextBox_password.Location = New System.Drawing.Point(211, 204)
        Me.TextBox_password.Name = "TextBox_password"
        Me.TextBox_password.Size = New System.Drawing.Size(188, 20)
        Me.TextBox_password.TabIndex = 4
        Me.TextBox_password.Text = "<encryption-key>"
        Me.TextBox_password.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(92, 14)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "encrypt"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(180, 14)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Decrypt"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gold
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tx_database)
        Me.GroupBox1.Controls.Add(Me.tx_password)
        Me.GroupBox1.Controls.Add(Me.tx_user)
        Me.GroupBox1.Controls.Add(Me.tx_server)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 35)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(387, 155)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data Server information"
        '
        'Button4
        '
        Me.Button4.Image = Global.talvovio.My.Resources.Resources.Add_record
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(226, 14)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(115, 23)
        Me.Button4.TabIndex = 19
        Me.Button4.Text = "Load from file"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "DataBase:"
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Password:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "USER:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Sever:"
        '
        'tx_database
        '
        Me.tx_database.Location = New System.Drawing.Point(81, 121)
        Me.tx_database.Name = "tx_database"
        Me.tx_database.Size = New System.Drawing.Size(259, 20)
        Me.tx_database.TabIndex = 3
        Me.tx_database.Visible = False
        '
        'tx_password
        '
        Me.tx_password.Location = New System.Drawing.Point(81, 95)
        Me.tx_password.Name = "tx_password"
        Me.tx_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.tx_password.Size = New System.Drawing.Size(259, 20)
        Me.tx_password.TabIndex = 2
        '
        'tx_user
        '
        Me.tx_user.Location = New System.Drawing.Point(81, 69)
        Me.tx_user.Name = "tx_user"
        Me.tx_user.Size = New System.Drawing.Size(259, 20)
        Me.tx_user.TabIndex = 1
        '
        'tx_server
        '
        Me.tx_server.Location = New System.Drawing.Point(81, 43)
        Me.tx_server.Name = "tx_server"
        Me.tx_server.Size = New System.Drawing.Size(259, 20)
        Me.tx_server.TabIndex = 0
        '
        'bt_write
        '
        Me.bt_write.Image = Global.talvovio.My.Resources.Resources.SAVE
        Me.bt_write.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_write.Location = New System.Drawing.Point(284, 4)
        Me.bt_write.Name = "bt_write"
        Me.bt_write.Size = New System.Drawing.Size(115, 23)
        Me.bt_write.TabIndex = 17
        Me.bt_write.Text = "Save DataServer"
        Me.bt_write.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bt_write.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button_defaultserver2)
        Me.GroupBox2.Controls.Add(Me.Button_defaultserver)
        Me.GroupBox2.Controls.Add(Me.Bt_Read)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Button_default)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.rTx_database)
        Me.GroupBox2.Controls.Add(Me.rTx_pass)
        Me.GroupBox2.Controls.Add(Me.rTx_user)
        Me.GroupBox2.Controls.Add(Me.rTx_server)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 196)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(387, 210)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Read Data Server information"
        '
        'Button_defaultserver2
        '
        Me.Button_defaultserver2.Location = New System.Drawing.Point(109, 178)
        Me.Button_defaultserver2.Name = "Button_defaultserver2"
        Me.Button_defaultserver2.Size = New System.Drawing.Size(95, 23)
        Me.Button_defaultserver2.TabIndex = 18
        Me.Button_defaultserver2.Text = "Default Server 2"
        Me.Button_defaultserver2.UseVisualStyleBackColor = True
        '
        'Button_defaultserver
        '
        Me.Button_defaultserver.Location = New System.Drawing.Point(8, 178)
        Me.Button_defaultserver.Name = "Button_defaultserver"
        Me.Button_defaultserver.Size = New System.Drawing.Size(95, 23)
        Me.Button_defaultserver.TabIndex = 17
        Me.Button_defaultserver.Text = "Default Server 1"
        Me.Button_defaultserver.UseVisualStyleBackColor = True
        '
        'Bt_Read
        '
        Me.Bt_Read.Location = New System.Drawing.Point(211, 178)
        Me.Bt_Read.Name = "Bt_Read"
        Me.Bt_Read.Size = New System.Drawing.Size(130, 23)
        Me.Bt_Read.TabIndex = 16
        Me.Bt_Read.Text = "DataServer Information"
        Me.Bt_Read.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(21, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "DataBase:"
        Me.Label5.Visible = False
        '
        'Button_default
        '
        Me.Button_default.Location = New System.Drawing.Point(11, 152)
        Me.Button_default.Name = "Button_default"
        Me.Button_default.Size = New System.Drawing.Size(75, 23)
        Me.Button_default.TabIndex = 10
        Me.Button_default.Text = "Button1"
        Me.Button_default.UseVisualStyleBackColor = True
        Me.Button_default.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(21, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Password:"
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(21, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "USER:"
        Me.Label7.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(21, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Sever:"
        '
        'rTx_database
        '
        Me.rTx_database.Location = New System.Drawing.Point(82, 125)
        Me.rTx_database.Name = "rTx_database"
        Me.rTx_database.Size = New System.Drawing.Size(259, 20)
        Me.rTx_database.TabIndex = 11
        Me.rTx_database.Visible = False
        '
        'rTx_pass
        '
        Me.rTx_pass.Location = New System.Drawing.Point(82, 99)
        Me.rTx_pass.Name = "rTx_pass"
        Me.rTx_pass.Size = New System.Drawing.Size(259, 20)
        Me.rTx_pass.TabIndex = 10
        Me.rTx_pass.Visible = False
        '
        'rTx_user
        '
        Me.rTx_user.Location = New System.Drawing.Point(82, 73)
        Me.rTx_user.Name = "rTx_user"
        Me.rTx_user.Size = New System.Drawing.Size(259, 20)
        Me.rTx_user.TabIndex = 9
        Me.rTx_user.Visible = False
        '
        'rTx_server
        '
        Me.rTx_server.Location = New System.Drawing.Point(82, 47)
        Me.rTx_server.Name = "rTx_server"
        Me.rTx_server.Size = New System.Drawing.Size(259, 20)
        Me.rTx_server.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(15, 414)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(327, 14)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Adjusting data server is only available in registered versions"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.GroupBox3.Location = New System.Drawing.Point(110, 89)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(249, 250)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "No Access !!"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button1
        '
        Me.Button1.Image = Global.talvovio.My.Resources.Resources.Ali_Co_06013
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(12, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(115, 23)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Export To file"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form_xml
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(407, 441)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.bt_write)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox_password)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_xml"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DataServer Setup"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_password As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tx_database As System.Windows.Forms.TextBox
    Friend WithEvents tx_password As System.Windows.Forms.TextBox
    Friend WithEvents tx_user As System.Windows.Forms.TextBox
    Friend WithEvents tx_server As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents bt_write As System.Windows.Forms.Button
    Friend WithEvents Bt_Read As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents rTx_database As System.Windows.Forms.TextBox
    Friend WithEvents rTx_pass As System.Windows.Forms.TextBox
    Friend WithEvents rTx_user As System.Windows.Forms.TextBox
    Friend WithEvents rTx_server As System.Windows.Forms.TextBox
    Friend WithEvents Button_default As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_defaultserver As System.Windows.Forms.Button
    Friend WithEvents Button_defaultserver2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
