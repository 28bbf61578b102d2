<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_beginning_inventory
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.tx_comments = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tx_voucherNo = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tx_refrenceNo = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Tx_OperatorName = New System.Windows.Forms.TextBox()
        Me.tx_Operator_id = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BT_Print = New System.Windows.Forms.Button()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.BT_post = New System.Windows.Forms.Button()
        Me.ItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_items = New talvovio.DataSet_items()
        Me.ItemsTableAdapter = New talvovio.DataSet_itemsTableAdapters.itemsTableAdapter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column_add_to_label_print = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Id_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.brand_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Model_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.country_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Image_Column = New System.Windows.Forms.DataGridViewImageColumn()
        Me.partno_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.beginningInventory_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_beginningPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_LastPurchasePrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_LastSalesPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox_filter_name = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Tx_barcode_toAdd = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CheckBox_loaded = New System.Windows.Forms.CheckBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox_wait = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_items, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_wait.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.tx_comments)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.tx_voucherNo)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tx_refrenceNo)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(701, 125)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Voucher information"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(83, 71)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker2.TabIndex = 77
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(487, 71)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'tx_comments
        '
        Me.tx_comments.Location = New System.Drawing.Point(83, 98)
        Me.tx_comments.Name = "tx_comments"
        Me.tx_comments.Size = New System.Drawing.Size(604, 20)
        Me.tx_comments.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 13)
        Me.Label7.TabIndex = 76
        Me.Label7.Text = "Date of Entry:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(518, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 13)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "Voucher ID:"
        '
        'tx_voucherNo
        '
        Me.tx_voucherNo.Enabled = False
        Me.tx_voucherNo.Location = New System.Drawing.Point(588, 44)
        Me.tx_voucherNo.Name = "tx_voucherNo"
        Me.tx_voucherNo.Size = New System.Drawing.Size(100, 20)
        Me.tx_voucherNo.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Refrence No:"
        '
        'tx_refrenceNo
        '
        Me.tx_refrenceNo.Location = New System.Drawing.Point(84, 44)
        Me.tx_refrenceNo.Name = "tx_refrenceNo"
        Me.tx_refrenceNo.Size = New System.Drawing.Size(100, 20)
        Me.tx_refrenceNo.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Comments:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(388, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Date of Counting:"
        '
        'Tx_OperatorName
        '
        Me.Tx_OperatorName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tx_OperatorName.Enabled = False
        Me.Tx_OperatorName.Location = New System.Drawing.Point(60, 86)
        Me.Tx_OperatorName.Name = "Tx_OperatorName"
        Me.Tx_OperatorName.Size = New System.Drawing.Size(148, 20)
        Me.Tx_OperatorName.TabIndex = 59
        '
        'tx_Operator_id
        '
        Me.tx_Operator_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tx_Operator_id.Enabled = False
        Me.tx_Operator_id.Location = New System.Drawing.Point(60, 60)
        Me.tx_Operator_id.Name = "tx_Operator_id"
        Me.tx_Operator_id.Size = New System.Drawing.Size(73, 20)
        Me.tx_Operator_id.TabIndex = 25
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 75
        Me.Label6.Text = "User ID:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Info
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.tx_Operator_id)
        Me.GroupBox2.Controls.Add(Me.Tx_OperatorName)
        Me.GroupBox2.Location = New System.Drawing.Point(719, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(310, 120)
        Me.GroupBox2.TabIndex = 78
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Data Entry Operator"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "Name:"
        '
        'BT_Print
        '
        Me.BT_Print.Image = My.Resources.Resources.printer
        Me.BT_Print.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Print.Location = New System.Drawing.Point(302, 11)
        Me.BT_Print.Name = "BT_Print"
        Me.BT_Print.Size = New System.Drawing.Size(91, 23)
        Me.BT_Print.TabIndex = 82
        Me.BT_Print.Text = "Print"
        Me.BT_Print.UseVisualStyleBackColor = True
        '
        'Bt_new
        '
        Me.Bt_new.Image = My.Resources.Resources.b092
        Me.Bt_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_new.Location = New System.Drawing.Point(132, 11)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(81, 23)
        Me.Bt_new.TabIndex = 81
        Me.Bt_new.Text = "New"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'BT_post
        '
        Me.BT_post.Image = My.Resources.Resources.SAVE
        Me.BT_post.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_post.Location = New System.Drawing.Point(218, 11)
        Me.BT_post.Name = "BT_post"
        Me.BT_post.Size = New System.Drawing.Size(83, 23)
        Me.BT_post.TabIndex = 80
        Me.BT_post.Text = "Save"
        Me.BT_post.UseVisualStyleBackColor = True
        '
        'ItemsBindingSource
        '
        Me.ItemsBindingSource.DataMember = "items"
        Me.ItemsBindingSource.DataSource = Me.DataSet_items
        '
        'DataSet_items
        '
        Me.DataSet_items.DataSetName = "DataSet_items"
        Me.DataSet_items.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ItemsTableAdapter
        '
        Me.ItemsTableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_add_to_label_print, Me.Id_Column, Me.Name_Column, Me.brand_column, Me.Model_Column, Me.country_column, Me.Image_Column, Me.partno_column, Me.beginningInventory_column, Me.column_beginningPrice, Me.column_LastPurchasePrice, Me.column_LastSalesPrice})
        Me.DataGridView1.DataSource = Me.ItemsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 189)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1018, 304)
        Me.DataGridView1.TabIndex = 83
        '
        'Column_add_to_label_print
        '
        Me.Column_add_to_label_print.HeaderText = "..."
        Me.Column_add_to_label_print.Image = My.Resources.Resources.Add_record
        Me.Column_add_to_label_print.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.Column_add_to_label_print.Name = "Column_add_to_label_print"
        Me.Column_add_to_label_print.Width = 20
        '
        'Id_Column
        '
        Me.Id_Column.DataPropertyName = "id"
        Me.Id_Column.HeaderText = "ID"
        Me.Id_Column.Name = "Id_Column"
        Me.Id_Column.ReadOnly = True
        Me.Id_Column.Width = 40
        '
        'Name_Column
        '
        Me.Name_Column.DataPropertyName = "name"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Name_Column.DefaultCellStyle = DataGridViewCellStyle1
        Me.Name_Column.HeaderText = "Item / Service Description"
        Me.Name_Column.Name = "Name_Column"
        Me.Name_Column.ReadOnly = True
        Me.Name_Column.Width = 200
        '
        'brand_column
        '
        Me.brand_column.DataPropertyName = "brand"
        Me.brand_column.HeaderText = "Brand"
        Me.brand_column.Name = "brand_column"
        Me.brand_column.ReadOnly = True
        '
        'Model_Column
        '
        Me.Model_Column.DataPropertyName = "model"
        Me.Model_Column.HeaderText = "Model"
        Me.Model_Column.Name = "Model_Column"
        Me.Model_Column.ReadOnly = True
        '
        'country_column
        '
        Me.country_column.DataPropertyName = "country"
        Me.country_column.HeaderText = "country"
        Me.country_column.Name = "country_column"
        Me.country_column.ReadOnly = True
        Me.country_column.Width = 75
        '
        'Image_Column
        '
        Me.Image_Column.DataPropertyName = "image"
        Me.Image_Column.HeaderText = "Image"
        Me.Image_Column.Name = "Image_Column"
        Me.Image_Column.ReadOnly = True
        Me.Image_Column.Visible = False
        Me.Image_Column.Width = 200
        '
        'partno_column
        '
        Me.partno_column.DataPropertyName = "partno"
        Me.partno_column.HeaderText = "partno"
        Me.partno_column.Name = "partno_column"
        Me.partno_column.ReadOnly = True
        '
        'beginningInventory_column
        '
        Me.beginningInventory_column.DataPropertyName = "beginningInventory"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.beginningInventory_column.DefaultCellStyle = DataGridViewCellStyle2
        Me.beginningInventory_column.HeaderText = "Inventory"
        Me.beginningInventory_column.Name = "beginningInventory_column"
        '
        'column_beginningPrice
        '
        Me.column_beginningPrice.DataPropertyName = "beginningPrice"
        Me.column_beginningPrice.HeaderText = "Price"
        Me.column_beginningPrice.Name = "column_beginningPrice"
        '
        'column_LastPurchasePrice
        '
        Me.column_LastPurchasePrice.DataPropertyName = "LastPurchasePrice"
        Me.column_LastPurchasePrice.HeaderText = "Purchase Price"
        Me.column_LastPurchasePrice.Name = "column_LastPurchasePrice"
        '
        'column_LastSalesPrice
        '
        Me.column_LastSalesPrice.DataPropertyName = "LastSalesPrice"
        Me.column_LastSalesPrice.HeaderText = "Sales Price"
        Me.column_LastSalesPrice.Name = "column_LastSalesPrice"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(1018, 167)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 13)
        Me.Label8.TabIndex = 91
        Me.Label8.Text = ")"
        '
        'TextBox_filter_name
        '
        Me.TextBox_filter_name.Location = New System.Drawing.Point(814, 164)
        Me.TextBox_filter_name.Name = "TextBox_filter_name"
        Me.TextBox_filter_name.Size = New System.Drawing.Size(203, 20)
        Me.TextBox_filter_name.TabIndex = 89
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(766, 167)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 88
        Me.Label12.Text = "Search ("
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(329, 330)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 134)
        Me.ListBox1.TabIndex = 78
        Me.ListBox1.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 164)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 13)
        Me.Label9.TabIndex = 92
        Me.Label9.Text = "Add by Barcodes:"
        '
        'Tx_barcode_toAdd
        '
        Me.Tx_barcode_toAdd.Location = New System.Drawing.Point(105, 161)
        Me.Tx_barcode_toAdd.Name = "Tx_barcode_toAdd"
        Me.Tx_barcode_toAdd.Size = New System.Drawing.Size(203, 20)
        Me.Tx_barcode_toAdd.TabIndex = 93
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(326, 164)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 13)
        Me.Label10.TabIndex = 94
        Me.Label10.Text = "Add by Barcodes:"
        '
        'CheckBox_loaded
        '
        Me.CheckBox_loaded.AutoSize = True
        Me.CheckBox_loaded.Location = New System.Drawing.Point(523, 3)
        Me.CheckBox_loaded.Name = "CheckBox_loaded"
        Me.CheckBox_loaded.Size = New System.Drawing.Size(111, 17)
        Me.CheckBox_loaded.TabIndex = 95
        Me.CheckBox_loaded.Text = "CheckBox_loaded"
        Me.CheckBox_loaded.UseVisualStyleBackColor = True
        Me.CheckBox_loaded.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 36)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(728, 23)
        Me.ProgressBar1.TabIndex = 96
        '
        'GroupBox_wait
        '
        Me.GroupBox_wait.Controls.Add(Me.ProgressBar1)
        Me.GroupBox_wait.Location = New System.Drawing.Point(115, 272)
        Me.GroupBox_wait.Name = "GroupBox_wait"
        Me.GroupBox_wait.Size = New System.Drawing.Size(766, 70)
        Me.GroupBox_wait.TabIndex = 97
        Me.GroupBox_wait.TabStop = False
        Me.GroupBox_wait.Text = "Please wait ..."
        Me.GroupBox_wait.Visible = False
        '
        'Form_beginning_inventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1042, 505)
        Me.Controls.Add(Me.GroupBox_wait)
        Me.Controls.Add(Me.CheckBox_loaded)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Tx_barcode_toAdd)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Bt_new)
        Me.Controls.Add(Me.BT_post)
        Me.Controls.Add(Me.BT_Print)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox_filter_name)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "Form_beginning_inventory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Beginning Inventory of Items"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_items, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_wait.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents tx_comments As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tx_voucherNo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tx_refrenceNo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Tx_OperatorName As System.Windows.Forms.TextBox
    Friend WithEvents tx_Operator_id As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BT_Print As System.Windows.Forms.Button
    Friend WithEvents BT_post As System.Windows.Forms.Button
    Friend WithEvents Bt_new As System.Windows.Forms.Button
    Friend WithEvents ItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_items As talvovio.DataSet_items
    Friend WithEvents ItemsTableAdapter As talvovio.DataSet_itemsTableAdapters.itemsTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox_filter_name As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Tx_barcode_toAdd As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Column_add_to_label_print As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Id_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents brand_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Model_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents country_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Image_Column As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents partno_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents beginningInventory_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents column_beginningPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents column_LastPurchasePrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents column_LastSalesPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox_loaded As System.Windows.Forms.CheckBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox_wait As System.Windows.Forms.GroupBox
End Class
