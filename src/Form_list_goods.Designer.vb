<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_list_goods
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_items = New talvovio.DataSet_items()
        Me.ItemsTableAdapter = New talvovio.DataSet_itemsTableAdapters.itemsTableAdapter()
        Me.tx_name = New System.Windows.Forms.TextBox()
        Me.Tx_code = New System.Windows.Forms.TextBox()
        Me.TX_model = New System.Windows.Forms.TextBox()
        Me.TX_partno = New System.Windows.Forms.TextBox()
        Me.TX_Color = New System.Windows.Forms.TextBox()
        Me.TX_country = New System.Windows.Forms.TextBox()
        Me.TX_Brand = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button_ZoomIn_main = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox_main = New System.Windows.Forms.PictureBox()
        Me.Button_ZoomOut_main = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox_filter_name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_stockBalance = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TX_barcode = New System.Windows.Forms.TextBox()
        Me.CheckBox_isService = New System.Windows.Forms.CheckBox()
        Me.Id_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.brand_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Model_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.barcode1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.partno_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.color_clumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Image_Column = New System.Windows.Forms.DataGridViewImageColumn()
        Me.country_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.color_column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.LastSalesPrice_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Service = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_items, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox_main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id_Column, Me.Name_Column, Me.brand_column, Me.Model_Column, Me.barcode1, Me.partno_column, Me.color_clumn2, Me.Image_Column, Me.country_column, Me.color_column, Me.LastSalesPrice_column, Me.Service})
        Me.DataGridView1.DataSource = Me.ItemsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(8, 44)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(774, 420)
        Me.DataGridView1.TabIndex = 2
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
        'tx_name
        '
        Me.tx_name.Location = New System.Drawing.Point(788, 308)
        Me.tx_name.Name = "tx_name"
        Me.tx_name.ReadOnly = True
        Me.tx_name.Size = New System.Drawing.Size(307, 20)
        Me.tx_name.TabIndex = 1
        '
        'Tx_code
        '
        Me.Tx_code.Location = New System.Drawing.Point(788, 282)
        Me.Tx_code.Name = "Tx_code"
        Me.Tx_code.ReadOnly = True
        Me.Tx_code.Size = New System.Drawing.Size(77, 20)
        Me.Tx_code.TabIndex = 2
        Me.Tx_code.Text = "0"
        '
        'TX_model
        '
        Me.TX_model.Location = New System.Drawing.Point(788, 360)
        Me.TX_model.Name = "TX_model"
        Me.TX_model.ReadOnly = True
        Me.TX_model.Size = New System.Drawing.Size(307, 20)
        Me.TX_model.TabIndex = 4
        '
        'TX_partno
        '
        Me.TX_partno.Location = New System.Drawing.Point(788, 438)
        Me.TX_partno.Name = "TX_partno"
        Me.TX_partno.ReadOnly = True
        Me.TX_partno.Size = New System.Drawing.Size(307, 20)
        Me.TX_partno.TabIndex = 5
        '
        'TX_Color
        '
        Me.TX_Color.Location = New System.Drawing.Point(788, 412)
        Me.TX_Color.Name = "TX_Color"
        Me.TX_Color.ReadOnly = True
        Me.TX_Color.Size = New System.Drawing.Size(133, 20)
        Me.TX_Color.TabIndex = 6
        '
        'TX_country
        '
        Me.TX_country.Location = New System.Drawing.Point(927, 412)
        Me.TX_country.Name = "TX_country"
        Me.TX_country.ReadOnly = True
        Me.TX_country.Size = New System.Drawing.Size(168, 20)
        Me.TX_country.TabIndex = 7
        '
        'TX_Brand
        '
        Me.TX_Brand.Location = New System.Drawing.Point(788, 334)
        Me.TX_Brand.Name = "TX_Brand"
        Me.TX_Brand.ReadOnly = True
        Me.TX_Brand.Size = New System.Drawing.Size(307, 20)
        Me.TX_Brand.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.b092
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(8, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(185, 34)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Add New Item / Goods"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button_ZoomIn_main
        '
        Me.Button_ZoomIn_main.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ZoomIn_main.Location = New System.Drawing.Point(786, 19)
        Me.Button_ZoomIn_main.Name = "Button_ZoomIn_main"
        Me.Button_ZoomIn_main.Size = New System.Drawing.Size(27, 23)
        Me.Button_ZoomIn_main.TabIndex = 35
        Me.Button_ZoomIn_main.Text = "+"
        Me.Button_ZoomIn_main.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.PictureBox_main)
        Me.Panel1.Location = New System.Drawing.Point(788, 47)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(307, 229)
        Me.Panel1.TabIndex = 33
        '
        'PictureBox_main
        '
        Me.PictureBox_main.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_main.Location = New System.Drawing.Point(3, 0)
        Me.PictureBox_main.Name = "PictureBox_main"
        Me.PictureBox_main.Size = New System.Drawing.Size(304, 226)
        Me.PictureBox_main.TabIndex = 10
        Me.PictureBox_main.TabStop = False
        '
        'Button_ZoomOut_main
        '
        Me.Button_ZoomOut_main.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ZoomOut_main.Location = New System.Drawing.Point(1066, 19)
        Me.Button_ZoomOut_main.Name = "Button_ZoomOut_main"
        Me.Button_ZoomOut_main.Size = New System.Drawing.Size(27, 23)
        Me.Button_ZoomOut_main.TabIndex = 34
        Me.Button_ZoomOut_main.Text = "-"
        Me.Button_ZoomOut_main.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!)
        Me.Label10.Location = New System.Drawing.Point(881, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 39)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Image"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 472)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 13)
        Me.Label12.TabIndex = 78
        Me.Label12.Text = "Search ("
        '
        'TextBox_filter_name
        '
        Me.TextBox_filter_name.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_filter_name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_filter_name.Location = New System.Drawing.Point(73, 468)
        Me.TextBox_filter_name.Name = "TextBox_filter_name"
        Me.TextBox_filter_name.Size = New System.Drawing.Size(399, 20)
        Me.TextBox_filter_name.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(477, 472)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 13)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = ")"
        '
        'TextBox_stockBalance
        '
        Me.TextBox_stockBalance.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TextBox_stockBalance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TextBox_stockBalance.Location = New System.Drawing.Point(984, 465)
        Me.TextBox_stockBalance.Name = "TextBox_stockBalance"
        Me.TextBox_stockBalance.ReadOnly = True
        Me.TextBox_stockBalance.Size = New System.Drawing.Size(111, 27)
        Me.TextBox_stockBalance.TabIndex = 82
        Me.TextBox_stockBalance.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label4.Location = New System.Drawing.Point(862, 468)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 19)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "Stock Inventory:"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(243, 319)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 134)
        Me.ListBox1.TabIndex = 101
        Me.ListBox1.Visible = False
        '
        'TX_barcode
        '
        Me.TX_barcode.Location = New System.Drawing.Point(788, 386)
        Me.TX_barcode.Name = "TX_barcode"
        Me.TX_barcode.ReadOnly = True
        Me.TX_barcode.Size = New System.Drawing.Size(307, 20)
        Me.TX_barcode.TabIndex = 102
        '
        'CheckBox_isService
        '
        Me.CheckBox_isService.AutoSize = True
        Me.CheckBox_isService.Enabled = False
        Me.CheckBox_isService.Location = New System.Drawing.Point(1013, 282)
        Me.CheckBox_isService.Name = "CheckBox_isService"
        Me.CheckBox_isService.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox_isService.TabIndex = 103
        Me.CheckBox_isService.Text = "It is Service"
        Me.CheckBox_isService.UseVisualStyleBackColor = True
        Me.CheckBox_isService.Visible = False
        '
        'Id_Column
        '
        Me.Id_Column.DataPropertyName = "id"
        DataGridViewCellStyle1.NullValue = "-1"
        Me.Id_Column.DefaultCellStyle = DataGridViewCellStyle1
        Me.Id_Column.HeaderText = "Code"
        Me.Id_Column.Name = "Id_Column"
        Me.Id_Column.ReadOnly = True
        Me.Id_Column.Width = 40
        '
        'Name_Column
        '
        Me.Name_Column.DataPropertyName = "name"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Name_Column.DefaultCellStyle = DataGridViewCellStyle2
        Me.Name_Column.HeaderText = "Item / Service Description"
        Me.Name_Column.Name = "Name_Column"
        Me.Name_Column.ReadOnly = True
        Me.Name_Column.Width = 150
        '
        'brand_column
        '
        Me.brand_column.DataPropertyName = "brand"
        Me.brand_column.HeaderText = "Brand"
        Me.brand_column.Name = "brand_column"
        Me.brand_column.ReadOnly = True
        Me.brand_column.Width = 75
        '
        'Model_Column
        '
        Me.Model_Column.DataPropertyName = "model"
        Me.Model_Column.HeaderText = "Model"
        Me.Model_Column.Name = "Model_Column"
        Me.Model_Column.ReadOnly = True
        '
        'barcode1
        '
        Me.barcode1.DataPropertyName = "barcode1"
        Me.barcode1.HeaderText = "Barcod"
        Me.barcode1.Name = "barcode1"
        Me.barcode1.ReadOnly = True
        Me.barcode1.Width = 120
        '
        'partno_column
        '
        Me.partno_column.DataPropertyName = "partno"
        Me.partno_column.HeaderText = "Part#"
        Me.partno_column.Name = "partno_column"
        Me.partno_column.ReadOnly = True
        Me.partno_column.Width = 120
        '
        'color_clumn2
        '
        Me.color_clumn2.DataPropertyName = "color"
        Me.color_clumn2.HeaderText = "Color"
        Me.color_clumn2.Name = "color_clumn2"
        Me.color_clumn2.ReadOnly = True
        Me.color_clumn2.Width = 70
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
        'country_column
        '
        Me.country_column.DataPropertyName = "country"
        Me.country_column.HeaderText = "country"
        Me.country_column.Name = "country_column"
        Me.country_column.ReadOnly = True
        Me.country_column.Visible = False
        '
        'color_column
        '
        Me.color_column.DataPropertyName = "color"
        Me.color_column.HeaderText = "color"
        Me.color_column.Name = "color_column"
        Me.color_column.ReadOnly = True
        Me.color_column.Visible = False
        Me.color_column.Width = 65
        '
        'LastSalesPrice_column
        '
        Me.LastSalesPrice_column.DataPropertyName = "LastSalesPrice"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LastSalesPrice_column.DefaultCellStyle = DataGridViewCellStyle3
        Me.LastSalesPrice_column.HeaderText = "Last Sales Price"
        Me.LastSalesPrice_column.Name = "LastSalesPrice_column"
        Me.LastSalesPrice_column.ReadOnly = True
        '
        'Service
        '
        Me.Service.DataPropertyName = "Service"
        Me.Service.HeaderText = "Service"
        Me.Service.Name = "Service"
        Me.Service.ReadOnly = True
        Me.Service.Visible = False
        '
        'Form_list_goods
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1110, 496)
        Me.Controls.Add(Me.CheckBox_isService)
        Me.Controls.Add(Me.TX_barcode)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TextBox_stockBalance)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox_filter_name)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Button_ZoomIn_main)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button_ZoomOut_main)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TX_Brand)
        Me.Controls.Add(Me.TX_country)
        Me.Controls.Add(Me.TX_Color)
        Me.Controls.Add(Me.TX_partno)
        Me.Controls.Add(Me.TX_model)
        Me.Controls.Add(Me.Tx_code)
        Me.Controls.Add(Me.tx_name)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_list_goods"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Item / Goods"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_items, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox_main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_items As talvovio.DataSet_items
    Friend WithEvents ItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemsTableAdapter As talvovio.DataSet_itemsTableAdapters.itemsTableAdapter
    Friend WithEvents tx_name As System.Windows.Forms.TextBox
    Friend WithEvents Tx_code As System.Windows.Forms.TextBox
    Friend WithEvents TX_model As System.Windows.Forms.TextBox
    Friend WithEvents TX_partno As System.Windows.Forms.TextBox
    Friend WithEvents TX_Color As System.Windows.Forms.TextBox
    Friend WithEvents TX_country As System.Windows.Forms.TextBox
    Friend WithEvents TX_Brand As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button_ZoomIn_main As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_main As System.Windows.Forms.PictureBox
    Friend WithEvents Button_ZoomOut_main As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox_filter_name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_stockBalance As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TX_barcode As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_isService As System.Windows.Forms.CheckBox
    Friend WithEvents Id_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents brand_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Model_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents barcode1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents partno_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents color_clumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Image_Column As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents country_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents color_column As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LastSalesPrice_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Service As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
