<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_goods_new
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Tab_Base = New System.Windows.Forms.TabPage()
        Me.Button_ZoomOut_main = New System.Windows.Forms.Button()
        Me.CheckBox_fixedprice = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.tx_SalesPrice = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Tx_PurchasePrice = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label_mouse_y = New System.Windows.Forms.Label()
        Me.Label_mouse_x = New System.Windows.Forms.Label()
        Me.GroupBox_item = New System.Windows.Forms.GroupBox()
        Me.Button_random = New System.Windows.Forms.Button()
        Me.TX_item_year = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TX_Color = New System.Windows.Forms.TextBox()
        Me.TX_Brand = New System.Windows.Forms.TextBox()
        Me.TX_Country = New System.Windows.Forms.TextBox()
        Me.TX_PartNo = New System.Windows.Forms.TextBox()
        Me.TX_Barcode1 = New System.Windows.Forms.TextBox()
        Me.TX_ItemCode = New System.Windows.Forms.TextBox()
        Me.TX_Model = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBox_service = New System.Windows.Forms.CheckBox()
        Me.Button_ZoomIn_main = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BT_SelectPhoto = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox_comments = New System.Windows.Forms.TextBox()
        Me.Tx_TRA = New System.Windows.Forms.TextBox()
        Me.TX_itemID = New System.Windows.Forms.TextBox()
        Me.TX_Name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_itemdescription = New System.Windows.Forms.Label()
        Me.Label_serviceDescription = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabPage_Serials = New System.Windows.Forms.TabPage()
        Me.CheckBox_edited = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Tx_Serials_SalesPrice = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Tx_serials_purchasePrice = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox_serials_total = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button_saveSerials = New System.Windows.Forms.Button()
        Me.DataGridView_serials = New System.Windows.Forms.DataGridView()
        Me.Serial_sprice_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Serial_pprice_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Serial_NewinTable_column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TX_imei04 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TX_imei03 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TX_imei02 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label_serials = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TX_imei = New System.Windows.Forms.TextBox()
        Me.Tx_serialNo = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage_History = New System.Windows.Forms.TabPage()
        Me.DataGridView_itemHistory = New System.Windows.Forms.DataGridView()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.BT_Save = New System.Windows.Forms.Button()
        Me.Bt_update = New System.Windows.Forms.Button()
        Me.Bt_New = New System.Windows.Forms.Button()
        Me.PictureBox_main = New System.Windows.Forms.PictureBox()
        Me.BT_Remove_Photo = New System.Windows.Forms.Button()
        Me.Serial_delete_column = New System.Windows.Forms.DataGridViewImageColumn()
        Me._Column_view_voucher_history = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TabControl1.SuspendLayout()
        Me.Tab_Base.SuspendLayout()
        Me.GroupBox_item.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage_Serials.SuspendLayout()
        CType(Me.DataGridView_serials, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_History.SuspendLayout()
        CType(Me.DataGridView_itemHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox_main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tab_Base)
        Me.TabControl1.Controls.Add(Me.TabPage_Serials)
        Me.TabControl1.Controls.Add(Me.TabPage_History)
        Me.TabControl1.Location = New System.Drawing.Point(6, 44)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1035, 581)
        Me.TabControl1.TabIndex = 4
        '
        'Tab_Base
        '
        Me.Tab_Base.BackColor = System.Drawing.Color.Transparent
        Me.Tab_Base.Controls.Add(Me.Button_ZoomOut_main)
        Me.Tab_Base.Controls.Add(Me.CheckBox_fixedprice)
        Me.Tab_Base.Controls.Add(Me.Label33)
        Me.Tab_Base.Controls.Add(Me.Label21)
        Me.Tab_Base.Controls.Add(Me.Label1)
        Me.Tab_Base.Controls.Add(Me.Label29)
        Me.Tab_Base.Controls.Add(Me.tx_SalesPrice)
        Me.Tab_Base.Controls.Add(Me.Label30)
        Me.Tab_Base.Controls.Add(Me.Tx_PurchasePrice)
        Me.Tab_Base.Controls.Add(Me.Button6)
        Me.Tab_Base.Controls.Add(Me.Label_mouse_y)
        Me.Tab_Base.Controls.Add(Me.Label_mouse_x)
        Me.Tab_Base.Controls.Add(Me.GroupBox_item)
        Me.Tab_Base.Controls.Add(Me.CheckBox_service)
        Me.Tab_Base.Controls.Add(Me.Button_ZoomIn_main)
        Me.Tab_Base.Controls.Add(Me.Panel1)
        Me.Tab_Base.Controls.Add(Me.BT_SelectPhoto)
        Me.Tab_Base.Controls.Add(Me.BT_Remove_Photo)
        Me.Tab_Base.Controls.Add(Me.Label10)
        Me.Tab_Base.Controls.Add(Me.TextBox_comments)
        Me.Tab_Base.Controls.Add(Me.Tx_TRA)
        Me.Tab_Base.Controls.Add(Me.TX_itemID)
        Me.Tab_Base.Controls.Add(Me.TX_Name)
        Me.Tab_Base.Controls.Add(Me.Label2)
        Me.Tab_Base.Controls.Add(Me.Label_itemdescription)
        Me.Tab_Base.Controls.Add(Me.Label_serviceDescription)
        Me.Tab_Base.Controls.Add(Me.Label17)
        Me.Tab_Base.Controls.Add(Me.Label16)
        Me.Tab_Base.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Base.Name = "Tab_Base"
        Me.Tab_Base.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Base.Size = New System.Drawing.Size(1027, 555)
        Me.Tab_Base.TabIndex = 0
        Me.Tab_Base.Text = "Base information"
        '
        'Button_ZoomOut_main
        '
        Me.Button_ZoomOut_main.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ZoomOut_main.Location = New System.Drawing.Point(972, 102)
        Me.Button_ZoomOut_main.Name = "Button_ZoomOut_main"
        Me.Button_ZoomOut_main.Size = New System.Drawing.Size(27, 23)
        Me.Button_ZoomOut_main.TabIndex = 30
        Me.Button_ZoomOut_main.Text = "-"
        Me.Button_ZoomOut_main.UseVisualStyleBackColor = True
        '
        'CheckBox_fixedprice
        '
        Me.CheckBox_fixedprice.AutoSize = True
        Me.CheckBox_fixedprice.Location = New System.Drawing.Point(33, 463)
        Me.CheckBox_fixedprice.Name = "CheckBox_fixedprice"
        Me.CheckBox_fixedprice.Size = New System.Drawing.Size(288, 17)
        Me.CheckBox_fixedprice.TabIndex = 111
        Me.CheckBox_fixedprice.Text = "Fixed priced item (Only Admins can change sales price)"
        Me.CheckBox_fixedprice.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.Color.Red
        Me.Label33.Location = New System.Drawing.Point(354, 246)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 19)
        Me.Label33.TabIndex = 110
        Me.Label33.Text = "*"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(354, 69)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(19, 19)
        Me.Label21.TabIndex = 109
        Me.Label21.Text = "*"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(354, 117)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 19)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "*"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label29.Location = New System.Drawing.Point(114, 442)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(62, 13)
        Me.Label29.TabIndex = 107
        Me.Label29.Text = "Sales Price:"
        '
        'tx_SalesPrice
        '
        Me.tx_SalesPrice.Location = New System.Drawing.Point(180, 439)
        Me.tx_SalesPrice.Name = "tx_SalesPrice"
        Me.tx_SalesPrice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tx_SalesPrice.Size = New System.Drawing.Size(140, 20)
        Me.tx_SalesPrice.TabIndex = 5
        Me.tx_SalesPrice.Text = "0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label30.Location = New System.Drawing.Point(51, 416)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(125, 13)
        Me.Label30.TabIndex = 105
        Me.Label30.Text = "The Last Purchase Price:"
        '
        'Tx_PurchasePrice
        '
        Me.Tx_PurchasePrice.Location = New System.Drawing.Point(180, 413)
        Me.Tx_PurchasePrice.Name = "Tx_PurchasePrice"
        Me.Tx_PurchasePrice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_PurchasePrice.Size = New System.Drawing.Size(140, 20)
        Me.Tx_PurchasePrice.TabIndex = 4
        Me.Tx_PurchasePrice.Text = "0"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(228, 12)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(125, 23)
        Me.Button6.TabIndex = 103
        Me.Button6.Text = "Serial Numbers"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label_mouse_y
        '
        Me.Label_mouse_y.AutoSize = True
        Me.Label_mouse_y.Location = New System.Drawing.Point(333, 355)
        Me.Label_mouse_y.Name = "Label_mouse_y"
        Me.Label_mouse_y.Size = New System.Drawing.Size(81, 13)
        Me.Label_mouse_y.TabIndex = 102
        Me.Label_mouse_y.Text = "Label_mouse_y"
        Me.Label_mouse_y.Visible = False
        '
        'Label_mouse_x
        '
        Me.Label_mouse_x.AutoSize = True
        Me.Label_mouse_x.Location = New System.Drawing.Point(356, 403)
        Me.Label_mouse_x.Name = "Label_mouse_x"
        Me.Label_mouse_x.Size = New System.Drawing.Size(81, 13)
        Me.Label_mouse_x.TabIndex = 101
        Me.Label_mouse_x.Text = "Label_mouse_x"
        Me.Label_mouse_x.Visible = False
        '
        'GroupBox_item
        '
        Me.GroupBox_item.Controls.Add(Me.Button_random)
        Me.GroupBox_item.Controls.Add(Me.TX_item_year)
        Me.GroupBox_item.Controls.Add(Me.Label19)
        Me.GroupBox_item.Controls.Add(Me.TX_Color)
        Me.GroupBox_item.Controls.Add(Me.TX_Brand)
        Me.GroupBox_item.Controls.Add(Me.TX_Country)
        Me.GroupBox_item.Controls.Add(Me.TX_PartNo)
        Me.GroupBox_item.Controls.Add(Me.TX_Barcode1)
        Me.GroupBox_item.Controls.Add(Me.TX_ItemCode)
        Me.GroupBox_item.Controls.Add(Me.TX_Model)
        Me.GroupBox_item.Controls.Add(Me.Label8)
        Me.GroupBox_item.Controls.Add(Me.Label3)
        Me.GroupBox_item.Controls.Add(Me.Label4)
        Me.GroupBox_item.Controls.Add(Me.Label5)
        Me.GroupBox_item.Controls.Add(Me.Label6)
        Me.GroupBox_item.Controls.Add(Me.Label7)
        Me.GroupBox_item.Controls.Add(Me.Label9)
        Me.GroupBox_item.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox_item.Location = New System.Drawing.Point(7, 89)
        Me.GroupBox_item.Name = "GroupBox_item"
        Me.GroupBox_item.Size = New System.Drawing.Size(342, 224)
        Me.GroupBox_item.TabIndex = 2
        Me.GroupBox_item.TabStop = False
        Me.GroupBox_item.Text = "More information of item"
        '
        'Button_random
        '
        Me.Button_random.Location = New System.Drawing.Point(316, 74)
        Me.Button_random.Name = "Button_random"
        Me.Button_random.Size = New System.Drawing.Size(22, 23)
        Me.Button_random.TabIndex = 112
        Me.Button_random.Text = "Random Barcode"
        Me.Button_random.UseVisualStyleBackColor = True
        '
        'TX_item_year
        '
        Me.TX_item_year.Location = New System.Drawing.Point(71, 49)
        Me.TX_item_year.Name = "TX_item_year"
        Me.TX_item_year.Size = New System.Drawing.Size(95, 20)
        Me.TX_item_year.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label19.Location = New System.Drawing.Point(33, 52)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 13)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "Year:"
        '
        'TX_Color
        '
        Me.TX_Color.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TX_Color.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TX_Color.Location = New System.Drawing.Point(71, 127)
        Me.TX_Color.Name = "TX_Color"
        Me.TX_Color.Size = New System.Drawing.Size(243, 20)
        Me.TX_Color.TabIndex = 5
        '
        'TX_Brand
        '
        Me.TX_Brand.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TX_Brand.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TX_Brand.Location = New System.Drawing.Point(71, 153)
        Me.TX_Brand.Name = "TX_Brand"
        Me.TX_Brand.Size = New System.Drawing.Size(243, 20)
        Me.TX_Brand.TabIndex = 6
        '
        'TX_Country
        '
        Me.TX_Country.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TX_Country.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TX_Country.Location = New System.Drawing.Point(71, 179)
        Me.TX_Country.Name = "TX_Country"
        Me.TX_Country.Size = New System.Drawing.Size(243, 20)
        Me.TX_Country.TabIndex = 7
        '
        'TX_PartNo
        '
        Me.TX_PartNo.Location = New System.Drawing.Point(71, 101)
        Me.TX_PartNo.Name = "TX_PartNo"
        Me.TX_PartNo.Size = New System.Drawing.Size(243, 20)
        Me.TX_PartNo.TabIndex = 4
        '
        'TX_Barcode1
        '
        Me.TX_Barcode1.Location = New System.Drawing.Point(71, 75)
        Me.TX_Barcode1.Name = "TX_Barcode1"
        Me.TX_Barcode1.Size = New System.Drawing.Size(243, 20)
        Me.TX_Barcode1.TabIndex = 3
        '
        'TX_ItemCode
        '
        Me.TX_ItemCode.Location = New System.Drawing.Point(215, 49)
        Me.TX_ItemCode.Name = "TX_ItemCode"
        Me.TX_ItemCode.Size = New System.Drawing.Size(99, 20)
        Me.TX_ItemCode.TabIndex = 2
        '
        'TX_Model
        '
        Me.TX_Model.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TX_Model.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TX_Model.Location = New System.Drawing.Point(71, 23)
        Me.TX_Model.Name = "TX_Model"
        Me.TX_Model.Size = New System.Drawing.Size(243, 20)
        Me.TX_Model.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label8.Location = New System.Drawing.Point(27, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Model:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label3.Location = New System.Drawing.Point(30, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Color:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label4.Location = New System.Drawing.Point(19, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Part No:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label5.Location = New System.Drawing.Point(16, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Barcode:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label6.Location = New System.Drawing.Point(16, 182)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Country:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label7.Location = New System.Drawing.Point(27, 156)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Brand:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label9.Location = New System.Drawing.Point(183, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Code:"
        '
        'CheckBox_service
        '
        Me.CheckBox_service.AutoSize = True
        Me.CheckBox_service.Location = New System.Drawing.Point(231, 41)
        Me.CheckBox_service.Name = "CheckBox_service"
        Me.CheckBox_service.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox_service.TabIndex = 32
        Me.CheckBox_service.Text = "It is a Service"
        Me.CheckBox_service.UseVisualStyleBackColor = True
        '
        'Button_ZoomIn_main
        '
        Me.Button_ZoomIn_main.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ZoomIn_main.Location = New System.Drawing.Point(433, 101)
        Me.Button_ZoomIn_main.Name = "Button_ZoomIn_main"
        Me.Button_ZoomIn_main.Size = New System.Drawing.Size(27, 23)
        Me.Button_ZoomIn_main.TabIndex = 31
        Me.Button_ZoomIn_main.Text = "+"
        Me.Button_ZoomIn_main.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.PictureBox_main)
        Me.Panel1.Location = New System.Drawing.Point(429, 65)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(567, 387)
        Me.Panel1.TabIndex = 29
        '
        'BT_SelectPhoto
        '
        Me.BT_SelectPhoto.Location = New System.Drawing.Point(429, 460)
        Me.BT_SelectPhoto.Name = "BT_SelectPhoto"
        Me.BT_SelectPhoto.Size = New System.Drawing.Size(135, 23)
        Me.BT_SelectPhoto.TabIndex = 17
        Me.BT_SelectPhoto.Text = "Browse && Select Photo"
        Me.BT_SelectPhoto.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!)
        Me.Label10.Location = New System.Drawing.Point(612, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 39)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Image"
        '
        'TextBox_comments
        '
        Me.TextBox_comments.Location = New System.Drawing.Point(80, 333)
        Me.TextBox_comments.Multiline = True
        Me.TextBox_comments.Name = "TextBox_comments"
        Me.TextBox_comments.Size = New System.Drawing.Size(240, 47)
        Me.TextBox_comments.TabIndex = 2
        '
        'Tx_TRA
        '
        Me.Tx_TRA.Location = New System.Drawing.Point(80, 387)
        Me.Tx_TRA.Name = "Tx_TRA"
        Me.Tx_TRA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_TRA.Size = New System.Drawing.Size(240, 20)
        Me.Tx_TRA.TabIndex = 3
        '
        'TX_itemID
        '
        Me.TX_itemID.Enabled = False
        Me.TX_itemID.Location = New System.Drawing.Point(107, 40)
        Me.TX_itemID.Name = "TX_itemID"
        Me.TX_itemID.Size = New System.Drawing.Size(117, 20)
        Me.TX_itemID.TabIndex = 0
        Me.TX_itemID.Text = "0"
        '
        'TX_Name
        '
        Me.TX_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TX_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TX_Name.Location = New System.Drawing.Point(106, 66)
        Me.TX_Name.MaxLength = 50
        Me.TX_Name.Name = "TX_Name"
        Me.TX_Name.Size = New System.Drawing.Size(215, 20)
        Me.TX_Name.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(41, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Item ID:"
        '
        'Label_itemdescription
        '
        Me.Label_itemdescription.AutoSize = True
        Me.Label_itemdescription.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label_itemdescription.Location = New System.Drawing.Point(37, 67)
        Me.Label_itemdescription.Name = "Label_itemdescription"
        Me.Label_itemdescription.Size = New System.Drawing.Size(62, 13)
        Me.Label_itemdescription.TabIndex = 2
        Me.Label_itemdescription.Text = "Category:"
        '
        'Label_serviceDescription
        '
        Me.Label_serviceDescription.AutoSize = True
        Me.Label_serviceDescription.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label_serviceDescription.Location = New System.Drawing.Point(8, 68)
        Me.Label_serviceDescription.Name = "Label_serviceDescription"
        Me.Label_serviceDescription.Size = New System.Drawing.Size(87, 13)
        Me.Label_serviceDescription.TabIndex = 34
        Me.Label_serviceDescription.Text = "Service Name:"
        Me.Label_serviceDescription.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(9, 351)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 13)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "Comments:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(23, 389)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(47, 13)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "TRA No:"
        '
        'TabPage_Serials
        '
        Me.TabPage_Serials.BackColor = System.Drawing.Color.Wheat
        Me.TabPage_Serials.Controls.Add(Me.CheckBox_edited)
        Me.TabPage_Serials.Controls.Add(Me.Label32)
        Me.TabPage_Serials.Controls.Add(Me.Label31)
        Me.TabPage_Serials.Controls.Add(Me.Label28)
        Me.TabPage_Serials.Controls.Add(Me.Tx_Serials_SalesPrice)
        Me.TabPage_Serials.Controls.Add(Me.Label27)
        Me.TabPage_Serials.Controls.Add(Me.Tx_serials_purchasePrice)
        Me.TabPage_Serials.Controls.Add(Me.Label26)
        Me.TabPage_Serials.Controls.Add(Me.TextBox_serials_total)
        Me.TabPage_Serials.Controls.Add(Me.Label25)
        Me.TabPage_Serials.Controls.Add(Me.Button_saveSerials)
        Me.TabPage_Serials.Controls.Add(Me.DataGridView_serials)
        Me.TabPage_Serials.Controls.Add(Me.TX_imei04)
        Me.TabPage_Serials.Controls.Add(Me.Label24)
        Me.TabPage_Serials.Controls.Add(Me.TX_imei03)
        Me.TabPage_Serials.Controls.Add(Me.Label23)
        Me.TabPage_Serials.Controls.Add(Me.TX_imei02)
        Me.TabPage_Serials.Controls.Add(Me.Label22)
        Me.TabPage_Serials.Controls.Add(Me.Label_serials)
        Me.TabPage_Serials.Controls.Add(Me.Label18)
        Me.TabPage_Serials.Controls.Add(Me.TX_imei)
        Me.TabPage_Serials.Controls.Add(Me.Tx_serialNo)
        Me.TabPage_Serials.Controls.Add(Me.Label15)
        Me.TabPage_Serials.Controls.Add(Me.Label14)
        Me.TabPage_Serials.Controls.Add(Me.Label13)
        Me.TabPage_Serials.Controls.Add(Me.Button1)
        Me.TabPage_Serials.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TabPage_Serials.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Serials.Name = "TabPage_Serials"
        Me.TabPage_Serials.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Serials.Size = New System.Drawing.Size(1027, 555)
        Me.TabPage_Serials.TabIndex = 3
        Me.TabPage_Serials.Text = "Serials / IMEI"
        '
        'CheckBox_edited
        '
        Me.CheckBox_edited.AutoSize = True
        Me.CheckBox_edited.Location = New System.Drawing.Point(783, 15)
        Me.CheckBox_edited.Name = "CheckBox_edited"
        Me.CheckBox_edited.Size = New System.Drawing.Size(109, 17)
        Me.CheckBox_edited.TabIndex = 46
        Me.CheckBox_edited.Text = "CheckBox_edited"
        Me.CheckBox_edited.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Enabled = False
        Me.Label32.ForeColor = System.Drawing.Color.Teal
        Me.Label32.Location = New System.Drawing.Point(10, 406)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label32.Size = New System.Drawing.Size(447, 13)
        Me.Label32.TabIndex = 45
        Me.Label32.Text = "Note: IMEI are a unique number in the world and could not repeated for other mobi" & _
    "le phone"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label31.Location = New System.Drawing.Point(25, 321)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(223, 17)
        Me.Label31.TabIndex = 44
        Me.Label31.Text = "List of Serial numbers for item: "
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label28.Location = New System.Drawing.Point(41, 248)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(62, 13)
        Me.Label28.TabIndex = 43
        Me.Label28.Text = "Sales Price:"
        '
        'Tx_Serials_SalesPrice
        '
        Me.Tx_Serials_SalesPrice.Location = New System.Drawing.Point(108, 245)
        Me.Tx_Serials_SalesPrice.Name = "Tx_Serials_SalesPrice"
        Me.Tx_Serials_SalesPrice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_Serials_SalesPrice.Size = New System.Drawing.Size(140, 20)
        Me.Tx_Serials_SalesPrice.TabIndex = 42
        Me.Tx_Serials_SalesPrice.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label27.Location = New System.Drawing.Point(22, 222)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(81, 13)
        Me.Label27.TabIndex = 41
        Me.Label27.Text = "Purchase Price:"
        '
        'Tx_serials_purchasePrice
        '
        Me.Tx_serials_purchasePrice.Location = New System.Drawing.Point(108, 219)
        Me.Tx_serials_purchasePrice.Name = "Tx_serials_purchasePrice"
        Me.Tx_serials_purchasePrice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_serials_purchasePrice.Size = New System.Drawing.Size(140, 20)
        Me.Tx_serials_purchasePrice.TabIndex = 40
        Me.Tx_serials_purchasePrice.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label26.Location = New System.Drawing.Point(619, 370)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(170, 17)
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "Total of serial numbers:"
        '
        'TextBox_serials_total
        '
        Me.TextBox_serials_total.Location = New System.Drawing.Point(793, 369)
        Me.TextBox_serials_total.Name = "TextBox_serials_total"
        Me.TextBox_serials_total.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_serials_total.TabIndex = 38
        Me.TextBox_serials_total.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Enabled = False
        Me.Label25.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label25.Location = New System.Drawing.Point(10, 389)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label25.Size = New System.Drawing.Size(412, 13)
        Me.Label25.TabIndex = 37
        Me.Label25.Text = "All Serial numbers in this list will be added to beginning inventory with 1 quant" & _
    "ity only"
        '
        'Button_saveSerials
        '
        Me.Button_saveSerials.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Button_saveSerials.Location = New System.Drawing.Point(159, 341)
        Me.Button_saveSerials.Name = "Button_saveSerials"
        Me.Button_saveSerials.Size = New System.Drawing.Size(115, 23)
        Me.Button_saveSerials.TabIndex = 36
        Me.Button_saveSerials.Text = "Save Serials / IMEI"
        Me.Button_saveSerials.UseVisualStyleBackColor = True
        Me.Button_saveSerials.Visible = False
        '
        'DataGridView_serials
        '
        Me.DataGridView_serials.AllowUserToAddRows = False
        Me.DataGridView_serials.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_serials.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Serial_sprice_column, Me.Serial_pprice_column, Me.Serial_NewinTable_column, Me.Serial_delete_column})
        Me.DataGridView_serials.Location = New System.Drawing.Point(290, 42)
        Me.DataGridView_serials.Name = "DataGridView_serials"
        Me.DataGridView_serials.ReadOnly = True
        Me.DataGridView_serials.RowHeadersVisible = False
        Me.DataGridView_serials.Size = New System.Drawing.Size(603, 321)
        Me.DataGridView_serials.TabIndex = 35
        '
        'Serial_sprice_column
        '
        Me.Serial_sprice_column.DataPropertyName = "sprice"
        Me.Serial_sprice_column.HeaderText = "sprice"
        Me.Serial_sprice_column.Name = "Serial_sprice_column"
        Me.Serial_sprice_column.ReadOnly = True
        Me.Serial_sprice_column.Visible = False
        '
        'Serial_pprice_column
        '
        Me.Serial_pprice_column.DataPropertyName = "pprice"
        Me.Serial_pprice_column.HeaderText = "pprice"
        Me.Serial_pprice_column.Name = "Serial_pprice_column"
        Me.Serial_pprice_column.ReadOnly = True
        Me.Serial_pprice_column.Visible = False
        '
        'Serial_NewinTable_column
        '
        Me.Serial_NewinTable_column.DataPropertyName = "NewinTable"
        Me.Serial_NewinTable_column.HeaderText = "NewinTable"
        Me.Serial_NewinTable_column.Name = "Serial_NewinTable_column"
        Me.Serial_NewinTable_column.ReadOnly = True
        Me.Serial_NewinTable_column.Visible = False
        '
        'TX_imei04
        '
        Me.TX_imei04.Location = New System.Drawing.Point(62, 176)
        Me.TX_imei04.Name = "TX_imei04"
        Me.TX_imei04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TX_imei04.Size = New System.Drawing.Size(212, 20)
        Me.TX_imei04.TabIndex = 5
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label24.Location = New System.Drawing.Point(19, 179)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(42, 13)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "IMEI 4:"
        '
        'TX_imei03
        '
        Me.TX_imei03.Location = New System.Drawing.Point(62, 153)
        Me.TX_imei03.Name = "TX_imei03"
        Me.TX_imei03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TX_imei03.Size = New System.Drawing.Size(212, 20)
        Me.TX_imei03.TabIndex = 4
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label23.Location = New System.Drawing.Point(19, 158)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(42, 13)
        Me.Label23.TabIndex = 32
        Me.Label23.Text = "IMEI 3:"
        '
        'TX_imei02
        '
        Me.TX_imei02.Location = New System.Drawing.Point(62, 130)
        Me.TX_imei02.Name = "TX_imei02"
        Me.TX_imei02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TX_imei02.Size = New System.Drawing.Size(212, 20)
        Me.TX_imei02.TabIndex = 3
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label22.Location = New System.Drawing.Point(19, 135)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(42, 13)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "IMEI 2:"
        '
        'Label_serials
        '
        Me.Label_serials.AutoSize = True
        Me.Label_serials.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_serials.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_serials.Location = New System.Drawing.Point(301, 15)
        Me.Label_serials.Name = "Label_serials"
        Me.Label_serials.Size = New System.Drawing.Size(223, 17)
        Me.Label_serials.TabIndex = 28
        Me.Label_serials.Text = "List of Serial numbers for item: "
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Enabled = False
        Me.Label18.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label18.Location = New System.Drawing.Point(8, 298)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label18.Size = New System.Drawing.Size(147, 13)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "IMEI is useful for Mobile shop"
        '
        'TX_imei
        '
        Me.TX_imei.Location = New System.Drawing.Point(62, 107)
        Me.TX_imei.Name = "TX_imei"
        Me.TX_imei.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TX_imei.Size = New System.Drawing.Size(212, 20)
        Me.TX_imei.TabIndex = 2
        '
        'Tx_serialNo
        '
        Me.Tx_serialNo.Location = New System.Drawing.Point(62, 72)
        Me.Tx_serialNo.Name = "Tx_serialNo"
        Me.Tx_serialNo.Size = New System.Drawing.Size(212, 20)
        Me.Tx_serialNo.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label15.Location = New System.Drawing.Point(19, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(42, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "IMEI 1:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label14.Location = New System.Drawing.Point(7, 42)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(174, 17)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "NEW SERIAL NUMBERS"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label13.Location = New System.Drawing.Point(7, 75)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Serial No:"
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button1.Location = New System.Drawing.Point(159, 293)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(115, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "ADD ->"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabPage_History
        '
        Me.TabPage_History.Controls.Add(Me.DataGridView_itemHistory)
        Me.TabPage_History.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_History.Name = "TabPage_History"
        Me.TabPage_History.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_History.Size = New System.Drawing.Size(1027, 555)
        Me.TabPage_History.TabIndex = 6
        Me.TabPage_History.Text = "History"
        Me.TabPage_History.UseVisualStyleBackColor = True
        '
        'DataGridView_itemHistory
        '
        Me.DataGridView_itemHistory.AllowUserToAddRows = False
        Me.DataGridView_itemHistory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_itemHistory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._Column_view_voucher_history})
        Me.DataGridView_itemHistory.Location = New System.Drawing.Point(5, 22)
        Me.DataGridView_itemHistory.Name = "DataGridView_itemHistory"
        Me.DataGridView_itemHistory.RowHeadersVisible = False
        Me.DataGridView_itemHistory.Size = New System.Drawing.Size(883, 399)
        Me.DataGridView_itemHistory.TabIndex = 0
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Location = New System.Drawing.Point(75, 255)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(928, 83)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label20.Location = New System.Drawing.Point(362, 62)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(206, 17)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "It is one time only ! , please wait"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(331, 39)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(272, 23)
        Me.ProgressBar1.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label11.Location = New System.Drawing.Point(327, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(276, 24)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Please wait, Preparing Quick list"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "..."
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.Delete
        Me.DataGridViewImageColumn1.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ToolTipText = "Delete this IMEI / Unique serial number"
        Me.DataGridViewImageColumn1.Width = 20
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.DividerWidth = 5
        Me.DataGridViewImageColumn2.HeaderText = "..."
        Me.DataGridViewImageColumn2.Image = My.Resources.Resources.Find
        Me.DataGridViewImageColumn2.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.Width = 25
        '
        'BT_Save
        '
        Me.BT_Save.Enabled = False
        Me.BT_Save.Image = My.Resources.Resources.SAVE
        Me.BT_Save.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_Save.Location = New System.Drawing.Point(908, 17)
        Me.BT_Save.Name = "BT_Save"
        Me.BT_Save.Size = New System.Drawing.Size(128, 27)
        Me.BT_Save.TabIndex = 6
        Me.BT_Save.Text = "Save"
        Me.BT_Save.UseVisualStyleBackColor = True
        '
        'Bt_update
        '
        Me.Bt_update.Image = My.Resources.Resources.SAVE
        Me.Bt_update.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_update.Location = New System.Drawing.Point(895, 18)
        Me.Bt_update.Name = "Bt_update"
        Me.Bt_update.Size = New System.Drawing.Size(138, 27)
        Me.Bt_update.TabIndex = 7
        Me.Bt_update.Text = "Save Chagnes"
        Me.Bt_update.UseVisualStyleBackColor = True
        '
        'Bt_New
        '
        Me.Bt_New.Image = My.Resources.Resources.b092
        Me.Bt_New.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_New.Location = New System.Drawing.Point(10, 7)
        Me.Bt_New.Name = "Bt_New"
        Me.Bt_New.Size = New System.Drawing.Size(145, 27)
        Me.Bt_New.TabIndex = 5
        Me.Bt_New.Text = "New Item / Goods"
        Me.Bt_New.UseVisualStyleBackColor = True
        '
        'PictureBox_main
        '
        Me.PictureBox_main.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_main.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_main.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox_main.Name = "PictureBox_main"
        Me.PictureBox_main.Size = New System.Drawing.Size(560, 378)
        Me.PictureBox_main.TabIndex = 10
        Me.PictureBox_main.TabStop = False
        '
        'BT_Remove_Photo
        '
        Me.BT_Remove_Photo.Image = My.Resources.Resources.misc06
        Me.BT_Remove_Photo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_Remove_Photo.Location = New System.Drawing.Point(857, 460)
        Me.BT_Remove_Photo.Name = "BT_Remove_Photo"
        Me.BT_Remove_Photo.Size = New System.Drawing.Size(136, 23)
        Me.BT_Remove_Photo.TabIndex = 100
        Me.BT_Remove_Photo.Text = "Remove photo"
        Me.BT_Remove_Photo.UseVisualStyleBackColor = True
        '
        'Serial_delete_column
        '
        Me.Serial_delete_column.HeaderText = "..."
        Me.Serial_delete_column.Image = My.Resources.Resources.Delete
        Me.Serial_delete_column.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.Serial_delete_column.Name = "Serial_delete_column"
        Me.Serial_delete_column.ReadOnly = True
        Me.Serial_delete_column.ToolTipText = "Delete this IMEI / Unique serial number"
        Me.Serial_delete_column.Width = 20
        '
        '_Column_view_voucher_history
        '
        Me._Column_view_voucher_history.DividerWidth = 5
        Me._Column_view_voucher_history.HeaderText = "..."
        Me._Column_view_voucher_history.Image = My.Resources.Resources.Find
        Me._Column_view_voucher_history.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me._Column_view_voucher_history.Name = "_Column_view_voucher_history"
        Me._Column_view_voucher_history.Width = 25
        '
        'Form_goods_new
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1056, 638)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BT_Save)
        Me.Controls.Add(Me.Bt_update)
        Me.Controls.Add(Me.Bt_New)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form_goods_new"
        Me.Text = "New Item"
        Me.TabControl1.ResumeLayout(False)
        Me.Tab_Base.ResumeLayout(False)
        Me.Tab_Base.PerformLayout()
        Me.GroupBox_item.ResumeLayout(False)
        Me.GroupBox_item.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TabPage_Serials.ResumeLayout(False)
        Me.TabPage_Serials.PerformLayout()
        CType(Me.DataGridView_serials, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_History.ResumeLayout(False)
        CType(Me.DataGridView_itemHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox_main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_Base As System.Windows.Forms.TabPage
    Friend WithEvents Button_ZoomOut_main As System.Windows.Forms.Button
    Friend WithEvents CheckBox_fixedprice As System.Windows.Forms.CheckBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents tx_SalesPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Tx_PurchasePrice As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label_mouse_y As System.Windows.Forms.Label
    Friend WithEvents Label_mouse_x As System.Windows.Forms.Label
    Friend WithEvents GroupBox_item As System.Windows.Forms.GroupBox
    Friend WithEvents Button_random As System.Windows.Forms.Button
    Friend WithEvents TX_item_year As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TX_Color As System.Windows.Forms.TextBox
    Friend WithEvents TX_Brand As System.Windows.Forms.TextBox
    Friend WithEvents TX_Country As System.Windows.Forms.TextBox
    Friend WithEvents TX_PartNo As System.Windows.Forms.TextBox
    Friend WithEvents TX_Barcode1 As System.Windows.Forms.TextBox
    Friend WithEvents TX_ItemCode As System.Windows.Forms.TextBox
    Friend WithEvents TX_Model As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_service As System.Windows.Forms.CheckBox
    Friend WithEvents Button_ZoomIn_main As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_main As System.Windows.Forms.PictureBox
    Friend WithEvents BT_SelectPhoto As System.Windows.Forms.Button
    Friend WithEvents BT_Remove_Photo As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox_comments As System.Windows.Forms.TextBox
    Friend WithEvents Tx_TRA As System.Windows.Forms.TextBox
    Friend WithEvents TX_itemID As System.Windows.Forms.TextBox
    Friend WithEvents TX_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label_itemdescription As System.Windows.Forms.Label
    Friend WithEvents Label_serviceDescription As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TabPage_Serials As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox_edited As System.Windows.Forms.CheckBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Tx_Serials_SalesPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Tx_serials_purchasePrice As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox_serials_total As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button_saveSerials As System.Windows.Forms.Button
    Friend WithEvents DataGridView_serials As System.Windows.Forms.DataGridView
    Friend WithEvents Serial_sprice_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Serial_pprice_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Serial_NewinTable_column As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Serial_delete_column As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents TX_imei04 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TX_imei03 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TX_imei02 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label_serials As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TX_imei As System.Windows.Forms.TextBox
    Friend WithEvents Tx_serialNo As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage_History As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView_itemHistory As System.Windows.Forms.DataGridView
    Friend WithEvents _Column_view_voucher_history As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Bt_New As System.Windows.Forms.Button
    Friend WithEvents BT_Save As System.Windows.Forms.Button
    Friend WithEvents Bt_update As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
End Class
