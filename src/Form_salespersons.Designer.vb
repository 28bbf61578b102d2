<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_salespersons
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
        Me.Id_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.family_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nationality_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mobile_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Email_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Percentage_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountID_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalespersonsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_salespersons = New talvovio.DataSet_salespersons()
        Me.SalespersonsTableAdapter = New talvovio.DataSet_salespersonsTableAdapters.salespersonsTableAdapter()
        Me.TextBox_ID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox_fname = New System.Windows.Forms.TextBox()
        Me.TextBox_lname = New System.Windows.Forms.TextBox()
        Me.TextBox_mobile = New System.Windows.Forms.TextBox()
        Me.TextBox_Email = New System.Windows.Forms.TextBox()
        Me.TextBox_comission = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.BT_post = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalespersonsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_salespersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id_Column, Me.Name_Column, Me.family_Column, Me.Nationality_Column, Me.Mobile_Column, Me.Email_Column, Me.Percentage_Column, Me.AccountID_column})
        Me.DataGridView1.DataSource = Me.SalespersonsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(25, 170)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(723, 218)
        Me.DataGridView1.TabIndex = 0
        '
        'Id_Column
        '
        Me.Id_Column.DataPropertyName = "id"
        Me.Id_Column.HeaderText = "ID"
        Me.Id_Column.Name = "Id_Column"
        Me.Id_Column.Width = 25
        '
        'Name_Column
        '
        Me.Name_Column.DataPropertyName = "name"
        Me.Name_Column.HeaderText = "First Name"
        Me.Name_Column.Name = "Name_Column"
        '
        'family_Column
        '
        Me.family_Column.DataPropertyName = "family"
        Me.family_Column.HeaderText = "Last Name"
        Me.family_Column.Name = "family_Column"
        '
        'Nationality_Column
        '
        Me.Nationality_Column.DataPropertyName = "nationality"
        Me.Nationality_Column.HeaderText = "Nationality"
        Me.Nationality_Column.Name = "Nationality_Column"
        '
        'Mobile_Column
        '
        Me.Mobile_Column.DataPropertyName = "mobile"
        Me.Mobile_Column.HeaderText = "Mobile No"
        Me.Mobile_Column.Name = "Mobile_Column"
        Me.Mobile_Column.Width = 150
        '
        'Email_Column
        '
        Me.Email_Column.DataPropertyName = "email"
        Me.Email_Column.HeaderText = "Email"
        Me.Email_Column.Name = "Email_Column"
        Me.Email_Column.Width = 200
        '
        'Percentage_Column
        '
        Me.Percentage_Column.DataPropertyName = "percentage"
        Me.Percentage_Column.HeaderText = "% Cmsn"
        Me.Percentage_Column.Name = "Percentage_Column"
        Me.Percentage_Column.ToolTipText = "% Comission"
        Me.Percentage_Column.Width = 45
        '
        'AccountID_column
        '
        Me.AccountID_column.DataPropertyName = "accountID"
        Me.AccountID_column.HeaderText = "AccountID"
        Me.AccountID_column.Name = "AccountID_column"
        Me.AccountID_column.Visible = False
        '
        'SalespersonsBindingSource
        '
        Me.SalespersonsBindingSource.DataMember = "salespersons"
        Me.SalespersonsBindingSource.DataSource = Me.DataSet_salespersons
        '
        'DataSet_salespersons
        '
        Me.DataSet_salespersons.DataSetName = "DataSet_salespersons"
        Me.DataSet_salespersons.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SalespersonsTableAdapter
        '
        Me.SalespersonsTableAdapter.ClearBeforeFill = True
        '
        'TextBox_ID
        '
        Me.TextBox_ID.Location = New System.Drawing.Point(89, 44)
        Me.TextBox_ID.Name = "TextBox_ID"
        Me.TextBox_ID.ReadOnly = True
        Me.TextBox_ID.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_ID.TabIndex = 1
        Me.TextBox_ID.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(65, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "ID:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(234, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Email:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(21, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Commission:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(26, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "First Name:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(210, 79)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Last Name:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(28, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Mobile No:"
        '
        'TextBox_fname
        '
        Me.TextBox_fname.Location = New System.Drawing.Point(89, 73)
        Me.TextBox_fname.Name = "TextBox_fname"
        Me.TextBox_fname.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_fname.TabIndex = 1
        '
        'TextBox_lname
        '
        Me.TextBox_lname.Location = New System.Drawing.Point(274, 76)
        Me.TextBox_lname.Name = "TextBox_lname"
        Me.TextBox_lname.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_lname.TabIndex = 2
        '
        'TextBox_mobile
        '
        Me.TextBox_mobile.Location = New System.Drawing.Point(89, 100)
        Me.TextBox_mobile.Name = "TextBox_mobile"
        Me.TextBox_mobile.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_mobile.TabIndex = 3
        '
        'TextBox_Email
        '
        Me.TextBox_Email.Location = New System.Drawing.Point(272, 100)
        Me.TextBox_Email.Name = "TextBox_Email"
        Me.TextBox_Email.Size = New System.Drawing.Size(191, 20)
        Me.TextBox_Email.TabIndex = 4
        '
        'TextBox_comission
        '
        Me.TextBox_comission.Location = New System.Drawing.Point(89, 127)
        Me.TextBox_comission.Name = "TextBox_comission"
        Me.TextBox_comission.Size = New System.Drawing.Size(39, 20)
        Me.TextBox_comission.TabIndex = 5
        Me.TextBox_comission.Text = "5"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(131, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "% of sales"
        '
        'Bt_new
        '
        Me.Bt_new.Image = My.Resources.Resources.b092
        Me.Bt_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_new.Location = New System.Drawing.Point(57, 17)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(134, 23)
        Me.Bt_new.TabIndex = 7
        Me.Bt_new.Text = "New Sales person"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'BT_post
        '
        Me.BT_post.Image = My.Resources.Resources.SAVE
        Me.BT_post.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_post.Location = New System.Drawing.Point(323, 131)
        Me.BT_post.Name = "BT_post"
        Me.BT_post.Size = New System.Drawing.Size(140, 33)
        Me.BT_post.TabIndex = 6
        Me.BT_post.Text = "Save"
        Me.BT_post.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Dock___áFinder___alt
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(649, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(116, 88)
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'Form_salespersons
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(762, 400)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Bt_new)
        Me.Controls.Add(Me.BT_post)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_comission)
        Me.Controls.Add(Me.TextBox_Email)
        Me.Controls.Add(Me.TextBox_mobile)
        Me.Controls.Add(Me.TextBox_lname)
        Me.Controls.Add(Me.TextBox_fname)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_ID)
        Me.Controls.Add(Me.DataGridView1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_salespersons"
        Me.ShowIcon = False
        Me.Text = "Sales persons in iGreen accounting"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalespersonsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_salespersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_salespersons As talvovio.DataSet_salespersons
    Friend WithEvents SalespersonsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalespersonsTableAdapter As talvovio.DataSet_salespersonsTableAdapters.salespersonsTableAdapter
    Friend WithEvents TextBox_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox_fname As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_lname As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mobile As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Email As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_comission As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Bt_new As System.Windows.Forms.Button
    Friend WithEvents BT_post As System.Windows.Forms.Button
    Friend WithEvents Id_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents family_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nationality_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mobile_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Percentage_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountID_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
