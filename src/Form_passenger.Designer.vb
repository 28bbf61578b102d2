<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_passenger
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tx_passportno = New System.Windows.Forms.TextBox()
        Me.tx_passportID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tx_ID = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tx_fname = New System.Windows.Forms.TextBox()
        Me.tx_lname = New System.Windows.Forms.TextBox()
        Me.Radio_female = New System.Windows.Forms.RadioButton()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Radio_male = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tx_father = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tx_nationality = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tx_profession = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PassengersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_visa = New talvovio.DataSet_visa()
        Me.PassengersTableAdapter = New talvovio.DataSet_visaTableAdapters.passengersTableAdapter()
        Me.Id_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.passportno_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lname_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PassportID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Father_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nationality_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Country_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Profession_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dob_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sex_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mobile_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Whatsapp_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tel_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fax_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Email_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Company_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.City_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pobox_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComboBox_psport_issue_country = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DateTimePicker_passport_issue_date = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker_passport_Expire_date = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column_view = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Button_new = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button_save = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PassengersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_visa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox_psport_issue_country)
        Me.GroupBox1.Controls.Add(Me.tx_passportno)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.tx_passportID)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker_passport_issue_date)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Button_save)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker_passport_Expire_date)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tx_ID)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.tx_fname)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.tx_lname)
        Me.GroupBox1.Controls.Add(Me.Radio_female)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Radio_male)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.tx_father)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.tx_nationality)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.tx_profession)
        Me.GroupBox1.Location = New System.Drawing.Point(40, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(857, 216)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PASSENGER INFORMATION"
        '
        'tx_passportno
        '
        Me.tx_passportno.Location = New System.Drawing.Point(692, 37)
        Me.tx_passportno.Name = "tx_passportno"
        Me.tx_passportno.Size = New System.Drawing.Size(134, 20)
        Me.tx_passportno.TabIndex = 43
        '
        'tx_passportID
        '
        Me.tx_passportID.Location = New System.Drawing.Point(693, 9)
        Me.tx_passportID.Name = "tx_passportID"
        Me.tx_passportID.ReadOnly = True
        Me.tx_passportID.Size = New System.Drawing.Size(66, 20)
        Me.tx_passportID.TabIndex = 42
        Me.tx_passportID.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(622, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "Passport No:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(72, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 13)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "ID:"
        '
        'tx_ID
        '
        Me.tx_ID.Enabled = False
        Me.tx_ID.Location = New System.Drawing.Point(98, 37)
        Me.tx_ID.Name = "tx_ID"
        Me.tx_ID.Size = New System.Drawing.Size(100, 20)
        Me.tx_ID.TabIndex = 1
        Me.tx_ID.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(33, 69)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "First Name:"
        '
        'tx_fname
        '
        Me.tx_fname.Location = New System.Drawing.Point(98, 65)
        Me.tx_fname.Name = "tx_fname"
        Me.tx_fname.Size = New System.Drawing.Size(100, 20)
        Me.tx_fname.TabIndex = 2
        '
        'tx_lname
        '
        Me.tx_lname.Location = New System.Drawing.Point(98, 91)
        Me.tx_lname.Name = "tx_lname"
        Me.tx_lname.Size = New System.Drawing.Size(100, 20)
        Me.tx_lname.TabIndex = 3
        '
        'Radio_female
        '
        Me.Radio_female.AutoSize = True
        Me.Radio_female.Location = New System.Drawing.Point(373, 39)
        Me.Radio_female.Name = "Radio_female"
        Me.Radio_female.Size = New System.Drawing.Size(59, 17)
        Me.Radio_female.TabIndex = 5
        Me.Radio_female.TabStop = True
        Me.Radio_female.Text = "Female"
        Me.Radio_female.UseVisualStyleBackColor = True
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(284, 65)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(148, 20)
        Me.DateTimePicker2.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(240, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "D.O.B:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(219, 123)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 13)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Perfession:"
        '
        'Radio_male
        '
        Me.Radio_male.AutoSize = True
        Me.Radio_male.Location = New System.Drawing.Point(312, 39)
        Me.Radio_male.Name = "Radio_male"
        Me.Radio_male.Size = New System.Drawing.Size(47, 17)
        Me.Radio_male.TabIndex = 4
        Me.Radio_male.TabStop = True
        Me.Radio_male.Text = "Male"
        Me.Radio_male.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(23, 95)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Family Name:"
        '
        'tx_father
        '
        Me.tx_father.Location = New System.Drawing.Point(98, 119)
        Me.tx_father.Name = "tx_father"
        Me.tx_father.Size = New System.Drawing.Size(100, 20)
        Me.tx_father.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(15, 123)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Father's Name:"
        '
        'tx_nationality
        '
        Me.tx_nationality.Location = New System.Drawing.Point(692, 65)
        Me.tx_nationality.Name = "tx_nationality"
        Me.tx_nationality.Size = New System.Drawing.Size(134, 20)
        Me.tx_nationality.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(623, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Nartionality:"
        '
        'tx_profession
        '
        Me.tx_profession.Location = New System.Drawing.Point(284, 119)
        Me.tx_profession.Name = "tx_profession"
        Me.tx_profession.Size = New System.Drawing.Size(148, 20)
        Me.tx_profession.TabIndex = 9
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id_Column, Me.passportno_column, Me.Name_Column, Me.Lname_Column, Me.PassportID_Column, Me.Father_Column, Me.Nationality_Column, Me.Country_Column, Me.Profession_Column, Me.Dob_Column, Me.Sex_Column, Me.Mobile_Column, Me.Whatsapp_Column, Me.Tel_Column, Me.Fax_Column, Me.Email_Column, Me.Company_Column, Me.City_Column, Me.Address_Column, Me.Pobox_Column, Me.Column_view})
        Me.DataGridView1.DataSource = Me.PassengersBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(40, 294)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(857, 196)
        Me.DataGridView1.TabIndex = 11
        '
        'PassengersBindingSource
        '
        Me.PassengersBindingSource.DataMember = "passengers"
        Me.PassengersBindingSource.DataSource = Me.DataSet_visa
        '
        'DataSet_visa
        '
        Me.DataSet_visa.DataSetName = "DataSet_visa"
        Me.DataSet_visa.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PassengersTableAdapter
        '
        Me.PassengersTableAdapter.ClearBeforeFill = True
        '
        'Id_Column
        '
        Me.Id_Column.DataPropertyName = "id"
        Me.Id_Column.HeaderText = "ID"
        Me.Id_Column.Name = "Id_Column"
        Me.Id_Column.ReadOnly = True
        Me.Id_Column.Width = 25
        '
        'passportno_column
        '
        Me.passportno_column.DataPropertyName = "passportno"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.passportno_column.DefaultCellStyle = DataGridViewCellStyle1
        Me.passportno_column.HeaderText = "Passport #"
        Me.passportno_column.Name = "passportno_column"
        Me.passportno_column.ReadOnly = True
        '
        'Name_Column
        '
        Me.Name_Column.DataPropertyName = "name"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Name_Column.DefaultCellStyle = DataGridViewCellStyle2
        Me.Name_Column.HeaderText = "Name"
        Me.Name_Column.Name = "Name_Column"
        Me.Name_Column.ReadOnly = True
        '
        'Lname_Column
        '
        Me.Lname_Column.DataPropertyName = "lname"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lname_Column.DefaultCellStyle = DataGridViewCellStyle3
        Me.Lname_Column.HeaderText = "Last Name"
        Me.Lname_Column.Name = "Lname_Column"
        Me.Lname_Column.ReadOnly = True
        '
        'PassportID_Column
        '
        Me.PassportID_Column.DataPropertyName = "passportID"
        Me.PassportID_Column.HeaderText = "Passport ID"
        Me.PassportID_Column.Name = "PassportID_Column"
        Me.PassportID_Column.ReadOnly = True
        Me.PassportID_Column.Visible = False
        Me.PassportID_Column.Width = 50
        '
        'Father_Column
        '
        Me.Father_Column.DataPropertyName = "father"
        Me.Father_Column.HeaderText = "Father"
        Me.Father_Column.Name = "Father_Column"
        Me.Father_Column.ReadOnly = True
        '
        'Nationality_Column
        '
        Me.Nationality_Column.DataPropertyName = "nationality"
        Me.Nationality_Column.HeaderText = "Nationality"
        Me.Nationality_Column.Name = "Nationality_Column"
        Me.Nationality_Column.ReadOnly = True
        '
        'Country_Column
        '
        Me.Country_Column.DataPropertyName = "country"
        Me.Country_Column.HeaderText = "Country"
        Me.Country_Column.Name = "Country_Column"
        Me.Country_Column.ReadOnly = True
        '
        'Profession_Column
        '
        Me.Profession_Column.DataPropertyName = "profession"
        Me.Profession_Column.HeaderText = "Profession"
        Me.Profession_Column.Name = "Profession_Column"
        Me.Profession_Column.ReadOnly = True
        '
        'Dob_Column
        '
        Me.Dob_Column.DataPropertyName = "dob"
        Me.Dob_Column.HeaderText = "D.O.B"
        Me.Dob_Column.Name = "Dob_Column"
        Me.Dob_Column.ReadOnly = True
        Me.Dob_Column.ToolTipText = "Date of Birth"
        '
        'Sex_Column
        '
        Me.Sex_Column.DataPropertyName = "sex"
        Me.Sex_Column.HeaderText = "Sex"
        Me.Sex_Column.Name = "Sex_Column"
        Me.Sex_Column.ReadOnly = True
        '
        'Mobile_Column
        '
        Me.Mobile_Column.DataPropertyName = "mobile"
        Me.Mobile_Column.HeaderText = "Mobile"
        Me.Mobile_Column.Name = "Mobile_Column"
        Me.Mobile_Column.ReadOnly = True
        '
        'Whatsapp_Column
        '
        Me.Whatsapp_Column.DataPropertyName = "whatsapp"
        Me.Whatsapp_Column.HeaderText = "Whatsapp"
        Me.Whatsapp_Column.Name = "Whatsapp_Column"
        Me.Whatsapp_Column.ReadOnly = True
        '
        'Tel_Column
        '
        Me.Tel_Column.DataPropertyName = "tel"
        Me.Tel_Column.HeaderText = "Tel"
        Me.Tel_Column.Name = "Tel_Column"
        Me.Tel_Column.ReadOnly = True
        '
        'Fax_Column
        '
        Me.Fax_Column.DataPropertyName = "fax"
        Me.Fax_Column.HeaderText = "fax"
        Me.Fax_Column.Name = "Fax_Column"
        Me.Fax_Column.ReadOnly = True
        '
        'Email_Column
        '
        Me.Email_Column.DataPropertyName = "email"
        Me.Email_Column.HeaderText = "Email"
        Me.Email_Column.Name = "Email_Column"
        Me.Email_Column.ReadOnly = True
        '
        'Company_Column
        '
        Me.Company_Column.DataPropertyName = "company"
        Me.Company_Column.HeaderText = "company"
        Me.Company_Column.Name = "Company_Column"
        Me.Company_Column.ReadOnly = True
        '
        'City_Column
        '
        Me.City_Column.DataPropertyName = "city"
        Me.City_Column.HeaderText = "City"
        Me.City_Column.Name = "City_Column"
        Me.City_Column.ReadOnly = True
        '
        'Address_Column
        '
        Me.Address_Column.DataPropertyName = "address"
        Me.Address_Column.HeaderText = "Address"
        Me.Address_Column.Name = "Address_Column"
        Me.Address_Column.ReadOnly = True
        '
        'Pobox_Column
        '
        Me.Pobox_Column.DataPropertyName = "pobox"
        Me.Pobox_Column.HeaderText = "pobox"
        Me.Pobox_Column.Name = "Pobox_Column"
        Me.Pobox_Column.ReadOnly = True
        '
        'ComboBox_psport_issue_country
        '
        Me.ComboBox_psport_issue_country.FormattingEnabled = True
        Me.ComboBox_psport_issue_country.Items.AddRange(New Object() {"INDIA", "IRAN", "PAKISTAN", "UK", "USA", "BANGLADESH", "RUSSIA", "TURKEY", "AFGANISTAN", "ALGERIA"})
        Me.ComboBox_psport_issue_country.Location = New System.Drawing.Point(692, 91)
        Me.ComboBox_psport_issue_country.Name = "ComboBox_psport_issue_country"
        Me.ComboBox_psport_issue_country.Size = New System.Drawing.Size(134, 21)
        Me.ComboBox_psport_issue_country.TabIndex = 49
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(624, 95)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 13)
        Me.Label10.TabIndex = 48
        Me.Label10.Text = "Issue place:"
        '
        'DateTimePicker_passport_issue_date
        '
        Me.DateTimePicker_passport_issue_date.Location = New System.Drawing.Point(692, 119)
        Me.DateTimePicker_passport_issue_date.Name = "DateTimePicker_passport_issue_date"
        Me.DateTimePicker_passport_issue_date.Size = New System.Drawing.Size(134, 20)
        Me.DateTimePicker_passport_issue_date.TabIndex = 46
        '
        'DateTimePicker_passport_Expire_date
        '
        Me.DateTimePicker_passport_Expire_date.Location = New System.Drawing.Point(692, 146)
        Me.DateTimePicker_passport_Expire_date.Name = "DateTimePicker_passport_Expire_date"
        Me.DateTimePicker_passport_Expire_date.Size = New System.Drawing.Size(134, 20)
        Me.DateTimePicker_passport_Expire_date.TabIndex = 47
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(626, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 13)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Issue Date:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(622, 148)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Expiry Date:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(621, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Passport ID:"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "..."
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.Find
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 25
        '
        'Column_view
        '
        Me.Column_view.HeaderText = "..."
        Me.Column_view.Image = My.Resources.Resources.Find
        Me.Column_view.Name = "Column_view"
        Me.Column_view.ReadOnly = True
        Me.Column_view.Width = 25
        '
        'Button_new
        '
        Me.Button_new.Image = My.Resources.Resources.b092
        Me.Button_new.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_new.Location = New System.Drawing.Point(40, 12)
        Me.Button_new.Name = "Button_new"
        Me.Button_new.Size = New System.Drawing.Size(198, 35)
        Me.Button_new.TabIndex = 56
        Me.Button_new.Text = "NEW PASSENGER"
        Me.Button_new.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.Find
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(692, 12)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(204, 35)
        Me.Button4.TabIndex = 55
        Me.Button4.Text = "LIST OF PASSENGERS"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button_save
        '
        Me.Button_save.Image = My.Resources.Resources.SAVE
        Me.Button_save.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_save.Location = New System.Drawing.Point(692, 175)
        Me.Button_save.Name = "Button_save"
        Me.Button_save.Size = New System.Drawing.Size(134, 25)
        Me.Button_save.TabIndex = 10
        Me.Button_save.Text = "SAVE"
        Me.Button_save.UseVisualStyleBackColor = True
        '
        'Form_passenger
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(937, 497)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button_new)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_passenger"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Passengers list"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PassengersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_visa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tx_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tx_fname As System.Windows.Forms.TextBox
    Friend WithEvents tx_lname As System.Windows.Forms.TextBox
    Friend WithEvents Radio_female As System.Windows.Forms.RadioButton
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Radio_male As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tx_father As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tx_nationality As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tx_profession As System.Windows.Forms.TextBox
    Friend WithEvents Button_new As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_visa As talvovio.DataSet_visa
    Friend WithEvents PassengersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PassengersTableAdapter As talvovio.DataSet_visaTableAdapters.passengersTableAdapter
    Friend WithEvents Button_save As System.Windows.Forms.Button
    Friend WithEvents tx_passportID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tx_passportno As System.Windows.Forms.TextBox
    Friend WithEvents Column_view As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Id_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents passportno_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lname_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassportID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Father_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nationality_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Country_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Profession_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dob_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sex_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mobile_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Whatsapp_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tel_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fax_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Company_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents City_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pobox_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBox_psport_issue_country As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker_passport_issue_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker_passport_Expire_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
End Class
