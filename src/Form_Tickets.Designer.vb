<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_ticket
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
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label_salespersons = New System.Windows.Forms.Label()
        Me.RadioButton_lpo_economy = New System.Windows.Forms.RadioButton()
        Me.RadioButton_lpo_cash = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker_EntryDate = New System.Windows.Forms.DateTimePicker()
        Me.tx_voucherid = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tx_remarks = New System.Windows.Forms.TextBox()
        Me.ComboBox_salesperson = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tx_passenger_Fname = New System.Windows.Forms.TextBox()
        Me.tx_passenger_lname = New System.Windows.Forms.TextBox()
        Me.RadioButton_female = New System.Windows.Forms.RadioButton()
        Me.DateTimePicker_passenger_DOB = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.RadioButton_male = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tx_passenger_fatherName = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tx_passenger_nationality = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tx_passenger_profession = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox_pnr = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tx_flightNo = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tx_flightRoute = New System.Windows.Forms.TextBox()
        Me.RadioButton_firstClass = New System.Windows.Forms.RadioButton()
        Me.RadioButton_business = New System.Windows.Forms.RadioButton()
        Me.RadioButton_economy = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox_airline = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker_flightDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tx_ticketID = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox_TicketSupplier = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox_passport = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tx_passenger_passportno = New System.Windows.Forms.TextBox()
        Me.ComboBox_passenger_issue_place = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.DateTimePicker_passport_issue_date = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker_passport_Expiry_date = New System.Windows.Forms.DateTimePicker()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.BT_NEW_TICKET = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox_passport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label_salespersons)
        Me.GroupBox4.Controls.Add(Me.RadioButton_lpo_economy)
        Me.GroupBox4.Controls.Add(Me.RadioButton_lpo_cash)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker_EntryDate)
        Me.GroupBox4.Controls.Add(Me.tx_voucherid)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.tx_remarks)
        Me.GroupBox4.Controls.Add(Me.ComboBox_salesperson)
        Me.GroupBox4.Location = New System.Drawing.Point(23, 60)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(851, 112)
        Me.GroupBox4.TabIndex = 54
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Voucher information"
        '
        'Label_salespersons
        '
        Me.Label_salespersons.AutoSize = True
        Me.Label_salespersons.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_salespersons.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label_salespersons.Location = New System.Drawing.Point(244, 48)
        Me.Label_salespersons.Name = "Label_salespersons"
        Me.Label_salespersons.Size = New System.Drawing.Size(84, 13)
        Me.Label_salespersons.TabIndex = 56
        Me.Label_salespersons.Text = "Sales person:"
        '
        'RadioButton_lpo_economy
        '
        Me.RadioButton_lpo_economy.AutoSize = True
        Me.RadioButton_lpo_economy.Location = New System.Drawing.Point(739, 85)
        Me.RadioButton_lpo_economy.Name = "RadioButton_lpo_economy"
        Me.RadioButton_lpo_economy.Size = New System.Drawing.Size(68, 17)
        Me.RadioButton_lpo_economy.TabIndex = 55
        Me.RadioButton_lpo_economy.TabStop = True
        Me.RadioButton_lpo_economy.Text = "Economy"
        Me.RadioButton_lpo_economy.UseVisualStyleBackColor = True
        '
        'RadioButton_lpo_cash
        '
        Me.RadioButton_lpo_cash.AutoSize = True
        Me.RadioButton_lpo_cash.Location = New System.Drawing.Point(654, 84)
        Me.RadioButton_lpo_cash.Name = "RadioButton_lpo_cash"
        Me.RadioButton_lpo_cash.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton_lpo_cash.TabIndex = 53
        Me.RadioButton_lpo_cash.TabStop = True
        Me.RadioButton_lpo_cash.Text = "Cash"
        Me.RadioButton_lpo_cash.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(581, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "LPO Type:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(22, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 13)
        Me.Label16.TabIndex = 49
        Me.Label16.Text = "Voucher ID:"
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.Find
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(678, 14)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(197, 35)
        Me.Button4.TabIndex = 52
        Me.Button4.Text = "LIST OF TICKETS"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(269, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Date:"
        '
        'DateTimePicker_EntryDate
        '
        Me.DateTimePicker_EntryDate.Location = New System.Drawing.Point(307, 21)
        Me.DateTimePicker_EntryDate.Name = "DateTimePicker_EntryDate"
        Me.DateTimePicker_EntryDate.Size = New System.Drawing.Size(137, 20)
        Me.DateTimePicker_EntryDate.TabIndex = 38
        '
        'tx_voucherid
        '
        Me.tx_voucherid.Location = New System.Drawing.Point(89, 21)
        Me.tx_voucherid.Name = "tx_voucherid"
        Me.tx_voucherid.Size = New System.Drawing.Size(100, 20)
        Me.tx_voucherid.TabIndex = 49
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(34, 78)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 13)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = "Remarks:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(14, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 13)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "Sales person:"
        '
        'tx_remarks
        '
        Me.tx_remarks.Location = New System.Drawing.Point(89, 71)
        Me.tx_remarks.Multiline = True
        Me.tx_remarks.Name = "tx_remarks"
        Me.tx_remarks.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tx_remarks.Size = New System.Drawing.Size(355, 34)
        Me.tx_remarks.TabIndex = 49
        '
        'ComboBox_salesperson
        '
        Me.ComboBox_salesperson.FormattingEnabled = True
        Me.ComboBox_salesperson.Location = New System.Drawing.Point(89, 44)
        Me.ComboBox_salesperson.Name = "ComboBox_salesperson"
        Me.ComboBox_salesperson.Size = New System.Drawing.Size(149, 21)
        Me.ComboBox_salesperson.TabIndex = 50
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.printer
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.Location = New System.Drawing.Point(697, 513)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(178, 35)
        Me.Button3.TabIndex = 57
        Me.Button3.Text = "PRINT TICKET"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.SAVE
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(467, 513)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(222, 35)
        Me.Button2.TabIndex = 56
        Me.Button2.Text = "SAVE"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.tx_passenger_Fname)
        Me.GroupBox1.Controls.Add(Me.tx_passenger_lname)
        Me.GroupBox1.Controls.Add(Me.RadioButton_female)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker_passenger_DOB)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.RadioButton_male)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.tx_passenger_fatherName)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.tx_passenger_nationality)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.tx_passenger_profession)
        Me.GroupBox1.Location = New System.Drawing.Point(23, 347)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(429, 156)
        Me.GroupBox1.TabIndex = 55
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PAX INFORMATION"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(32, 27)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "First Name:"
        '
        'tx_passenger_Fname
        '
        Me.tx_passenger_Fname.Location = New System.Drawing.Point(96, 24)
        Me.tx_passenger_Fname.Name = "tx_passenger_Fname"
        Me.tx_passenger_Fname.Size = New System.Drawing.Size(100, 20)
        Me.tx_passenger_Fname.TabIndex = 20
        '
        'tx_passenger_lname
        '
        Me.tx_passenger_lname.Location = New System.Drawing.Point(96, 56)
        Me.tx_passenger_lname.Name = "tx_passenger_lname"
        Me.tx_passenger_lname.Size = New System.Drawing.Size(100, 20)
        Me.tx_passenger_lname.TabIndex = 19
        '
        'RadioButton_female
        '
        Me.RadioButton_female.AutoSize = True
        Me.RadioButton_female.Location = New System.Drawing.Point(360, 89)
        Me.RadioButton_female.Name = "RadioButton_female"
        Me.RadioButton_female.Size = New System.Drawing.Size(59, 17)
        Me.RadioButton_female.TabIndex = 36
        Me.RadioButton_female.TabStop = True
        Me.RadioButton_female.Text = "Female"
        Me.RadioButton_female.UseVisualStyleBackColor = True
        '
        'DateTimePicker_passenger_DOB
        '
        Me.DateTimePicker_passenger_DOB.Location = New System.Drawing.Point(96, 119)
        Me.DateTimePicker_passenger_DOB.Name = "DateTimePicker_passenger_DOB"
        Me.DateTimePicker_passenger_DOB.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker_passenger_DOB.TabIndex = 30
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(53, 123)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "D.O.B:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(254, 59)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 13)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Perfession:"
        '
        'RadioButton_male
        '
        Me.RadioButton_male.AutoSize = True
        Me.RadioButton_male.Location = New System.Drawing.Point(313, 89)
        Me.RadioButton_male.Name = "RadioButton_male"
        Me.RadioButton_male.Size = New System.Drawing.Size(47, 17)
        Me.RadioButton_male.TabIndex = 35
        Me.RadioButton_male.TabStop = True
        Me.RadioButton_male.Text = "Male"
        Me.RadioButton_male.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(22, 60)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Family Name:"
        '
        'tx_passenger_fatherName
        '
        Me.tx_passenger_fatherName.Location = New System.Drawing.Point(96, 87)
        Me.tx_passenger_fatherName.Name = "tx_passenger_fatherName"
        Me.tx_passenger_fatherName.Size = New System.Drawing.Size(100, 20)
        Me.tx_passenger_fatherName.TabIndex = 17
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(14, 91)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Father's Name:"
        '
        'tx_passenger_nationality
        '
        Me.tx_passenger_nationality.Location = New System.Drawing.Point(313, 23)
        Me.tx_passenger_nationality.Name = "tx_passenger_nationality"
        Me.tx_passenger_nationality.Size = New System.Drawing.Size(108, 20)
        Me.tx_passenger_nationality.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(251, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Nartionality:"
        '
        'tx_passenger_profession
        '
        Me.tx_passenger_profession.Location = New System.Drawing.Point(313, 56)
        Me.tx_passenger_profession.Name = "tx_passenger_profession"
        Me.tx_passenger_profession.Size = New System.Drawing.Size(108, 20)
        Me.tx_passenger_profession.TabIndex = 14
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.GroupBox3.Controls.Add(Me.TextBox_pnr)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.tx_flightNo)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.tx_flightRoute)
        Me.GroupBox3.Controls.Add(Me.RadioButton_firstClass)
        Me.GroupBox3.Controls.Add(Me.RadioButton_business)
        Me.GroupBox3.Controls.Add(Me.RadioButton_economy)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.ComboBox_airline)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker_flightDate)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.tx_ticketID)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.ComboBox_TicketSupplier)
        Me.GroupBox3.Location = New System.Drawing.Point(23, 193)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(852, 135)
        Me.GroupBox3.TabIndex = 58
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "PAX TICKET information"
        '
        'TextBox_pnr
        '
        Me.TextBox_pnr.Location = New System.Drawing.Point(335, 74)
        Me.TextBox_pnr.Name = "TextBox_pnr"
        Me.TextBox_pnr.Size = New System.Drawing.Size(168, 20)
        Me.TextBox_pnr.TabIndex = 54
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(284, 76)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 13)
        Me.Label23.TabIndex = 53
        Me.Label23.Text = "PNR No:"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(642, 47)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(197, 23)
        Me.Button5.TabIndex = 41
        Me.Button5.Text = "Ticket scan"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(262, 51)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 13)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "Flight Route:"
        '
        'tx_flightNo
        '
        Me.tx_flightNo.Location = New System.Drawing.Point(83, 99)
        Me.tx_flightNo.Name = "tx_flightNo"
        Me.tx_flightNo.Size = New System.Drawing.Size(152, 20)
        Me.tx_flightNo.TabIndex = 52
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(26, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Flight No:"
        '
        'tx_flightRoute
        '
        Me.tx_flightRoute.Location = New System.Drawing.Point(335, 47)
        Me.tx_flightRoute.Name = "tx_flightRoute"
        Me.tx_flightRoute.Size = New System.Drawing.Size(168, 20)
        Me.tx_flightRoute.TabIndex = 50
        '
        'RadioButton_firstClass
        '
        Me.RadioButton_firstClass.AutoSize = True
        Me.RadioButton_firstClass.Location = New System.Drawing.Point(502, 24)
        Me.RadioButton_firstClass.Name = "RadioButton_firstClass"
        Me.RadioButton_firstClass.Size = New System.Drawing.Size(74, 17)
        Me.RadioButton_firstClass.TabIndex = 48
        Me.RadioButton_firstClass.TabStop = True
        Me.RadioButton_firstClass.Text = "First Class"
        Me.RadioButton_firstClass.UseVisualStyleBackColor = True
        '
        'RadioButton_business
        '
        Me.RadioButton_business.AutoSize = True
        Me.RadioButton_business.Location = New System.Drawing.Point(417, 24)
        Me.RadioButton_business.Name = "RadioButton_business"
        Me.RadioButton_business.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton_business.TabIndex = 47
        Me.RadioButton_business.TabStop = True
        Me.RadioButton_business.Text = "Business"
        Me.RadioButton_business.UseVisualStyleBackColor = True
        '
        'RadioButton_economy
        '
        Me.RadioButton_economy.AutoSize = True
        Me.RadioButton_economy.Location = New System.Drawing.Point(333, 24)
        Me.RadioButton_economy.Name = "RadioButton_economy"
        Me.RadioButton_economy.Size = New System.Drawing.Size(68, 17)
        Me.RadioButton_economy.TabIndex = 37
        Me.RadioButton_economy.TabStop = True
        Me.RadioButton_economy.Text = "Economy"
        Me.RadioButton_economy.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(264, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 13)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "Ticket Class:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(25, 76)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 13)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "AIR LINE:"
        '
        'ComboBox_airline
        '
        Me.ComboBox_airline.FormattingEnabled = True
        Me.ComboBox_airline.Items.AddRange(New Object() {"Emirates AIR", "Spicy JET Air india", "Air Arabia", "Turkish Air", "Lufthaunsa"})
        Me.ComboBox_airline.Location = New System.Drawing.Point(83, 72)
        Me.ComboBox_airline.Name = "ComboBox_airline"
        Me.ComboBox_airline.Size = New System.Drawing.Size(152, 21)
        Me.ComboBox_airline.TabIndex = 45
        '
        'DateTimePicker_flightDate
        '
        Me.DateTimePicker_flightDate.Location = New System.Drawing.Point(83, 47)
        Me.DateTimePicker_flightDate.Name = "DateTimePicker_flightDate"
        Me.DateTimePicker_flightDate.Size = New System.Drawing.Size(152, 20)
        Me.DateTimePicker_flightDate.TabIndex = 43
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Ticket ID:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "Flight Date:"
        '
        'tx_ticketID
        '
        Me.tx_ticketID.Location = New System.Drawing.Point(83, 22)
        Me.tx_ticketID.Name = "tx_ticketID"
        Me.tx_ticketID.Size = New System.Drawing.Size(101, 20)
        Me.tx_ticketID.TabIndex = 22
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(252, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Ticket supplier:"
        '
        'ComboBox_TicketSupplier
        '
        Me.ComboBox_TicketSupplier.FormattingEnabled = True
        Me.ComboBox_TicketSupplier.Items.AddRange(New Object() {"Dnata"})
        Me.ComboBox_TicketSupplier.Location = New System.Drawing.Point(335, 100)
        Me.ComboBox_TicketSupplier.Name = "ComboBox_TicketSupplier"
        Me.ComboBox_TicketSupplier.Size = New System.Drawing.Size(240, 21)
        Me.ComboBox_TicketSupplier.TabIndex = 29
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Info
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.PictureBox_passport)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.tx_passenger_passportno)
        Me.GroupBox2.Controls.Add(Me.ComboBox_passenger_issue_place)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker_passport_issue_date)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker_passport_Expiry_date)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Location = New System.Drawing.Point(467, 347)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(407, 156)
        Me.GroupBox2.TabIndex = 59
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PAX PASSPORT"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(230, 22)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(169, 23)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "select passport Image"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox_passport
        '
        Me.PictureBox_passport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_passport.Location = New System.Drawing.Point(230, 58)
        Me.PictureBox_passport.Name = "PictureBox_passport"
        Me.PictureBox_passport.Size = New System.Drawing.Size(169, 80)
        Me.PictureBox_passport.TabIndex = 39
        Me.PictureBox_passport.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(14, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Passport NO:"
        '
        'tx_passenger_passportno
        '
        Me.tx_passenger_passportno.Location = New System.Drawing.Point(88, 23)
        Me.tx_passenger_passportno.Name = "tx_passenger_passportno"
        Me.tx_passenger_passportno.Size = New System.Drawing.Size(134, 20)
        Me.tx_passenger_passportno.TabIndex = 18
        '
        'ComboBox_passenger_issue_place
        '
        Me.ComboBox_passenger_issue_place.FormattingEnabled = True
        Me.ComboBox_passenger_issue_place.Items.AddRange(New Object() {"INDIA", "IRAN", "PAKISTAN", "UK", "USA", "BANGLADESH", "RUSSIA", "TURKEY", "AFGANISTAN", "ALGERIA"})
        Me.ComboBox_passenger_issue_place.Location = New System.Drawing.Point(88, 54)
        Me.ComboBox_passenger_issue_place.Name = "ComboBox_passenger_issue_place"
        Me.ComboBox_passenger_issue_place.Size = New System.Drawing.Size(134, 21)
        Me.ComboBox_passenger_issue_place.TabIndex = 38
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(20, 56)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 13)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "Issue place:"
        '
        'DateTimePicker_passport_issue_date
        '
        Me.DateTimePicker_passport_issue_date.Location = New System.Drawing.Point(89, 87)
        Me.DateTimePicker_passport_issue_date.Name = "DateTimePicker_passport_issue_date"
        Me.DateTimePicker_passport_issue_date.Size = New System.Drawing.Size(133, 20)
        Me.DateTimePicker_passport_issue_date.TabIndex = 31
        '
        'DateTimePicker_passport_Expiry_date
        '
        Me.DateTimePicker_passport_Expiry_date.Location = New System.Drawing.Point(89, 119)
        Me.DateTimePicker_passport_Expiry_date.Name = "DateTimePicker_passport_Expiry_date"
        Me.DateTimePicker_passport_Expiry_date.Size = New System.Drawing.Size(133, 20)
        Me.DateTimePicker_passport_Expiry_date.TabIndex = 32
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(23, 91)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 13)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Issue Date:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(20, 123)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(67, 13)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Expiry Date:"
        '
        'BT_NEW_TICKET
        '
        Me.BT_NEW_TICKET.Image = My.Resources.Resources.b092
        Me.BT_NEW_TICKET.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_NEW_TICKET.Location = New System.Drawing.Point(23, 14)
        Me.BT_NEW_TICKET.Name = "BT_NEW_TICKET"
        Me.BT_NEW_TICKET.Size = New System.Drawing.Size(197, 35)
        Me.BT_NEW_TICKET.TabIndex = 60
        Me.BT_NEW_TICKET.Text = "NEW TICKET"
        Me.BT_NEW_TICKET.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Book Antiqua", 22.0!)
        Me.Label24.Location = New System.Drawing.Point(324, 13)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(231, 37)
        Me.Label24.TabIndex = 61
        Me.Label24.Text = "Ticket Vocuhers"
        '
        'Form_ticket
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(887, 559)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.BT_NEW_TICKET)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_ticket"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ticket"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox_passport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker_EntryDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents tx_voucherid As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tx_remarks As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_salesperson As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tx_passenger_Fname As System.Windows.Forms.TextBox
    Friend WithEvents tx_passenger_lname As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton_female As System.Windows.Forms.RadioButton
    Friend WithEvents DateTimePicker_passenger_DOB As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents RadioButton_male As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tx_passenger_fatherName As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tx_passenger_nationality As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tx_passenger_profession As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton_lpo_economy As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_lpo_cash As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tx_flightNo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tx_flightRoute As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton_firstClass As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_business As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_economy As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_airline As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker_flightDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tx_ticketID As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_TicketSupplier As System.Windows.Forms.ComboBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox_passport As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tx_passenger_passportno As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_passenger_issue_place As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker_passport_issue_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker_passport_Expiry_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents BT_NEW_TICKET As System.Windows.Forms.Button
    Friend WithEvents TextBox_pnr As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label_salespersons As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
End Class
