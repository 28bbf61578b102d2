<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_users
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_users))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label_branchname = New System.Windows.Forms.Label()
        Me.ComboBox_branch = New System.Windows.Forms.ComboBox()
        Me.BranchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_branches = New talvovio.DataSet_branches()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_Email = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox_UserName = New System.Windows.Forms.TextBox()
        Me.TextBox_pass2 = New System.Windows.Forms.TextBox()
        Me.CheckBox_admin = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_pass1 = New System.Windows.Forms.TextBox()
        Me.TextBox_userID = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CooperationDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CountryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ManagerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LangtitudeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LatitudeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OglemaplinkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tel2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImageidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchTableAdapter = New talvovio.DataSet_branchesTableAdapters.branchTableAdapter()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PasswordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserName_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdminDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.LastloginDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastIPLoginDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccessIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RandomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConfirmedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column_lock = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column_delete = New System.Windows.Forms.DataGridViewImageColumn()
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_users = New talvovio.DataSet_users()
        Me.UsersTableAdapter = New talvovio.DataSet_usersTableAdapters.usersTableAdapter()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BranchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_branches, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_users, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label_branchname)
        Me.GroupBox1.Controls.Add(Me.ComboBox_branch)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBox_Email)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.TextBox_UserName)
        Me.GroupBox1.Controls.Add(Me.TextBox_pass2)
        Me.GroupBox1.Controls.Add(Me.CheckBox_admin)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox_pass1)
        Me.GroupBox1.Controls.Add(Me.TextBox_userID)
        Me.GroupBox1.Location = New System.Drawing.Point(632, 36)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(399, 292)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Create New User"
        Me.GroupBox1.Visible = False
        '
        'Label_branchname
        '
        Me.Label_branchname.AutoSize = True
        Me.Label_branchname.Location = New System.Drawing.Point(115, 179)
        Me.Label_branchname.Name = "Label_branchname"
        Me.Label_branchname.Size = New System.Drawing.Size(81, 13)
        Me.Label_branchname.TabIndex = 16
        Me.Label_branchname.Text = "Branch of User:"
        '
        'ComboBox_branch
        '
        Me.ComboBox_branch.DataSource = Me.BranchBindingSource
        Me.ComboBox_branch.DisplayMember = "id"
        Me.ComboBox_branch.ValueMember = "id"
        Me.ComboBox_branch.FormattingEnabled = True
        Me.ComboBox_branch.Location = New System.Drawing.Point(113, 155)
        Me.ComboBox_branch.Name = "ComboBox_branch"
        Me.ComboBox_branch.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox_branch.TabIndex = 15
        '
        'BranchBindingSource
        '
        Me.BranchBindingSource.DataMember = "branch"
        Me.BranchBindingSource.DataSource = Me.DataSet_branches
        '
        'DataSet_branches
        '
        Me.DataSet_branches.DataSetName = "DataSet_branches"
        Me.DataSet_branches.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(26, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Branch of User:"
        '
        'TextBox_Email
        '
        Me.TextBox_Email.Location = New System.Drawing.Point(112, 119)
        Me.TextBox_Email.Name = "TextBox_Email"
        Me.TextBox_Email.Size = New System.Drawing.Size(155, 20)
        Me.TextBox_Email.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(35, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Email of User:"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Secur07
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Location = New System.Drawing.Point(357, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(38, 50)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(311, 251)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox_UserName
        '
        Me.TextBox_UserName.Location = New System.Drawing.Point(112, 90)
        Me.TextBox_UserName.Name = "TextBox_UserName"
        Me.TextBox_UserName.Size = New System.Drawing.Size(155, 20)
        Me.TextBox_UserName.TabIndex = 8
        '
        'TextBox_pass2
        '
        Me.TextBox_pass2.Location = New System.Drawing.Point(112, 254)
        Me.TextBox_pass2.Name = "TextBox_pass2"
        Me.TextBox_pass2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_pass2.TabIndex = 7
        '
        'CheckBox_admin
        '
        Me.CheckBox_admin.AutoSize = True
        Me.CheckBox_admin.Location = New System.Drawing.Point(115, 33)
        Me.CheckBox_admin.Name = "CheckBox_admin"
        Me.CheckBox_admin.Size = New System.Drawing.Size(105, 17)
        Me.CheckBox_admin.TabIndex = 6
        Me.CheckBox_admin.Text = "is Administrator ?"
        Me.CheckBox_admin.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 256)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Confirm Password:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(51, 226)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Password:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(32, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Name of User:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(61, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "User ID:"
        '
        'TextBox_pass1
        '
        Me.TextBox_pass1.Location = New System.Drawing.Point(112, 223)
        Me.TextBox_pass1.Name = "TextBox_pass1"
        Me.TextBox_pass1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_pass1.TabIndex = 1
        '
        'TextBox_userID
        '
        Me.TextBox_userID.Location = New System.Drawing.Point(112, 57)
        Me.TextBox_userID.Name = "TextBox_userID"
        Me.TextBox_userID.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_userID.TabIndex = 0
        Me.TextBox_userID.Text = "0"
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.BranchNameDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.CooperationDataGridViewCheckBoxColumn, Me.CityDataGridViewTextBoxColumn, Me.AddressDataGridViewTextBoxColumn, Me.CountryDataGridViewTextBoxColumn, Me.ManagerDataGridViewTextBoxColumn, Me.LangtitudeDataGridViewTextBoxColumn, Me.LatitudeDataGridViewTextBoxColumn, Me.OglemaplinkDataGridViewTextBoxColumn, Me.TelDataGridViewTextBoxColumn, Me.Tel2DataGridViewTextBoxColumn, Me.FaxDataGridViewTextBoxColumn, Me.EmailDataGridViewTextBoxColumn, Me.ImageidDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.BranchBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(918, 318)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(380, 150)
        Me.DataGridView1.TabIndex = 1
        Me.DataGridView1.Visible = False
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        '
        'BranchNameDataGridViewTextBoxColumn
        '
        Me.BranchNameDataGridViewTextBoxColumn.DataPropertyName = "branchName"
        Me.BranchNameDataGridViewTextBoxColumn.HeaderText = "branchName"
        Me.BranchNameDataGridViewTextBoxColumn.Name = "BranchNameDataGridViewTextBoxColumn"
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        '
        'CooperationDataGridViewCheckBoxColumn
        '
        Me.CooperationDataGridViewCheckBoxColumn.DataPropertyName = "Cooperation"
        Me.CooperationDataGridViewCheckBoxColumn.HeaderText = "Cooperation"
        Me.CooperationDataGridViewCheckBoxColumn.Name = "CooperationDataGridViewCheckBoxColumn"
        '
        'CityDataGridViewTextBoxColumn
        '
        Me.CityDataGridViewTextBoxColumn.DataPropertyName = "city"
        Me.CityDataGridViewTextBoxColumn.HeaderText = "city"
        Me.CityDataGridViewTextBoxColumn.Name = "CityDataGridViewTextBoxColumn"
        '
        'AddressDataGridViewTextBoxColumn
        '
        Me.AddressDataGridViewTextBoxColumn.DataPropertyName = "address"
        Me.AddressDataGridViewTextBoxColumn.HeaderText = "address"
        Me.AddressDataGridViewTextBoxColumn.Name = "AddressDataGridViewTextBoxColumn"
        '
        'CountryDataGridViewTextBoxColumn
        '
        Me.CountryDataGridViewTextBoxColumn.DataPropertyName = "country"
        Me.CountryDataGridViewTextBoxColumn.HeaderText = "country"
        Me.CountryDataGridViewTextBoxColumn.Name = "CountryDataGridViewTextBoxColumn"
        '
        'ManagerDataGridViewTextBoxColumn
        '
        Me.ManagerDataGridViewTextBoxColumn.DataPropertyName = "manager"
        Me.ManagerDataGridViewTextBoxColumn.HeaderText = "manager"
        Me.ManagerDataGridViewTextBoxColumn.Name = "ManagerDataGridViewTextBoxColumn"
        '
        'LangtitudeDataGridViewTextBoxColumn
        '
        Me.LangtitudeDataGridViewTextBoxColumn.DataPropertyName = "langtitude"
        Me.LangtitudeDataGridViewTextBoxColumn.HeaderText = "langtitude"
        Me.LangtitudeDataGridViewTextBoxColumn.Name = "LangtitudeDataGridViewTextBoxColumn"
        '
        'LatitudeDataGridViewTextBoxColumn
        '
        Me.LatitudeDataGridViewTextBoxColumn.DataPropertyName = "latitude"
        Me.LatitudeDataGridViewTextBoxColumn.HeaderText = "latitude"
        Me.LatitudeDataGridViewTextBoxColumn.Name = "LatitudeDataGridViewTextBoxColumn"
        '
        'OglemaplinkDataGridViewTextBoxColumn
        '
        Me.OglemaplinkDataGridViewTextBoxColumn.DataPropertyName = "oglemaplink"
        Me.OglemaplinkDataGridViewTextBoxColumn.HeaderText = "oglemaplink"
        Me.OglemaplinkDataGridViewTextBoxColumn.Name = "OglemaplinkDataGridViewTextBoxColumn"
        '
        'TelDataGridViewTextBoxColumn
        '
        Me.TelDataGridViewTextBoxColumn.DataPropertyName = "tel"
        Me.TelDataGridViewTextBoxColumn.HeaderText = "tel"
        Me.TelDataGridViewTextBoxColumn.Name = "TelDataGridViewTextBoxColumn"
        '
        'Tel2DataGridViewTextBoxColumn
        '
        Me.Tel2DataGridViewTextBoxColumn.DataPropertyName = "tel2"
        Me.Tel2DataGridViewTextBoxColumn.HeaderText = "tel2"
        Me.Tel2DataGridViewTextBoxColumn.Name = "Tel2DataGridViewTextBoxColumn"
        '
        'FaxDataGridViewTextBoxColumn
        '
        Me.FaxDataGridViewTextBoxColumn.DataPropertyName = "fax"
        Me.FaxDataGridViewTextBoxColumn.HeaderText = "fax"
        Me.FaxDataGridViewTextBoxColumn.Name = "FaxDataGridViewTextBoxColumn"
        '
        'EmailDataGridViewTextBoxColumn
        '
        Me.EmailDataGridViewTextBoxColumn.DataPropertyName = "email"
        Me.EmailDataGridViewTextBoxColumn.HeaderText = "email"
        Me.EmailDataGridViewTextBoxColumn.Name = "EmailDataGridViewTextBoxColumn"
        '
        'ImageidDataGridViewTextBoxColumn
        '
        Me.ImageidDataGridViewTextBoxColumn.DataPropertyName = "imageid"
        Me.ImageidDataGridViewTextBoxColumn.HeaderText = "imageid"
        Me.ImageidDataGridViewTextBoxColumn.Name = "ImageidDataGridViewTextBoxColumn"
        '
        'BranchTableAdapter
        '
        Me.BranchTableAdapter.ClearBeforeFill = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_ID, Me.PasswordDataGridViewTextBoxColumn, Me.UserName_Column, Me.EmailDataGridViewTextBoxColumn1, Me.BranchIDDataGridViewTextBoxColumn, Me.AdminDataGridViewCheckBoxColumn, Me.LastloginDataGridViewTextBoxColumn, Me.LastIPLoginDataGridViewTextBoxColumn, Me.AccessIDDataGridViewTextBoxColumn, Me.RandomDataGridViewTextBoxColumn, Me.ConfirmedDataGridViewCheckBoxColumn, Me.Column_lock, Me.Column_delete})
        Me.DataGridView2.DataSource = Me.UsersBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(12, 43)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(613, 285)
        Me.DataGridView2.TabIndex = 2
        '
        'Column_ID
        '
        Me.Column_ID.DataPropertyName = "id"
        Me.Column_ID.HeaderText = "ID"
        Me.Column_ID.Name = "Column_ID"
        Me.Column_ID.ReadOnly = True
        Me.Column_ID.Width = 25
        '
        'PasswordDataGridViewTextBoxColumn
        '
        Me.PasswordDataGridViewTextBoxColumn.DataPropertyName = "password"
        Me.PasswordDataGridViewTextBoxColumn.HeaderText = "password"
        Me.PasswordDataGridViewTextBoxColumn.Name = "PasswordDataGridViewTextBoxColumn"
        Me.PasswordDataGridViewTextBoxColumn.ReadOnly = True
        Me.PasswordDataGridViewTextBoxColumn.Visible = False
        '
        'UserName_Column
        '
        Me.UserName_Column.DataPropertyName = "name"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UserName_Column.DefaultCellStyle = DataGridViewCellStyle5
        Me.UserName_Column.HeaderText = "Name"
        Me.UserName_Column.Name = "UserName_Column"
        Me.UserName_Column.ReadOnly = True
        '
        'EmailDataGridViewTextBoxColumn1
        '
        Me.EmailDataGridViewTextBoxColumn1.DataPropertyName = "email"
        Me.EmailDataGridViewTextBoxColumn1.HeaderText = "Email"
        Me.EmailDataGridViewTextBoxColumn1.Name = "EmailDataGridViewTextBoxColumn1"
        Me.EmailDataGridViewTextBoxColumn1.ReadOnly = True
        Me.EmailDataGridViewTextBoxColumn1.Width = 150
        '
        'BranchIDDataGridViewTextBoxColumn
        '
        Me.BranchIDDataGridViewTextBoxColumn.DataPropertyName = "branchID"
        Me.BranchIDDataGridViewTextBoxColumn.HeaderText = "Branch ID"
        Me.BranchIDDataGridViewTextBoxColumn.Name = "BranchIDDataGridViewTextBoxColumn"
        Me.BranchIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.BranchIDDataGridViewTextBoxColumn.Width = 50
        '
        'AdminDataGridViewCheckBoxColumn
        '
        Me.AdminDataGridViewCheckBoxColumn.DataPropertyName = "admin"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle6.NullValue = False
        Me.AdminDataGridViewCheckBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.AdminDataGridViewCheckBoxColumn.HeaderText = "ADM"
        Me.AdminDataGridViewCheckBoxColumn.Name = "AdminDataGridViewCheckBoxColumn"
        Me.AdminDataGridViewCheckBoxColumn.ReadOnly = True
        Me.AdminDataGridViewCheckBoxColumn.ToolTipText = "Is this user admin ?"
        Me.AdminDataGridViewCheckBoxColumn.Width = 35
        '
        'LastloginDataGridViewTextBoxColumn
        '
        Me.LastloginDataGridViewTextBoxColumn.DataPropertyName = "lastlogin"
        Me.LastloginDataGridViewTextBoxColumn.HeaderText = "Last Login"
        Me.LastloginDataGridViewTextBoxColumn.Name = "LastloginDataGridViewTextBoxColumn"
        Me.LastloginDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LastIPLoginDataGridViewTextBoxColumn
        '
        Me.LastIPLoginDataGridViewTextBoxColumn.DataPropertyName = "lastIPLogin"
        Me.LastIPLoginDataGridViewTextBoxColumn.HeaderText = "IP of Last Login"
        Me.LastIPLoginDataGridViewTextBoxColumn.Name = "LastIPLoginDataGridViewTextBoxColumn"
        Me.LastIPLoginDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AccessIDDataGridViewTextBoxColumn
        '
        Me.AccessIDDataGridViewTextBoxColumn.DataPropertyName = "accessID"
        Me.AccessIDDataGridViewTextBoxColumn.HeaderText = "accessID"
        Me.AccessIDDataGridViewTextBoxColumn.Name = "AccessIDDataGridViewTextBoxColumn"
        Me.AccessIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.AccessIDDataGridViewTextBoxColumn.Visible = False
        '
        'RandomDataGridViewTextBoxColumn
        '
        Me.RandomDataGridViewTextBoxColumn.DataPropertyName = "random"
        Me.RandomDataGridViewTextBoxColumn.HeaderText = "random"
        Me.RandomDataGridViewTextBoxColumn.Name = "RandomDataGridViewTextBoxColumn"
        Me.RandomDataGridViewTextBoxColumn.ReadOnly = True
        Me.RandomDataGridViewTextBoxColumn.Visible = False
        '
        'ConfirmedDataGridViewCheckBoxColumn
        '
        Me.ConfirmedDataGridViewCheckBoxColumn.DataPropertyName = "confirmed"
        Me.ConfirmedDataGridViewCheckBoxColumn.HeaderText = "confirmed"
        Me.ConfirmedDataGridViewCheckBoxColumn.Name = "ConfirmedDataGridViewCheckBoxColumn"
        Me.ConfirmedDataGridViewCheckBoxColumn.ReadOnly = True
        Me.ConfirmedDataGridViewCheckBoxColumn.Visible = False
        '
        'Column_lock
        '
        Me.Column_lock.Description = "Lock ths user from login"
        Me.Column_lock.HeaderText = "&"
        Me.Column_lock.Image = My.Resources.Resources.Secur07
        Me.Column_lock.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.Column_lock.Name = "Column_lock"
        Me.Column_lock.ReadOnly = True
        Me.Column_lock.Width = 25
        '
        'Column_delete
        '
        Me.Column_delete.HeaderText = "X"
        Me.Column_delete.Image = My.Resources.Resources.misc06
        Me.Column_delete.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.Column_delete.Name = "Column_delete"
        Me.Column_delete.ReadOnly = True
        Me.Column_delete.ToolTipText = "Delete this user"
        Me.Column_delete.Width = 25
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "users"
        Me.UsersBindingSource.DataSource = Me.DataSet_users
        '
        'DataSet_users
        '
        Me.DataSet_users.DataSetName = "DataSet_users"
        Me.DataSet_users.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Add New User"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.asanpassword
        Me.PictureBox2.Location = New System.Drawing.Point(631, 40)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(420, 288)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'Form_users
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1040, 349)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form_users"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Users Management"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.BranchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_branches, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_users, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox_UserName As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_pass2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_admin As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_pass1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_userID As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_Email As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_branch As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_branches As talvovio.DataSet_branches
    Friend WithEvents BranchBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BranchTableAdapter As talvovio.DataSet_branchesTableAdapters.branchTableAdapter
    Friend WithEvents Label_branchname As System.Windows.Forms.Label
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CooperationDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ManagerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LangtitudeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LatitudeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OglemaplinkDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tel2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImageidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_users As talvovio.DataSet_users
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As talvovio.DataSet_usersTableAdapters.usersTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Column_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PasswordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserName_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdminDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LastloginDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastIPLoginDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccessIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RandomDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConfirmedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column_lock As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column_delete As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
