<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_profile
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TX_aboutCompany = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Bt_save = New System.Windows.Forms.Button()
        Me.Bt_RemoveLogo = New System.Windows.Forms.Button()
        Me.Bt_SelectLogo = New System.Windows.Forms.Button()
        Me.PictureBox_logo = New System.Windows.Forms.PictureBox()
        Me.TX_telephone = New System.Windows.Forms.TextBox()
        Me.TX_country = New System.Windows.Forms.TextBox()
        Me.TX_pobox = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TX_town = New System.Windows.Forms.TextBox()
        Me.TX_street = New System.Windows.Forms.TextBox()
        Me.TX_website = New System.Windows.Forms.TextBox()
        Me.TX_email = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TX_faxno = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TX_name = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TX_aboutCompany)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Bt_save)
        Me.GroupBox1.Controls.Add(Me.Bt_RemoveLogo)
        Me.GroupBox1.Controls.Add(Me.Bt_SelectLogo)
        Me.GroupBox1.Controls.Add(Me.PictureBox_logo)
        Me.GroupBox1.Controls.Add(Me.TX_telephone)
        Me.GroupBox1.Controls.Add(Me.TX_country)
        Me.GroupBox1.Controls.Add(Me.TX_pobox)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.TX_town)
        Me.GroupBox1.Controls.Add(Me.TX_street)
        Me.GroupBox1.Controls.Add(Me.TX_website)
        Me.GroupBox1.Controls.Add(Me.TX_email)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TX_faxno)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TX_name)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(853, 373)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Business Information"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 13)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "About Your Company:"
        '
        'TX_aboutCompany
        '
        Me.TX_aboutCompany.Location = New System.Drawing.Point(124, 64)
        Me.TX_aboutCompany.Name = "TX_aboutCompany"
        Me.TX_aboutCompany.Size = New System.Drawing.Size(711, 20)
        Me.TX_aboutCompany.TabIndex = 34
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(90, 267)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "City:"
        '
        'Bt_save
        '
        Me.Bt_save.Image = Global.talvovio.My.Resources.Resources.SAVE
        Me.Bt_save.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_save.Location = New System.Drawing.Point(600, 335)
        Me.Bt_save.Name = "Bt_save"
        Me.Bt_save.Size = New System.Drawing.Size(232, 23)
        Me.Bt_save.TabIndex = 30
        Me.Bt_save.Text = "Save Profile"
        Me.Bt_save.UseVisualStyleBackColor = True
        '
        'Bt_RemoveLogo
        '
        Me.Bt_RemoveLogo.Location = New System.Drawing.Point(738, 264)
        Me.Bt_RemoveLogo.Name = "Bt_RemoveLogo"
        Me.Bt_RemoveLogo.Size = New System.Drawing.Size(94, 23)
        Me.Bt_RemoveLogo.TabIndex = 31
        Me.Bt_RemoveLogo.Text = "Remove logo"
        Me.Bt_RemoveLogo.UseVisualStyleBackColor = True
        '
        'Bt_SelectLogo
        '
        Me.Bt_SelectLogo.Location = New System.Drawing.Point(600, 264)
        Me.Bt_SelectLogo.Name = "Bt_SelectLogo"
        Me.Bt_SelectLogo.Size = New System.Drawing.Size(75, 23)
        Me.Bt_SelectLogo.TabIndex = 32
        Me.Bt_SelectLogo.Text = "Select Logo"
        Me.Bt_SelectLogo.UseVisualStyleBackColor = True
        '
        'PictureBox_logo
        '
        Me.PictureBox_logo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_logo.Location = New System.Drawing.Point(600, 92)
        Me.PictureBox_logo.Name = "PictureBox_logo"
        Me.PictureBox_logo.Size = New System.Drawing.Size(232, 166)
        Me.PictureBox_logo.TabIndex = 31
        Me.PictureBox_logo.TabStop = False
        '
        'TX_telephone
        '
        Me.TX_telephone.Location = New System.Drawing.Point(124, 105)
        Me.TX_telephone.Name = "TX_telephone"
        Me.TX_telephone.Size = New System.Drawing.Size(174, 20)
        Me.TX_telephone.TabIndex = 21
        '
        'TX_country
        '
        Me.TX_country.Location = New System.Drawing.Point(124, 341)
        Me.TX_country.Name = "TX_country"
        Me.TX_country.Size = New System.Drawing.Size(174, 20)
        Me.TX_country.TabIndex = 23
        '
        'TX_pobox
        '
        Me.TX_pobox.Location = New System.Drawing.Point(124, 315)
        Me.TX_pobox.Name = "TX_pobox"
        Me.TX_pobox.Size = New System.Drawing.Size(174, 20)
        Me.TX_pobox.TabIndex = 24
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(320, 110)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 13)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Tel No:"
        '
        'TX_town
        '
        Me.TX_town.Location = New System.Drawing.Point(124, 263)
        Me.TX_town.Name = "TX_town"
        Me.TX_town.Size = New System.Drawing.Size(174, 20)
        Me.TX_town.TabIndex = 25
        '
        'TX_street
        '
        Me.TX_street.Location = New System.Drawing.Point(124, 289)
        Me.TX_street.Name = "TX_street"
        Me.TX_street.Size = New System.Drawing.Size(174, 20)
        Me.TX_street.TabIndex = 26
        '
        'TX_website
        '
        Me.TX_website.Location = New System.Drawing.Point(124, 135)
        Me.TX_website.Name = "TX_website"
        Me.TX_website.Size = New System.Drawing.Size(174, 20)
        Me.TX_website.TabIndex = 27
        '
        'TX_email
        '
        Me.TX_email.Location = New System.Drawing.Point(365, 136)
        Me.TX_email.Name = "TX_email"
        Me.TX_email.Size = New System.Drawing.Size(174, 20)
        Me.TX_email.TabIndex = 28
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(69, 319)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "P.O.Box:"
        '
        'TX_faxno
        '
        Me.TX_faxno.Location = New System.Drawing.Point(365, 106)
        Me.TX_faxno.Name = "TX_faxno"
        Me.TX_faxno.Size = New System.Drawing.Size(174, 20)
        Me.TX_faxno.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(79, 293)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Street:"
        '
        'TX_name
        '
        Me.TX_name.Location = New System.Drawing.Point(124, 29)
        Me.TX_name.Name = "TX_name"
        Me.TX_name.Size = New System.Drawing.Size(174, 20)
        Me.TX_name.TabIndex = 29
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(34, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Company Name:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(63, 109)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Mobile No:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(326, 140)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 13)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = "Email:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(70, 345)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 13)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Country:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(70, 139)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(50, 13)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "Website:"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Form_profile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(888, 399)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_profile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Company Profile"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TX_country As System.Windows.Forms.TextBox
    Friend WithEvents TX_pobox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TX_town As System.Windows.Forms.TextBox
    Friend WithEvents TX_street As System.Windows.Forms.TextBox
    Friend WithEvents TX_website As System.Windows.Forms.TextBox
    Friend WithEvents TX_email As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TX_name As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TX_faxno As System.Windows.Forms.TextBox
    Friend WithEvents TX_telephone As System.Windows.Forms.TextBox
    Friend WithEvents Bt_RemoveLogo As System.Windows.Forms.Button
    Friend WithEvents Bt_SelectLogo As System.Windows.Forms.Button
    Friend WithEvents PictureBox_logo As System.Windows.Forms.PictureBox
    Friend WithEvents Bt_save As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TX_aboutCompany As System.Windows.Forms.TextBox
End Class
