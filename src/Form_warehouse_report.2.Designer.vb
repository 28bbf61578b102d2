Partial Class Form_warehouse_report
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_warehouse = New talvovio.DataSet_warehouse()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Tx_rentedSpace = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tx_VacantSpace = New System.Windows.Forms.TextBox()
        Me.Tx_all_warehousing_spaces = New System.Windows.Forms.TextBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label_percent = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BT_Print = New System.Windows.Forms.Button()
        Me.BT_PDF = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Tx_rent_total2 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox_buyers = New System.Windows.Forms.ComboBox()
        Me.tx_buyerID = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tx_balance_before = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tx_balance_after = New System.Windows.Forms.TextBox()
        Me.GroupBox_settlement = New System.Windows.Forms.GroupBox()
        Me._gTx_recno = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBox_IsSettled = New System.Windows.Forms.CheckBox()
        Me._gTx_CustomerID = New System.Windows.Forms.TextBox()
        Me._gTx_customerName = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me._gTx_amount = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me._gTx_voucherID = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.GroupBox_report = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.CheckBox_NotSettled = New System.Windows.Forms.CheckBox()
        Me.WarehouseTableAdapter = New talvovio.DataSet_warehouseTableAdapters.warehouseTableAdapter()
        Me.GroupBox_preprint = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox_buyerInfo = New System.Windows.Forms.GroupBox()
        Me.Tx_Buyer_mobile = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label_customer_balance = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Tx_deliveryAddress = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Tx_Buyer_address = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Tx_Buyer_phone = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.tx_per_day_all = New System.Windows.Forms.TextBox()
        Me.tx_qtystring = New System.Windows.Forms.TextBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Tx_margin_bottom = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Tx_margin_right = New System.Windows.Forms.TextBox()
        Me.Tx_margin_left = New System.Windows.Forms.TextBox()
        Me.Tx_margin_top = New System.Windows.Forms.TextBox()
        Me.Label_record = New System.Windows.Forms.Label()
        Me.tx_voucherType = New System.Windows.Forms.TextBox()
        Me.ComboBox_printerList = New System.Windows.Forms.ComboBox()
        Me.Tx_p_width = New System.Windows.Forms.TextBox()
        Me.Tx_p_height = New System.Windows.Forms.TextBox()
        Me._column_settled = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me._Column_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_customer_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Enterdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_exit_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Days = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Rateday = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Locationsizesq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_output = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me._column_voucherID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_off_loading = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_on_loading = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_packaging = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_prepayment = New System.Windows.Forms.DataGridViewImageColumn()
        Me._Column_Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Cusid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Warehouseno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Contsize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Location = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Goodssizesq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_balance_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_warehouse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox_settlement.SuspendLayout()
        Me.GroupBox_report.SuspendLayout()
        Me.GroupBox_preprint.SuspendLayout()
        Me.GroupBox_buyerInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'WarehouseBindingSource
        '
        Me.WarehouseBindingSource.DataMember = "warehouse"
        Me.WarehouseBindingSource.DataSource = Me.DataSet_warehouse
        '
        'DataSet_warehouse
        '
        Me.DataSet_warehouse.DataSetName = "DataSet_warehouse"
        Me.DataSet_warehouse.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._column_settled, Me._Column_ID, Me.Column_customer_name, Me._Column_Enterdate, Me.column_exit_date, Me.Column_Days, Me._Column_Rateday, Me.Column_Locationsizesq, Me.Column_amount, Me._column_output, Me._column_voucherID, Me.column_off_loading, Me.column_on_loading, Me.column_packaging, Me.Column_prepayment, Me._Column_Description, Me._Column_Cusid, Me._Column_Warehouseno, Me._Column_Contsize, Me._Column_Location, Me._Column_Goodssizesq, Me._Column_balance, Me._Column_balance_total})
        Me.DataGridView1.DataSource = Me.WarehouseBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(10, 108)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1211, 598)
        Me.DataGridView1.TabIndex = 0
        '
        'Tx_rentedSpace
        '
        Me.Tx_rentedSpace.Location = New System.Drawing.Point(776, 9)
        Me.Tx_rentedSpace.Name = "Tx_rentedSpace"
        Me.Tx_rentedSpace.Size = New System.Drawing.Size(106, 20)
        Me.Tx_rentedSpace.TabIndex = 2
        Me.Tx_rentedSpace.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(882, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "فضای اجاره شده:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(650, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "مقدار فضای مانده:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(881, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "کل فضای انبارها:"
        '
        'Tx_VacantSpace
        '
        Me.Tx_VacantSpace.Location = New System.Drawing.Point(546, 32)
        Me.Tx_VacantSpace.Name = "Tx_VacantSpace"
        Me.Tx_VacantSpace.Size = New System.Drawing.Size(106, 20)
        Me.Tx_VacantSpace.TabIndex = 6
        Me.Tx_VacantSpace.Text = "0"
        '
        'Tx_all_warehousing_spaces
        '
        Me.Tx_all_warehousing_spaces.Location = New System.Drawing.Point(776, 32)
        Me.Tx_all_warehousing_spaces.Name = "Tx_all_warehousing_spaces"
        Me.Tx_all_warehousing_spaces.Size = New System.Drawing.Size(106, 20)
        Me.Tx_all_warehousing_spaces.TabIndex = 7
        Me.Tx_all_warehousing_spaces.Text = "0"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewCheckBoxColumn4})
        Me.DataGridView2.DataSource = Me.WarehouseBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(-661, 466)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(693, 211)
        Me.DataGridView2.TabIndex = 8
        Me.DataGridView2.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "enter_date"
        Me.DataGridViewTextBoxColumn1.HeaderText = "enter_date"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn2.HeaderText = "id"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "cusid"
        Me.DataGridViewTextBoxColumn3.HeaderText = "cusid"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "cont_size"
        Me.DataGridViewTextBoxColumn4.HeaderText = "cont_size"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "description"
        Me.DataGridViewTextBoxColumn5.HeaderText = "description"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "goods_size_sq"
        Me.DataGridViewTextBoxColumn6.HeaderText = "goods_size_sq"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "container_no"
        Me.DataGridViewTextBoxColumn7.HeaderText = "container_no"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "location_size_sq"
        Me.DataGridViewTextBoxColumn8.HeaderText = "location_size_sq"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "rate_day"
        Me.DataGridViewTextBoxColumn9.HeaderText = "rate_day"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "total_payment"
        Me.DataGridViewTextBoxColumn10.HeaderText = "total_payment"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "exit_date"
        Me.DataGridViewTextBoxColumn11.HeaderText = "exit_date"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "off_loading"
        Me.DataGridViewTextBoxColumn12.HeaderText = "off_loading"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "on_loading"
        Me.DataGridViewTextBoxColumn13.HeaderText = "on_loading"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "packaging"
        Me.DataGridViewTextBoxColumn14.HeaderText = "packaging"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "last_settle_date"
        Me.DataGridViewTextBoxColumn15.HeaderText = "last_settle_date"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "barcode"
        Me.DataGridViewTextBoxColumn16.HeaderText = "barcode"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "packing_type"
        Me.DataGridViewTextBoxColumn17.HeaderText = "packing_type"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "location"
        Me.DataGridViewTextBoxColumn18.HeaderText = "location"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "warehouseno"
        Me.DataGridViewTextBoxColumn19.HeaderText = "warehouseno"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Operator"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Operator"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "truck_no"
        Me.DataGridViewTextBoxColumn21.HeaderText = "truck_no"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "imageID"
        Me.DataGridViewTextBoxColumn22.HeaderText = "imageID"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "deleted"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "deleted"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "input"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "input"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "output"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "output"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "settled"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "settled"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.ReadOnly = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(548, 9)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ProgressBar1.RightToLeftLayout = True
        Me.ProgressBar1.Size = New System.Drawing.Size(104, 20)
        Me.ProgressBar1.TabIndex = 9
        Me.ProgressBar1.Value = 23
        '
        'Label_percent
        '
        Me.Label_percent.AutoSize = True
        Me.Label_percent.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label_percent.Location = New System.Drawing.Point(585, 13)
        Me.Label_percent.Name = "Label_percent"
        Me.Label_percent.Size = New System.Drawing.Size(30, 13)
        Me.Label_percent.TabIndex = 10
        Me.Label_percent.Text = "23%"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(514, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "SQ/F"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(747, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "SQ/F"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox1.Controls.Add(Me.BT_Print)
        Me.GroupBox1.Controls.Add(Me.BT_PDF)
        Me.GroupBox1.Controls.Add(Me.Tx_VacantSpace)
        Me.GroupBox1.Controls.Add(Me.Tx_rentedSpace)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Tx_all_warehousing_spaces)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label_percent)
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(1238, 56)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "گزارش فضای انبارها"
        '
        'BT_Print
        '
        Me.BT_Print.Image = My.Resources.Resources.drag1pg
        Me.BT_Print.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_Print.Location = New System.Drawing.Point(187, 7)
        Me.BT_Print.Name = "BT_Print"
        Me.BT_Print.Size = New System.Drawing.Size(167, 46)
        Me.BT_Print.TabIndex = 1065
        Me.BT_Print.Text = "Print"
        Me.BT_Print.UseVisualStyleBackColor = True
        '
        'BT_PDF
        '
        Me.BT_PDF.Image = My.Resources.Resources.icons8_booking_48
        Me.BT_PDF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_PDF.Location = New System.Drawing.Point(10, 6)
        Me.BT_PDF.Name = "BT_PDF"
        Me.BT_PDF.Size = New System.Drawing.Size(173, 46)
        Me.BT_PDF.TabIndex = 1064
        Me.BT_PDF.Text = "Export to PDF"
        Me.BT_PDF.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(744, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "SQ/F"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(971, 31)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(163, 23)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "نمايش تمام اسناد ثبت شده انبار"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(971, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(163, 23)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "نمايش بارهاي موجود"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(491, 716)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label30.Size = New System.Drawing.Size(104, 13)
        Me.Label30.TabIndex = 1019
        Me.Label30.Text = "جمع اجاره هاي فعال:"
        '
        'Tx_rent_total2
        '
        Me.Tx_rent_total2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tx_rent_total2.Location = New System.Drawing.Point(385, 712)
        Me.Tx_rent_total2.Name = "Tx_rent_total2"
        Me.Tx_rent_total2.ReadOnly = True
        Me.Tx_rent_total2.Size = New System.Drawing.Size(100, 20)
        Me.Tx_rent_total2.TabIndex = 1018
        Me.Tx_rent_total2.Text = "0"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.Location = New System.Drawing.Point(725, 66)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(194, 20)
        Me.DateTimePicker1.TabIndex = 1020
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(922, 69)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(138, 13)
        Me.Label14.TabIndex = 1021
        Me.Label14.Text = "محاسبه اجاره ها تا تاريخ:"
        '
        'ComboBox_buyers
        '
        Me.ComboBox_buyers.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_buyers.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_buyers.FormattingEnabled = True
        Me.ComboBox_buyers.Location = New System.Drawing.Point(115, 65)
        Me.ComboBox_buyers.Name = "ComboBox_buyers"
        Me.ComboBox_buyers.Size = New System.Drawing.Size(241, 21)
        Me.ComboBox_buyers.TabIndex = 1022
        '
        'tx_buyerID
        '
        Me.tx_buyerID.Location = New System.Drawing.Point(12, 65)
        Me.tx_buyerID.Name = "tx_buyerID"
        Me.tx_buyerID.ReadOnly = True
        Me.tx_buyerID.Size = New System.Drawing.Size(97, 20)
        Me.tx_buyerID.TabIndex = 1023
        Me.tx_buyerID.Text = "0"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(360, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(146, 13)
        Me.Label7.TabIndex = 1024
        Me.Label7.Text = "نمايش بارهاي يك مشتري:"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(1083, 63)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(123, 23)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "نمايش بارهاي موجود"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(12, 281)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ProgressBar2.RightToLeftLayout = True
        Me.ProgressBar2.Size = New System.Drawing.Size(1211, 23)
        Me.ProgressBar2.TabIndex = 16
        Me.ProgressBar2.Value = 23
        Me.ProgressBar2.Visible = False
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(724, 716)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(95, 13)
        Me.Label8.TabIndex = 1026
        Me.Label8.Text = "مانده حساب قبلی:"
        '
        'tx_balance_before
        '
        Me.tx_balance_before.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tx_balance_before.Location = New System.Drawing.Point(618, 712)
        Me.tx_balance_before.Name = "tx_balance_before"
        Me.tx_balance_before.ReadOnly = True
        Me.tx_balance_before.Size = New System.Drawing.Size(100, 20)
        Me.tx_balance_before.TabIndex = 1025
        Me.tx_balance_before.Text = "0"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(236, 715)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(108, 13)
        Me.Label9.TabIndex = 1028
        Me.Label9.Text = "مانده حساب نهایی:"
        '
        'tx_balance_after
        '
        Me.tx_balance_after.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tx_balance_after.Location = New System.Drawing.Point(130, 711)
        Me.tx_balance_after.Name = "tx_balance_after"
        Me.tx_balance_after.ReadOnly = True
        Me.tx_balance_after.Size = New System.Drawing.Size(100, 20)
        Me.tx_balance_after.TabIndex = 1027
        Me.tx_balance_after.Text = "0"
        '
        'GroupBox_settlement
        '
        Me.GroupBox_settlement.Controls.Add(Me._gTx_recno)
        Me.GroupBox_settlement.Controls.Add(Me.Label13)
        Me.GroupBox_settlement.Controls.Add(Me.CheckBox_IsSettled)
        Me.GroupBox_settlement.Controls.Add(Me._gTx_CustomerID)
        Me.GroupBox_settlement.Controls.Add(Me._gTx_customerName)
        Me.GroupBox_settlement.Controls.Add(Me.Label12)
        Me.GroupBox_settlement.Controls.Add(Me._gTx_amount)
        Me.GroupBox_settlement.Controls.Add(Me.Label11)
        Me.GroupBox_settlement.Controls.Add(Me._gTx_voucherID)
        Me.GroupBox_settlement.Controls.Add(Me.Label10)
        Me.GroupBox_settlement.Controls.Add(Me.Button6)
        Me.GroupBox_settlement.Controls.Add(Me.Button4)
        Me.GroupBox_settlement.Controls.Add(Me.Button5)
        Me.GroupBox_settlement.Location = New System.Drawing.Point(362, 320)
        Me.GroupBox_settlement.Name = "GroupBox_settlement"
        Me.GroupBox_settlement.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox_settlement.Size = New System.Drawing.Size(536, 213)
        Me.GroupBox_settlement.TabIndex = 1029
        Me.GroupBox_settlement.TabStop = False
        Me.GroupBox_settlement.Text = "ثبت وضعیت تسویه حساب"
        Me.GroupBox_settlement.Visible = False
        '
        '_gTx_recno
        '
        Me._gTx_recno.Enabled = False
        Me._gTx_recno.Location = New System.Drawing.Point(332, 22)
        Me._gTx_recno.Name = "_gTx_recno"
        Me._gTx_recno.Size = New System.Drawing.Size(106, 20)
        Me._gTx_recno.TabIndex = 27
        Me._gTx_recno.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(442, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 13)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "ردیف لیست:"
        '
        'CheckBox_IsSettled
        '
        Me.CheckBox_IsSettled.AutoSize = True
        Me.CheckBox_IsSettled.Location = New System.Drawing.Point(216, 80)
        Me.CheckBox_IsSettled.Name = "CheckBox_IsSettled"
        Me.CheckBox_IsSettled.Size = New System.Drawing.Size(107, 17)
        Me.CheckBox_IsSettled.TabIndex = 26
        Me.CheckBox_IsSettled.Text = "تسویه شده است"
        Me.CheckBox_IsSettled.UseVisualStyleBackColor = True
        '
        '_gTx_CustomerID
        '
        Me._gTx_CustomerID.Enabled = False
        Me._gTx_CustomerID.Location = New System.Drawing.Point(21, 111)
        Me._gTx_CustomerID.Name = "_gTx_CustomerID"
        Me._gTx_CustomerID.Size = New System.Drawing.Size(106, 20)
        Me._gTx_CustomerID.TabIndex = 25
        Me._gTx_CustomerID.Text = "0"
        '
        '_gTx_customerName
        '
        Me._gTx_customerName.Enabled = False
        Me._gTx_customerName.Location = New System.Drawing.Point(133, 111)
        Me._gTx_customerName.Name = "_gTx_customerName"
        Me._gTx_customerName.Size = New System.Drawing.Size(305, 20)
        Me._gTx_customerName.TabIndex = 23
        Me._gTx_customerName.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(442, 115)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "نام مشتری:"
        '
        '_gTx_amount
        '
        Me._gTx_amount.Enabled = False
        Me._gTx_amount.Location = New System.Drawing.Point(332, 78)
        Me._gTx_amount.Name = "_gTx_amount"
        Me._gTx_amount.Size = New System.Drawing.Size(106, 20)
        Me._gTx_amount.TabIndex = 21
        Me._gTx_amount.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(442, 82)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "مبلغ اجاره بار:"
        '
        '_gTx_voucherID
        '
        Me._gTx_voucherID.Enabled = False
        Me._gTx_voucherID.Location = New System.Drawing.Point(332, 48)
        Me._gTx_voucherID.Name = "_gTx_voucherID"
        Me._gTx_voucherID.Size = New System.Drawing.Size(106, 20)
        Me._gTx_voucherID.TabIndex = 19
        Me._gTx_voucherID.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(442, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "شماره سند:"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(21, 156)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(218, 23)
        Me.Button6.TabIndex = 18
        Me.Button6.Text = "ثبت وضعیت تسویه این ردیف بار"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(280, 156)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(218, 23)
        Me.Button4.TabIndex = 17
        Me.Button4.Text = "ثبت دریافت وجه از این مشتری"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.chinaui
        Me.Button5.Location = New System.Drawing.Point(6, 11)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(29, 27)
        Me.Button5.TabIndex = 2
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.WarehouseBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "talvovio.Report_whouse_debits.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(26, 46)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1193, 669)
        Me.ReportViewer1.TabIndex = 1030
        '
        'GroupBox_report
        '
        Me.GroupBox_report.Controls.Add(Me.Button7)
        Me.GroupBox_report.Controls.Add(Me.ReportViewer1)
        Me.GroupBox_report.Location = New System.Drawing.Point(900, 11)
        Me.GroupBox_report.Name = "GroupBox_report"
        Me.GroupBox_report.Size = New System.Drawing.Size(1231, 722)
        Me.GroupBox_report.TabIndex = 1031
        Me.GroupBox_report.TabStop = False
        Me.GroupBox_report.Text = "Print Report"
        Me.GroupBox_report.Visible = False
        '
        'Button7
        '
        Me.Button7.Image = My.Resources.Resources.chinaui
        Me.Button7.Location = New System.Drawing.Point(1176, 11)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(29, 27)
        Me.Button7.TabIndex = 1031
        Me.Button7.UseVisualStyleBackColor = True
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "...."
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.IxbeFen_06039
        Me.DataGridViewImageColumn1.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 35
        '
        'CheckBox_NotSettled
        '
        Me.CheckBox_NotSettled.AutoSize = True
        Me.CheckBox_NotSettled.Location = New System.Drawing.Point(114, 88)
        Me.CheckBox_NotSettled.Name = "CheckBox_NotSettled"
        Me.CheckBox_NotSettled.Size = New System.Drawing.Size(194, 17)
        Me.CheckBox_NotSettled.TabIndex = 1032
        Me.CheckBox_NotSettled.Text = "فقط گزارش بارنامه های تسویه نشده"
        Me.CheckBox_NotSettled.UseVisualStyleBackColor = True
        '
        'WarehouseTableAdapter
        '
        Me.WarehouseTableAdapter.ClearBeforeFill = True
        '
        'GroupBox_preprint
        '
        Me.GroupBox_preprint.Controls.Add(Me.Label21)
        Me.GroupBox_preprint.Controls.Add(Me.ProgressBar3)
        Me.GroupBox_preprint.Controls.Add(Me.GroupBox_buyerInfo)
        Me.GroupBox_preprint.Controls.Add(Me.ComboBox3)
        Me.GroupBox_preprint.Controls.Add(Me.Button8)
        Me.GroupBox_preprint.Controls.Add(Me.tx_per_day_all)
        Me.GroupBox_preprint.Controls.Add(Me.tx_qtystring)
        Me.GroupBox_preprint.Controls.Add(Me.ComboBox2)
        Me.GroupBox_preprint.Controls.Add(Me.Label25)
        Me.GroupBox_preprint.Controls.Add(Me.Label37)
        Me.GroupBox_preprint.Controls.Add(Me.TextBox1)
        Me.GroupBox_preprint.Controls.Add(Me.TextBox2)
        Me.GroupBox_preprint.Controls.Add(Me.Label38)
        Me.GroupBox_preprint.Controls.Add(Me.Label39)
        Me.GroupBox_preprint.Controls.Add(Me.Tx_margin_bottom)
        Me.GroupBox_preprint.Controls.Add(Me.Label15)
        Me.GroupBox_preprint.Controls.Add(Me.Tx_margin_right)
        Me.GroupBox_preprint.Controls.Add(Me.Tx_margin_left)
        Me.GroupBox_preprint.Controls.Add(Me.Tx_margin_top)
        Me.GroupBox_preprint.Controls.Add(Me.Label_record)
        Me.GroupBox_preprint.Controls.Add(Me.tx_voucherType)
        Me.GroupBox_preprint.Controls.Add(Me.ComboBox_printerList)
        Me.GroupBox_preprint.Controls.Add(Me.Tx_p_width)
        Me.GroupBox_preprint.Controls.Add(Me.Tx_p_height)
        Me.GroupBox_preprint.Location = New System.Drawing.Point(70, 192)
        Me.GroupBox_preprint.Name = "GroupBox_preprint"
        Me.GroupBox_preprint.Size = New System.Drawing.Size(1066, 318)
        Me.GroupBox_preprint.TabIndex = 1033
        Me.GroupBox_preprint.TabStop = False
        Me.GroupBox_preprint.Text = "GroupBox_print"
        Me.GroupBox_preprint.Visible = False
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(493, 250)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(131, 13)
        Me.Label21.TabIndex = 1087
        Me.Label21.Text = "Pre paring report for print"
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(21, 273)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ProgressBar3.RightToLeftLayout = True
        Me.ProgressBar3.Size = New System.Drawing.Size(1031, 23)
        Me.ProgressBar3.TabIndex = 1034
        Me.ProgressBar3.Value = 23
        '
        'GroupBox_buyerInfo
        '
        Me.GroupBox_buyerInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox_buyerInfo.Controls.Add(Me.Tx_Buyer_mobile)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label35)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label_customer_balance)
        Me.GroupBox_buyerInfo.Controls.Add(Me.ComboBox1)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Tx_deliveryAddress)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label16)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Tx_Buyer_address)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label19)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label18)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Tx_Buyer_phone)
        Me.GroupBox_buyerInfo.Controls.Add(Me.TextBox3)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label17)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label20)
        Me.GroupBox_buyerInfo.Enabled = False
        Me.GroupBox_buyerInfo.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.GroupBox_buyerInfo.Location = New System.Drawing.Point(21, 83)
        Me.GroupBox_buyerInfo.Name = "GroupBox_buyerInfo"
        Me.GroupBox_buyerInfo.Size = New System.Drawing.Size(528, 136)
        Me.GroupBox_buyerInfo.TabIndex = 1034
        Me.GroupBox_buyerInfo.TabStop = False
        Me.GroupBox_buyerInfo.Text = "مشخصات صاحب بار"
        Me.GroupBox_buyerInfo.Visible = False
        '
        'Tx_Buyer_mobile
        '
        Me.Tx_Buyer_mobile.Location = New System.Drawing.Point(188, 53)
        Me.Tx_Buyer_mobile.Name = "Tx_Buyer_mobile"
        Me.Tx_Buyer_mobile.Size = New System.Drawing.Size(225, 20)
        Me.Tx_Buyer_mobile.TabIndex = 1005
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(417, 57)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(39, 13)
        Me.Label35.TabIndex = 1006
        Me.Label35.Text = "موبايل:"
        '
        'Label_customer_balance
        '
        Me.Label_customer_balance.Location = New System.Drawing.Point(8, 5)
        Me.Label_customer_balance.Name = "Label_customer_balance"
        Me.Label_customer_balance.Size = New System.Drawing.Size(400, 20)
        Me.Label_customer_balance.TabIndex = 1004
        Me.Label_customer_balance.Text = "....."
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(188, 28)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(225, 21)
        Me.ComboBox1.TabIndex = 1003
        '
        'Tx_deliveryAddress
        '
        Me.Tx_deliveryAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_deliveryAddress.Location = New System.Drawing.Point(6, 98)
        Me.Tx_deliveryAddress.Name = "Tx_deliveryAddress"
        Me.Tx_deliveryAddress.Size = New System.Drawing.Size(407, 20)
        Me.Tx_deliveryAddress.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(420, 103)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 13)
        Me.Label16.TabIndex = 90
        Me.Label16.Text = "آدرس ارسال:"
        '
        'Tx_Buyer_address
        '
        Me.Tx_Buyer_address.Location = New System.Drawing.Point(6, 76)
        Me.Tx_Buyer_address.Name = "Tx_Buyer_address"
        Me.Tx_Buyer_address.Size = New System.Drawing.Size(407, 20)
        Me.Tx_Buyer_address.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(420, 79)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(36, 13)
        Me.Label19.TabIndex = 88
        Me.Label19.Text = "آدرس:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(157, 57)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 13)
        Me.Label18.TabIndex = 87
        Me.Label18.Text = "تلفن:"
        '
        'Tx_Buyer_phone
        '
        Me.Tx_Buyer_phone.Location = New System.Drawing.Point(6, 54)
        Me.Tx_Buyer_phone.Name = "Tx_Buyer_phone"
        Me.Tx_Buyer_phone.Size = New System.Drawing.Size(144, 20)
        Me.Tx_Buyer_phone.TabIndex = 2
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(6, 32)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(99, 20)
        Me.TextBox3.TabIndex = 0
        Me.TextBox3.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(108, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 13)
        Me.Label17.TabIndex = 69
        Me.Label17.Text = "کد حساب:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(420, 32)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 13)
        Me.Label20.TabIndex = 86
        Me.Label20.Text = "نام:"
        '
        'ComboBox3
        '
        Me.ComboBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Portrait", "Landscape"})
        Me.ComboBox3.Location = New System.Drawing.Point(689, 31)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(363, 21)
        Me.ComboBox3.TabIndex = 1086
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.icons8_booking_48
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.Location = New System.Drawing.Point(-398, 44)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(166, 46)
        Me.Button8.TabIndex = 1083
        Me.Button8.Text = "Export to PDF"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'tx_per_day_all
        '
        Me.tx_per_day_all.Location = New System.Drawing.Point(723, 73)
        Me.tx_per_day_all.Name = "tx_per_day_all"
        Me.tx_per_day_all.Size = New System.Drawing.Size(101, 20)
        Me.tx_per_day_all.TabIndex = 1082
        Me.tx_per_day_all.Text = "0"
        Me.tx_per_day_all.Visible = False
        '
        'tx_qtystring
        '
        Me.tx_qtystring.Location = New System.Drawing.Point(903, 83)
        Me.tx_qtystring.Name = "tx_qtystring"
        Me.tx_qtystring.Size = New System.Drawing.Size(108, 20)
        Me.tx_qtystring.TabIndex = 1081
        Me.tx_qtystring.Text = "ok"
        Me.tx_qtystring.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(90, 31)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(116, 21)
        Me.ComboBox2.TabIndex = 1079
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(348, 35)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(35, 13)
        Me.Label25.TabIndex = 1077
        Me.Label25.Text = "mm  x"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(432, 35)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(23, 13)
        Me.Label37.TabIndex = 1078
        Me.Label37.Text = "mm"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(295, 31)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(49, 20)
        Me.TextBox1.TabIndex = 1076
        Me.TextBox1.Text = "140"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(383, 31)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(44, 20)
        Me.TextBox2.TabIndex = 1075
        Me.TextBox2.Text = "210"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(211, 35)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(79, 13)
        Me.Label38.TabIndex = 1074
        Me.Label38.Text = "=> Paper size:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(18, 35)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(66, 13)
        Me.Label39.TabIndex = 1080
        Me.Label39.Text = "Paper Type:"
        '
        'Tx_margin_bottom
        '
        Me.Tx_margin_bottom.Location = New System.Drawing.Point(-223, 32)
        Me.Tx_margin_bottom.Name = "Tx_margin_bottom"
        Me.Tx_margin_bottom.Size = New System.Drawing.Size(24, 20)
        Me.Tx_margin_bottom.TabIndex = 1069
        Me.Tx_margin_bottom.Text = "5"
        Me.Tx_margin_bottom.Visible = False
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(608, 35)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(75, 13)
        Me.Label15.TabIndex = 1073
        Me.Label15.Text = "Select Printer:"
        '
        'Tx_margin_right
        '
        Me.Tx_margin_right.Location = New System.Drawing.Point(-197, 20)
        Me.Tx_margin_right.Name = "Tx_margin_right"
        Me.Tx_margin_right.Size = New System.Drawing.Size(24, 20)
        Me.Tx_margin_right.TabIndex = 1071
        Me.Tx_margin_right.Text = "5"
        Me.Tx_margin_right.Visible = False
        '
        'Tx_margin_left
        '
        Me.Tx_margin_left.Location = New System.Drawing.Point(-249, 20)
        Me.Tx_margin_left.Name = "Tx_margin_left"
        Me.Tx_margin_left.Size = New System.Drawing.Size(24, 20)
        Me.Tx_margin_left.TabIndex = 1070
        Me.Tx_margin_left.Text = "5"
        Me.Tx_margin_left.Visible = False
        '
        'Tx_margin_top
        '
        Me.Tx_margin_top.Location = New System.Drawing.Point(-223, 9)
        Me.Tx_margin_top.Name = "Tx_margin_top"
        Me.Tx_margin_top.Size = New System.Drawing.Size(24, 20)
        Me.Tx_margin_top.TabIndex = 1068
        Me.Tx_margin_top.Text = "5"
        Me.Tx_margin_top.Visible = False
        '
        'Label_record
        '
        Me.Label_record.AutoSize = True
        Me.Label_record.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label_record.Location = New System.Drawing.Point(889, 61)
        Me.Label_record.Name = "Label_record"
        Me.Label_record.Size = New System.Drawing.Size(56, 13)
        Me.Label_record.TabIndex = 1065
        Me.Label_record.Text = "سند انبار:"
        Me.Label_record.Visible = False
        '
        'tx_voucherType
        '
        Me.tx_voucherType.Location = New System.Drawing.Point(951, 57)
        Me.tx_voucherType.Name = "tx_voucherType"
        Me.tx_voucherType.Size = New System.Drawing.Size(100, 20)
        Me.tx_voucherType.TabIndex = 1064
        Me.tx_voucherType.Text = "0"
        Me.tx_voucherType.Visible = False
        '
        'ComboBox_printerList
        '
        Me.ComboBox_printerList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_printerList.FormattingEnabled = True
        Me.ComboBox_printerList.Items.AddRange(New Object() {"Portrait", "Landscape"})
        Me.ComboBox_printerList.Location = New System.Drawing.Point(1101, 8)
        Me.ComboBox_printerList.Name = "ComboBox_printerList"
        Me.ComboBox_printerList.Size = New System.Drawing.Size(363, 21)
        Me.ComboBox_printerList.TabIndex = 1072
        '
        'Tx_p_width
        '
        Me.Tx_p_width.Location = New System.Drawing.Point(-121, 9)
        Me.Tx_p_width.Name = "Tx_p_width"
        Me.Tx_p_width.Size = New System.Drawing.Size(49, 20)
        Me.Tx_p_width.TabIndex = 1067
        Me.Tx_p_width.Text = "200"
        Me.Tx_p_width.Visible = False
        '
        'Tx_p_height
        '
        Me.Tx_p_height.Location = New System.Drawing.Point(-90, 32)
        Me.Tx_p_height.Name = "Tx_p_height"
        Me.Tx_p_height.Size = New System.Drawing.Size(44, 20)
        Me.Tx_p_height.TabIndex = 1066
        Me.Tx_p_height.Text = "280"
        Me.Tx_p_height.Visible = False
        '
        '_column_settled
        '
        Me._column_settled.DataPropertyName = "settled"
        Me._column_settled.HeaderText = "$"
        Me._column_settled.Name = "_column_settled"
        Me._column_settled.ReadOnly = True
        Me._column_settled.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me._column_settled.ToolTipText = "Settled invoie"
        Me._column_settled.Width = 25
        '
        '_Column_ID
        '
        Me._Column_ID.DataPropertyName = "id"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Column_ID.DefaultCellStyle = DataGridViewCellStyle1
        Me._Column_ID.HeaderText = "کد بارنامه"
        Me._Column_ID.Name = "_Column_ID"
        Me._Column_ID.ReadOnly = True
        Me._Column_ID.Width = 40
        '
        'Column_customer_name
        '
        Me.Column_customer_name.DataPropertyName = "customername"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Column_customer_name.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column_customer_name.HeaderText = "مشتري"
        Me.Column_customer_name.Name = "Column_customer_name"
        Me.Column_customer_name.ReadOnly = True
        Me.Column_customer_name.Width = 250
        '
        '_Column_Enterdate
        '
        Me._Column_Enterdate.DataPropertyName = "enter_date"
        Me._Column_Enterdate.HeaderText = "ورود"
        Me._Column_Enterdate.Name = "_Column_Enterdate"
        Me._Column_Enterdate.ReadOnly = True
        Me._Column_Enterdate.Width = 75
        '
        'column_exit_date
        '
        Me.column_exit_date.DataPropertyName = "exit_date"
        Me.column_exit_date.HeaderText = "خروج"
        Me.column_exit_date.Name = "column_exit_date"
        Me.column_exit_date.ReadOnly = True
        '
        'Column_Days
        '
        Me.Column_Days.DataPropertyName = "days"
        Me.Column_Days.HeaderText = "مدت روز"
        Me.Column_Days.Name = "Column_Days"
        Me.Column_Days.ReadOnly = True
        Me.Column_Days.Width = 50
        '
        '_Column_Rateday
        '
        Me._Column_Rateday.DataPropertyName = "rate_day"
        Me._Column_Rateday.HeaderText = "نرخ روزانه"
        Me._Column_Rateday.Name = "_Column_Rateday"
        Me._Column_Rateday.ReadOnly = True
        Me._Column_Rateday.Width = 70
        '
        'Column_Locationsizesq
        '
        Me.Column_Locationsizesq.DataPropertyName = "location_size_sq"
        Me.Column_Locationsizesq.HeaderText = "حجم بار"
        Me.Column_Locationsizesq.Name = "Column_Locationsizesq"
        Me.Column_Locationsizesq.ReadOnly = True
        '
        'Column_amount
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Column_amount.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column_amount.HeaderText = "مبلغ اجاره"
        Me.Column_amount.Name = "Column_amount"
        Me.Column_amount.ReadOnly = True
        '
        '_column_output
        '
        Me._column_output.DataPropertyName = "output"
        Me._column_output.HeaderText = "خ"
        Me._column_output.Name = "_column_output"
        Me._column_output.ReadOnly = True
        Me._column_output.Width = 30
        '
        '_column_voucherID
        '
        Me._column_voucherID.DataPropertyName = "voucherID"
        Me._column_voucherID.HeaderText = "کد سند حسابداری"
        Me._column_voucherID.Name = "_column_voucherID"
        Me._column_voucherID.ReadOnly = True
        '
        'column_off_loading
        '
        Me.column_off_loading.DataPropertyName = "off_loading"
        Me.column_off_loading.HeaderText = "off_loading"
        Me.column_off_loading.Name = "column_off_loading"
        Me.column_off_loading.ReadOnly = True
        Me.column_off_loading.Visible = False
        '
        'column_on_loading
        '
        Me.column_on_loading.DataPropertyName = "on_loading"
        Me.column_on_loading.HeaderText = "on_loading"
        Me.column_on_loading.Name = "column_on_loading"
        Me.column_on_loading.ReadOnly = True
        Me.column_on_loading.Visible = False
        '
        'column_packaging
        '
        Me.column_packaging.DataPropertyName = "packaging"
        Me.column_packaging.HeaderText = "packaging"
        Me.column_packaging.Name = "column_packaging"
        Me.column_packaging.ReadOnly = True
        Me.column_packaging.Visible = False
        '
        'Column_prepayment
        '
        Me.Column_prepayment.HeaderText = "...."
        Me.Column_prepayment.Image = My.Resources.Resources.IxbeFen_06039
        Me.Column_prepayment.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.Column_prepayment.Name = "Column_prepayment"
        Me.Column_prepayment.ReadOnly = True
        Me.Column_prepayment.Width = 35
        '
        '_Column_Description
        '
        Me._Column_Description.DataPropertyName = "description"
        Me._Column_Description.HeaderText = "توضیحات بارنامه"
        Me._Column_Description.Name = "_Column_Description"
        Me._Column_Description.ReadOnly = True
        Me._Column_Description.Width = 300
        '
        '_Column_Cusid
        '
        Me._Column_Cusid.DataPropertyName = "cusid"
        Me._Column_Cusid.HeaderText = "کد مشتری"
        Me._Column_Cusid.Name = "_Column_Cusid"
        Me._Column_Cusid.ReadOnly = True
        Me._Column_Cusid.Visible = False
        Me._Column_Cusid.Width = 45
        '
        '_Column_Warehouseno
        '
        Me._Column_Warehouseno.DataPropertyName = "warehouseno"
        Me._Column_Warehouseno.HeaderText = "ش انبار"
        Me._Column_Warehouseno.Name = "_Column_Warehouseno"
        Me._Column_Warehouseno.ReadOnly = True
        Me._Column_Warehouseno.Visible = False
        Me._Column_Warehouseno.Width = 50
        '
        '_Column_Contsize
        '
        Me._Column_Contsize.DataPropertyName = "cont_size"
        Me._Column_Contsize.HeaderText = "نوع کانتینر"
        Me._Column_Contsize.Name = "_Column_Contsize"
        Me._Column_Contsize.ReadOnly = True
        Me._Column_Contsize.Visible = False
        '
        '_Column_Location
        '
        Me._Column_Location.DataPropertyName = "location"
        Me._Column_Location.HeaderText = "محل کالا درانبار"
        Me._Column_Location.Name = "_Column_Location"
        Me._Column_Location.ReadOnly = True
        Me._Column_Location.Visible = False
        '
        '_Column_Goodssizesq
        '
        Me._Column_Goodssizesq.DataPropertyName = "goods_size_sq"
        Me._Column_Goodssizesq.HeaderText = "اندازه کالاها"
        Me._Column_Goodssizesq.Name = "_Column_Goodssizesq"
        Me._Column_Goodssizesq.ReadOnly = True
        Me._Column_Goodssizesq.Visible = False
        '
        '_Column_balance
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Column_balance.DefaultCellStyle = DataGridViewCellStyle4
        Me._Column_balance.HeaderText = "مانده حساب"
        Me._Column_balance.Name = "_Column_balance"
        Me._Column_balance.ReadOnly = True
        Me._Column_balance.Visible = False
        '
        '_Column_balance_total
        '
        Me._Column_balance_total.HeaderText = "حساب نهايي"
        Me._Column_balance_total.Name = "_Column_balance_total"
        Me._Column_balance_total.ReadOnly = True
        Me._Column_balance_total.Visible = False
        Me._Column_balance_total.Width = 150
        '
        'Form_warehouse_report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1242, 736)
        Me.Controls.Add(Me.ProgressBar2)
        Me.Controls.Add(Me.GroupBox_preprint)
        Me.Controls.Add(Me.CheckBox_NotSettled)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.tx_balance_after)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.tx_balance_before)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBox_buyers)
        Me.Controls.Add(Me.tx_buyerID)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Tx_rent_total2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox_settlement)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox_report)
        Me.Name = "Form_warehouse_report"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Report of Warehousing"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_warehouse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox_settlement.ResumeLayout(False)
        Me.GroupBox_settlement.PerformLayout()
        Me.GroupBox_report.ResumeLayout(False)
        Me.GroupBox_preprint.ResumeLayout(False)
        Me.GroupBox_preprint.PerformLayout()
        Me.GroupBox_buyerInfo.ResumeLayout(False)
        Me.GroupBox_buyerInfo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
