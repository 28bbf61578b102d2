<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_CreateBook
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
        Me.Tx_business = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DomainUpDown1 = New System.Windows.Forms.DomainUpDown()
        Me.Tx_EcoCode = New System.Windows.Forms.TextBox()
        Me.Tx_fax = New System.Windows.Forms.TextBox()
        Me.Tx_phone = New System.Windows.Forms.TextBox()
        Me.Tx_TaxCode = New System.Windows.Forms.TextBox()
        Me.Tx_Address = New System.Windows.Forms.TextBox()
        Me.Tx_City = New System.Windows.Forms.TextBox()
        Me.Bt_Create = New System.Windows.Forms.Button()
        Me.Tx_email = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Tx_dbname = New System.Windows.Forms.TextBox()
        Me.Tx_DbCode = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label_percent = New System.Windows.Forms.Label()
        Me.CheckBox_created = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tx_business
        '
        Me.Tx_business.Location = New System.Drawing.Point(74, 110)
        Me.Tx_business.Name = "Tx_business"
        Me.Tx_business.Size = New System.Drawing.Size(154, 20)
        Me.Tx_business.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Business:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(42, 288)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "City:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 265)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Address:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(31, 243)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Tax #:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 220)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Economic #:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(32, 159)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Fax #:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Telephone:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(479, 110)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Fiscal year :"
        '
        'DomainUpDown1
        '
        Me.DomainUpDown1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DomainUpDown1.Location = New System.Drawing.Point(550, 106)
        Me.DomainUpDown1.Name = "DomainUpDown1"
        Me.DomainUpDown1.Size = New System.Drawing.Size(120, 22)
        Me.DomainUpDown1.TabIndex = 9
        Me.DomainUpDown1.Text = "DomainUpDown1"
        Me.DomainUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DomainUpDown1.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'Tx_EcoCode
        '
        Me.Tx_EcoCode.Location = New System.Drawing.Point(74, 217)
        Me.Tx_EcoCode.Name = "Tx_EcoCode"
        Me.Tx_EcoCode.Size = New System.Drawing.Size(154, 20)
        Me.Tx_EcoCode.TabIndex = 10
        '
        'Tx_fax
        '
        Me.Tx_fax.Location = New System.Drawing.Point(74, 156)
        Me.Tx_fax.Name = "Tx_fax"
        Me.Tx_fax.Size = New System.Drawing.Size(154, 20)
        Me.Tx_fax.TabIndex = 11
        '
        'Tx_phone
        '
        Me.Tx_phone.Location = New System.Drawing.Point(74, 134)
        Me.Tx_phone.Name = "Tx_phone"
        Me.Tx_phone.Size = New System.Drawing.Size(154, 20)
        Me.Tx_phone.TabIndex = 12
        '
        'Tx_TaxCode
        '
        Me.Tx_TaxCode.Location = New System.Drawing.Point(74, 239)
        Me.Tx_TaxCode.Name = "Tx_TaxCode"
        Me.Tx_TaxCode.Size = New System.Drawing.Size(154, 20)
        Me.Tx_TaxCode.TabIndex = 13
        '
        'Tx_Address
        '
        Me.Tx_Address.Location = New System.Drawing.Point(74, 263)
        Me.Tx_Address.Name = "Tx_Address"
        Me.Tx_Address.Size = New System.Drawing.Size(596, 20)
        Me.Tx_Address.TabIndex = 14
        '
        'Tx_City
        '
        Me.Tx_City.Location = New System.Drawing.Point(74, 286)
        Me.Tx_City.Name = "Tx_City"
        Me.Tx_City.Size = New System.Drawing.Size(154, 20)
        Me.Tx_City.TabIndex = 15
        '
        'Bt_Create
        '
        Me.Bt_Create.Location = New System.Drawing.Point(595, 289)
        Me.Bt_Create.Name = "Bt_Create"
        Me.Bt_Create.Size = New System.Drawing.Size(75, 23)
        Me.Bt_Create.TabIndex = 16
        Me.Bt_Create.Text = "Create Company"
        Me.Bt_Create.UseVisualStyleBackColor = True
        '
        'Tx_email
        '
        Me.Tx_email.Location = New System.Drawing.Point(74, 179)
        Me.Tx_email.Name = "Tx_email"
        Me.Tx_email.Size = New System.Drawing.Size(154, 20)
        Me.Tx_email.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(37, 181)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Email:"
        '
        'Tx_dbname
        '
        Me.Tx_dbname.Enabled = False
        Me.Tx_dbname.Location = New System.Drawing.Point(516, 130)
        Me.Tx_dbname.Name = "Tx_dbname"
        Me.Tx_dbname.Size = New System.Drawing.Size(154, 20)
        Me.Tx_dbname.TabIndex = 19
        '
        'Tx_DbCode
        '
        Me.Tx_DbCode.Enabled = False
        Me.Tx_DbCode.Location = New System.Drawing.Point(517, 154)
        Me.Tx_DbCode.Name = "Tx_DbCode"
        Me.Tx_DbCode.Size = New System.Drawing.Size(154, 20)
        Me.Tx_DbCode.TabIndex = 20
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(9, 318)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(665, 23)
        Me.ProgressBar1.TabIndex = 21
        Me.ProgressBar1.Visible = False
        '
        'Label_percent
        '
        Me.Label_percent.AutoSize = True
        Me.Label_percent.BackColor = System.Drawing.Color.Transparent
        Me.Label_percent.Location = New System.Drawing.Point(288, 324)
        Me.Label_percent.Name = "Label_percent"
        Me.Label_percent.Size = New System.Drawing.Size(21, 13)
        Me.Label_percent.TabIndex = 22
        Me.Label_percent.Text = "0%"
        Me.Label_percent.Visible = False
        '
        'CheckBox_created
        '
        Me.CheckBox_created.AutoSize = True
        Me.CheckBox_created.Location = New System.Drawing.Point(506, 220)
        Me.CheckBox_created.Name = "CheckBox_created"
        Me.CheckBox_created.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox_created.TabIndex = 23
        Me.CheckBox_created.Text = "CheckBox1"
        Me.CheckBox_created.UseVisualStyleBackColor = True
        Me.CheckBox_created.Visible = False
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(234, 106)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(239, 44)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Business:"
        Me.Label10.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.talvovio.My.Resources.Resources.newcompany2
        Me.PictureBox1.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(693, 98)
        Me.PictureBox1.TabIndex = 26
        Me.PictureBox1.TabStop = False
        '
        'Form_CreateBook
        '
        Me.AcceptButton = Me.Bt_Create
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(695, 349)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CheckBox_created)
        Me.Controls.Add(Me.Label_percent)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Tx_DbCode)
        Me.Controls.Add(Me.Tx_dbname)
        Me.Controls.Add(Me.Tx_email)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Bt_Create)
        Me.Controls.Add(Me.Tx_City)
        Me.Controls.Add(Me.Tx_Address)
        Me.Controls.Add(Me.Tx_TaxCode)
        Me.Controls.Add(Me.Tx_phone)
        Me.Controls.Add(Me.Tx_fax)
        Me.Controls.Add(Me.Tx_EcoCode)
        Me.Controls.Add(Me.DomainUpDown1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Tx_business)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_CreateBook"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Company (Fiscal period)"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tx_business As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DomainUpDown1 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Tx_EcoCode As System.Windows.Forms.TextBox
    Friend WithEvents Tx_fax As System.Windows.Forms.TextBox
    Friend WithEvents Tx_phone As System.Windows.Forms.TextBox
    Friend WithEvents Tx_TaxCode As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Address As System.Windows.Forms.TextBox
    Friend WithEvents Tx_City As System.Windows.Forms.TextBox
    Friend WithEvents Bt_Create As System.Windows.Forms.Button
    Friend WithEvents Tx_email As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Tx_dbname As System.Windows.Forms.TextBox
    Friend WithEvents Tx_DbCode As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label_percent As System.Windows.Forms.Label
    Friend WithEvents CheckBox_created As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
