<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_supplier_list2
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
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Clients_new = New talvovio.DataSet_Clients_new()
        Me.ClientsTableAdapter = New talvovio.DataSet_Clients_newTableAdapters.clientsTableAdapter()
        Me._Column_AccountID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_tel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_DeliveryAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_filter = New System.Windows.Forms.TextBox()
        Me.CheckBox_Customers = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Vendors = New System.Windows.Forms.CheckBox()
        Me.CheckBox_selected = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tx_customerCode = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tx_customerName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Tx_tel = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tx_address = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Tx_deliveryAddress = New System.Windows.Forms.TextBox()
        Me.RadioButton_customer = New System.Windows.Forms.RadioButton()
        Me.RadioButton_vendor = New System.Windows.Forms.RadioButton()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.BT_post = New System.Windows.Forms.Button()
        Me.Button_select = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Clients_new, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._Column_AccountID, Me._Column_name, Me._Column_tel, Me._Column_address, Me._Column_DeliveryAddress})
        Me.DataGridView1.DataSource = Me.ClientsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 38)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(660, 290)
        Me.DataGridView1.TabIndex = 1
        '
        'ClientsBindingSource
        '
        Me.ClientsBindingSource.DataMember = "clients"
        Me.ClientsBindingSource.DataSource = Me.DataSet_Clients_new
        '
        'DataSet_Clients_new
        '
        Me.DataSet_Clients_new.DataSetName = "DataSet_Clients_new"
        Me.DataSet_Clients_new.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClientsTableAdapter
        '
        Me.ClientsTableAdapter.ClearBeforeFill = True
        '
        '_Column_AccountID
        '
        Me._Column_AccountID.DataPropertyName = "AccountID"
        Me._Column_AccountID.HeaderText = "Code"
        Me._Column_AccountID.Name = "_Column_AccountID"
        Me._Column_AccountID.ReadOnly = True
        Me._Column_AccountID.Width = 80
        '
        '_Column_name
        '
        Me._Column_name.DataPropertyName = "name"
        Me._Column_name.HeaderText = "Name"
        Me._Column_name.Name = "_Column_name"
        Me._Column_name.ReadOnly = True
        Me._Column_name.Width = 200
        '
        '_Column_tel
        '
        Me._Column_tel.DataPropertyName = "tel"
        Me._Column_tel.HeaderText = "Tel"
        Me._Column_tel.Name = "_Column_tel"
        Me._Column_tel.ReadOnly = True
        '
        '_Column_address
        '
        Me._Column_address.DataPropertyName = "address"
        Me._Column_address.HeaderText = "Address"
        Me._Column_address.Name = "_Column_address"
        Me._Column_address.ReadOnly = True
        Me._Column_address.Width = 140
        '
        '_Column_DeliveryAddress
        '
        Me._Column_DeliveryAddress.DataPropertyName = "DeliveryAddress"
        Me._Column_DeliveryAddress.HeaderText = "Delivery Address"
        Me._Column_DeliveryAddress.Name = "_Column_DeliveryAddress"
        Me._Column_DeliveryAddress.ReadOnly = True
        Me._Column_DeliveryAddress.Width = 120
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Find:"
        '
        'TextBox_filter
        '
        Me.TextBox_filter.Location = New System.Drawing.Point(48, 12)
        Me.TextBox_filter.Name = "TextBox_filter"
        Me.TextBox_filter.Size = New System.Drawing.Size(300, 20)
        Me.TextBox_filter.TabIndex = 0
        '
        'CheckBox_Customers
        '
        Me.CheckBox_Customers.AutoSize = True
        Me.CheckBox_Customers.Location = New System.Drawing.Point(370, 14)
        Me.CheckBox_Customers.Name = "CheckBox_Customers"
        Me.CheckBox_Customers.Size = New System.Drawing.Size(75, 17)
        Me.CheckBox_Customers.TabIndex = 11
        Me.CheckBox_Customers.Text = "Customers"
        Me.CheckBox_Customers.UseVisualStyleBackColor = True
        '
        'CheckBox_Vendors
        '
        Me.CheckBox_Vendors.AutoSize = True
        Me.CheckBox_Vendors.Location = New System.Drawing.Point(460, 14)
        Me.CheckBox_Vendors.Name = "CheckBox_Vendors"
        Me.CheckBox_Vendors.Size = New System.Drawing.Size(65, 17)
        Me.CheckBox_Vendors.TabIndex = 12
        Me.CheckBox_Vendors.Text = "Vendors"
        Me.CheckBox_Vendors.UseVisualStyleBackColor = True
        '
        'CheckBox_selected
        '
        Me.CheckBox_selected.AutoSize = True
        Me.CheckBox_selected.Location = New System.Drawing.Point(560, 14)
        Me.CheckBox_selected.Name = "CheckBox_selected"
        Me.CheckBox_selected.Size = New System.Drawing.Size(68, 17)
        Me.CheckBox_selected.TabIndex = 13
        Me.CheckBox_selected.Text = "selected"
        Me.CheckBox_selected.UseVisualStyleBackColor = True
        Me.CheckBox_selected.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.tx_customerCode)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.tx_customerName)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Tx_tel)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Tx_address)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Tx_deliveryAddress)
        Me.GroupBox1.Controls.Add(Me.RadioButton_customer)
        Me.GroupBox1.Controls.Add(Me.RadioButton_vendor)
        Me.GroupBox1.Controls.Add(Me.Bt_new)
        Me.GroupBox1.Controls.Add(Me.BT_post)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 334)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(540, 130)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Client"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Code:"
        '
        'tx_customerCode
        '
        Me.tx_customerCode.Location = New System.Drawing.Point(95, 19)
        Me.tx_customerCode.Name = "tx_customerCode"
        Me.tx_customerCode.ReadOnly = True
        Me.tx_customerCode.Size = New System.Drawing.Size(90, 20)
        Me.tx_customerCode.TabIndex = 1
        Me.tx_customerCode.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(200, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Name:"
        '
        'tx_customerName
        '
        Me.tx_customerName.Location = New System.Drawing.Point(244, 19)
        Me.tx_customerName.Name = "tx_customerName"
        Me.tx_customerName.Size = New System.Drawing.Size(280, 20)
        Me.tx_customerName.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Tel:"
        '
        'Tx_tel
        '
        Me.Tx_tel.Location = New System.Drawing.Point(95, 45)
        Me.Tx_tel.Name = "Tx_tel"
        Me.Tx_tel.Size = New System.Drawing.Size(150, 20)
        Me.Tx_tel.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Address:"
        '
        'Tx_address
        '
        Me.Tx_address.Location = New System.Drawing.Point(95, 71)
        Me.Tx_address.Name = "Tx_address"
        Me.Tx_address.Size = New System.Drawing.Size(429, 20)
        Me.Tx_address.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Delivery Addr.:"
        '
        'Tx_deliveryAddress
        '
        Me.Tx_deliveryAddress.Location = New System.Drawing.Point(95, 97)
        Me.Tx_deliveryAddress.Name = "Tx_deliveryAddress"
        Me.Tx_deliveryAddress.Size = New System.Drawing.Size(429, 20)
        Me.Tx_deliveryAddress.TabIndex = 9
        '
        'RadioButton_customer
        '
        Me.RadioButton_customer.AutoSize = True
        Me.RadioButton_customer.Checked = True
        Me.RadioButton_customer.Location = New System.Drawing.Point(260, 46)
        Me.RadioButton_customer.Name = "RadioButton_customer"
        Me.RadioButton_customer.Size = New System.Drawing.Size(69, 17)
        Me.RadioButton_customer.TabIndex = 10
        Me.RadioButton_customer.TabStop = True
        Me.RadioButton_customer.Text = "Customer"
        Me.RadioButton_customer.UseVisualStyleBackColor = True
        '
        'RadioButton_vendor
        '
        Me.RadioButton_vendor.AutoSize = True
        Me.RadioButton_vendor.Location = New System.Drawing.Point(340, 46)
        Me.RadioButton_vendor.Name = "RadioButton_vendor"
        Me.RadioButton_vendor.Size = New System.Drawing.Size(59, 17)
        Me.RadioButton_vendor.TabIndex = 11
        Me.RadioButton_vendor.Text = "Vendor"
        Me.RadioButton_vendor.UseVisualStyleBackColor = True
        '
        'Bt_new
        '
        Me.Bt_new.Location = New System.Drawing.Point(410, 43)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(55, 24)
        Me.Bt_new.TabIndex = 12
        Me.Bt_new.Text = "New"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'BT_post
        '
        Me.BT_post.Location = New System.Drawing.Point(469, 43)
        Me.BT_post.Name = "BT_post"
        Me.BT_post.Size = New System.Drawing.Size(55, 24)
        Me.BT_post.TabIndex = 13
        Me.BT_post.Text = "Save"
        Me.BT_post.UseVisualStyleBackColor = True
        '
        'Button_select
        '
        Me.Button_select.Location = New System.Drawing.Point(562, 340)
        Me.Button_select.Name = "Button_select"
        Me.Button_select.Size = New System.Drawing.Size(110, 40)
        Me.Button_select.TabIndex = 3
        Me.Button_select.Text = "Select"
        Me.Button_select.UseVisualStyleBackColor = True
        '
        'Form_supplier_list2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 476)
        Me.Controls.Add(Me.Button_select)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CheckBox_selected)
        Me.Controls.Add(Me.CheckBox_Vendors)
        Me.Controls.Add(Me.CheckBox_Customers)
        Me.Controls.Add(Me.TextBox_filter)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_supplier_list2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vendors / Suppliers"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Clients_new, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Clients_new As talvovio.DataSet_Clients_new
    Friend WithEvents ClientsTableAdapter As talvovio.DataSet_Clients_newTableAdapters.clientsTableAdapter
    Friend WithEvents _Column_AccountID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_tel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_DeliveryAddress As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_filter As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Customers As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Vendors As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_selected As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tx_customerCode As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tx_customerName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Tx_tel As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Tx_address As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Tx_deliveryAddress As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton_customer As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_vendor As System.Windows.Forms.RadioButton
    Friend WithEvents Bt_new As System.Windows.Forms.Button
    Friend WithEvents BT_post As System.Windows.Forms.Button
    Friend WithEvents Button_select As System.Windows.Forms.Button
End Class
