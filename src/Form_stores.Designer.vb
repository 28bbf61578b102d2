<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_stores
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
        Me.StoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_stores = New talvovio.DataSet_stores()
        Me.StoresTableAdapter = New talvovio.DataSet_storesTableAdapters.storesTableAdapter()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.BT_post = New System.Windows.Forms.Button()
        Me.Tx_ID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tx_Address = New System.Windows.Forms.TextBox()
        Me.tx_country = New System.Windows.Forms.TextBox()
        Me.Tx_Name = New System.Windows.Forms.TextBox()
        Me.Tx_City = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tx_manager = New System.Windows.Forms.TextBox()
        Me.tx_tel = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tx_description = New System.Windows.Forms.TextBox()
        Me.Column_select = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column_Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Tel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Manager = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_City = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Country = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_stores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_select, Me.Column_Id, Me.Column_Name, Me.Column_Tel, Me.Column_Manager, Me.Column_Address, Me.Column_City, Me.Column_Country, Me.column_description})
        Me.DataGridView1.DataSource = Me.StoresBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 217)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(778, 346)
        Me.DataGridView1.TabIndex = 0
        '
        'StoresBindingSource
        '
        Me.StoresBindingSource.DataMember = "stores"
        Me.StoresBindingSource.DataSource = Me.DataSet_stores
        '
        'DataSet_stores
        '
        Me.DataSet_stores.DataSetName = "DataSet_stores"
        Me.DataSet_stores.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StoresTableAdapter
        '
        Me.StoresTableAdapter.ClearBeforeFill = True
        '
        'Bt_new
        '
        Me.Bt_new.Image = My.Resources.Resources.b092
        Me.Bt_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_new.Location = New System.Drawing.Point(12, 22)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(144, 35)
        Me.Bt_new.TabIndex = 11
        Me.Bt_new.Text = "New"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'BT_post
        '
        Me.BT_post.Enabled = False
        Me.BT_post.Image = My.Resources.Resources.SAVE
        Me.BT_post.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_post.Location = New System.Drawing.Point(600, 167)
        Me.BT_post.Name = "BT_post"
        Me.BT_post.Size = New System.Drawing.Size(163, 33)
        Me.BT_post.TabIndex = 10
        Me.BT_post.Text = "----"
        Me.BT_post.UseVisualStyleBackColor = True
        '
        'Tx_ID
        '
        Me.Tx_ID.Enabled = False
        Me.Tx_ID.Location = New System.Drawing.Point(248, 22)
        Me.Tx_ID.Name = "Tx_ID"
        Me.Tx_ID.ReadOnly = True
        Me.Tx_ID.Size = New System.Drawing.Size(100, 20)
        Me.Tx_ID.TabIndex = 12
        Me.Tx_ID.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(194, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Store ID:"
        '
        'tx_Address
        '
        Me.tx_Address.Location = New System.Drawing.Point(248, 49)
        Me.tx_Address.Name = "tx_Address"
        Me.tx_Address.Size = New System.Drawing.Size(515, 20)
        Me.tx_Address.TabIndex = 16
        '
        'tx_country
        '
        Me.tx_country.Location = New System.Drawing.Point(609, 78)
        Me.tx_country.Name = "tx_country"
        Me.tx_country.Size = New System.Drawing.Size(154, 20)
        Me.tx_country.TabIndex = 17
        '
        'Tx_Name
        '
        Me.Tx_Name.Location = New System.Drawing.Point(609, 22)
        Me.Tx_Name.Name = "Tx_Name"
        Me.Tx_Name.Size = New System.Drawing.Size(154, 20)
        Me.Tx_Name.TabIndex = 18
        '
        'Tx_City
        '
        Me.Tx_City.Location = New System.Drawing.Point(248, 76)
        Me.Tx_City.Name = "Tx_City"
        Me.Tx_City.Size = New System.Drawing.Size(154, 20)
        Me.Tx_City.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(172, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Store Addres:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(528, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Store Country:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(188, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Store City:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(536, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 13)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Store Name:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(191, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Manager:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(577, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 13)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Tel:"
        '
        'tx_manager
        '
        Me.tx_manager.Location = New System.Drawing.Point(248, 103)
        Me.tx_manager.Name = "tx_manager"
        Me.tx_manager.Size = New System.Drawing.Size(154, 20)
        Me.tx_manager.TabIndex = 27
        '
        'tx_tel
        '
        Me.tx_tel.Location = New System.Drawing.Point(609, 104)
        Me.tx_tel.Name = "tx_tel"
        Me.tx_tel.Size = New System.Drawing.Size(154, 20)
        Me.tx_tel.TabIndex = 26
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(180, 134)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 13)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Description:"
        '
        'tx_description
        '
        Me.tx_description.Location = New System.Drawing.Point(248, 130)
        Me.tx_description.Name = "tx_description"
        Me.tx_description.Size = New System.Drawing.Size(515, 20)
        Me.tx_description.TabIndex = 30
        '
        'Column_select
        '
        Me.Column_select.HeaderText = ""
        Me.Column_select.Image = My.Resources.Resources.Customize
        Me.Column_select.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.Column_select.Name = "Column_select"
        Me.Column_select.ReadOnly = True
        Me.Column_select.Width = 25
        '
        'Column_Id
        '
        Me.Column_Id.DataPropertyName = "id"
        Me.Column_Id.HeaderText = "ID"
        Me.Column_Id.Name = "Column_Id"
        Me.Column_Id.ReadOnly = True
        Me.Column_Id.Width = 30
        '
        'Column_Name
        '
        Me.Column_Name.DataPropertyName = "storeName"
        Me.Column_Name.HeaderText = "Name"
        Me.Column_Name.Name = "Column_Name"
        Me.Column_Name.ReadOnly = True
        Me.Column_Name.Width = 70
        '
        'Column_Tel
        '
        Me.Column_Tel.DataPropertyName = "tel"
        Me.Column_Tel.HeaderText = "Tel"
        Me.Column_Tel.Name = "Column_Tel"
        Me.Column_Tel.ReadOnly = True
        '
        'Column_Manager
        '
        Me.Column_Manager.DataPropertyName = "Manager"
        Me.Column_Manager.HeaderText = "Manager"
        Me.Column_Manager.Name = "Column_Manager"
        Me.Column_Manager.ReadOnly = True
        Me.Column_Manager.Width = 70
        '
        'Column_Address
        '
        Me.Column_Address.DataPropertyName = "address"
        Me.Column_Address.HeaderText = "Address"
        Me.Column_Address.Name = "Column_Address"
        Me.Column_Address.ReadOnly = True
        Me.Column_Address.Width = 300
        '
        'Column_City
        '
        Me.Column_City.DataPropertyName = "city"
        Me.Column_City.HeaderText = "City"
        Me.Column_City.Name = "Column_City"
        Me.Column_City.ReadOnly = True
        Me.Column_City.Width = 70
        '
        'Column_Country
        '
        Me.Column_Country.DataPropertyName = "country"
        Me.Column_Country.HeaderText = "Country"
        Me.Column_Country.Name = "Column_Country"
        Me.Column_Country.ReadOnly = True
        Me.Column_Country.Width = 70
        '
        'column_description
        '
        Me.column_description.DataPropertyName = "description"
        Me.column_description.HeaderText = "Description"
        Me.column_description.Name = "column_description"
        Me.column_description.ReadOnly = True
        Me.column_description.Width = 400
        '
        'Form_stores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 580)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.tx_description)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tx_manager)
        Me.Controls.Add(Me.tx_tel)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Tx_City)
        Me.Controls.Add(Me.Tx_Name)
        Me.Controls.Add(Me.tx_country)
        Me.Controls.Add(Me.tx_Address)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Tx_ID)
        Me.Controls.Add(Me.Bt_new)
        Me.Controls.Add(Me.BT_post)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form_stores"
        Me.Text = "Form_stores"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_stores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_stores As talvovio.DataSet_stores
    Friend WithEvents StoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StoresTableAdapter As talvovio.DataSet_storesTableAdapters.storesTableAdapter
    Friend WithEvents Bt_new As System.Windows.Forms.Button
    Friend WithEvents BT_post As System.Windows.Forms.Button
    Friend WithEvents Tx_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tx_Address As System.Windows.Forms.TextBox
    Friend WithEvents tx_country As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Name As System.Windows.Forms.TextBox
    Friend WithEvents Tx_City As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tx_manager As System.Windows.Forms.TextBox
    Friend WithEvents tx_tel As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tx_description As System.Windows.Forms.TextBox
    Friend WithEvents Column_select As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column_Id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Tel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Manager As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_City As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Country As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents column_description As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
