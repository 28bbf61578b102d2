<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_wr_report01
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
        Me.Panel_fields = New System.Windows.Forms.Panel()
        Me.CheckBox_type_report = New System.Windows.Forms.CheckBox()
        Me.Tx_voucherNo = New System.Windows.Forms.TextBox()
        Me.tx_voucherType = New System.Windows.Forms.TextBox()
        Me.ComboBox_buyers = New System.Windows.Forms.ComboBox()
        Me.tx_buyerID = New System.Windows.Forms.TextBox()
        Me.Tx_Buyer_phone = New System.Windows.Forms.TextBox()
        Me.Tx_Buyer_mobile = New System.Windows.Forms.TextBox()
        Me.Tx_Buyer_address = New System.Windows.Forms.TextBox()
        Me.Tx_deliveryAddress = New System.Windows.Forms.TextBox()
        Me.Tx_containerNo = New System.Windows.Forms.TextBox()
        Me.Tx_barcode = New System.Windows.Forms.TextBox()
        Me.Tx_type = New System.Windows.Forms.TextBox()
        Me.Tx_Description = New System.Windows.Forms.TextBox()
        Me.Tx_qty = New System.Windows.Forms.TextBox()
        Me.tx_qtystring = New System.Windows.Forms.TextBox()
        Me.Tx_weight = New System.Windows.Forms.TextBox()
        Me.Tx_Sqft = New System.Windows.Forms.TextBox()
        Me.tx_exit_size_sqft = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker_exit = New System.Windows.Forms.DateTimePicker()
        Me.tx_days_rented = New System.Windows.Forms.TextBox()
        Me.tx_rate_daily = New System.Windows.Forms.TextBox()
        Me.tx_rate_per_day = New System.Windows.Forms.TextBox()
        Me.tx_per_day_all = New System.Windows.Forms.TextBox()
        Me.Tx_total_rent = New System.Windows.Forms.TextBox()
        Me.tx_offloading = New System.Windows.Forms.TextBox()
        Me.tx_onloading = New System.Windows.Forms.TextBox()
        Me.tx_packaging = New System.Windows.Forms.TextBox()
        Me.tx_transport = New System.Windows.Forms.TextBox()
        Me.tx_other_charges = New System.Windows.Forms.TextBox()
        Me.tx_other_charges_desc = New System.Windows.Forms.TextBox()
        Me.tx_total = New System.Windows.Forms.TextBox()
        Me.tx_vat_amount = New System.Windows.Forms.TextBox()
        Me.tx_total_vated = New System.Windows.Forms.TextBox()
        Me.Bt_print = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DataSet_image = New talvovio.DataSet_image()
        Me.ImagesTableAdapter = New talvovio.DataSet_imageTableAdapters.imagesTableAdapter()
        Me.Panel_fields.SuspendLayout()
        CType(Me.DataSet_image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_fields
        '
        Me.Panel_fields.Controls.Add(Me.CheckBox_type_report)
        Me.Panel_fields.Controls.Add(Me.Tx_voucherNo)
        Me.Panel_fields.Controls.Add(Me.tx_voucherType)
        Me.Panel_fields.Controls.Add(Me.ComboBox_buyers)
        Me.Panel_fields.Controls.Add(Me.tx_buyerID)
        Me.Panel_fields.Controls.Add(Me.Tx_Buyer_phone)
        Me.Panel_fields.Controls.Add(Me.Tx_Buyer_mobile)
        Me.Panel_fields.Controls.Add(Me.Tx_Buyer_address)
        Me.Panel_fields.Controls.Add(Me.Tx_deliveryAddress)
        Me.Panel_fields.Controls.Add(Me.Tx_containerNo)
        Me.Panel_fields.Controls.Add(Me.Tx_barcode)
        Me.Panel_fields.Controls.Add(Me.Tx_type)
        Me.Panel_fields.Controls.Add(Me.Tx_Description)
        Me.Panel_fields.Controls.Add(Me.Tx_qty)
        Me.Panel_fields.Controls.Add(Me.tx_qtystring)
        Me.Panel_fields.Controls.Add(Me.Tx_weight)
        Me.Panel_fields.Controls.Add(Me.Tx_Sqft)
        Me.Panel_fields.Controls.Add(Me.tx_exit_size_sqft)
        Me.Panel_fields.Controls.Add(Me.DateTimePicker1)
        Me.Panel_fields.Controls.Add(Me.DateTimePicker_exit)
        Me.Panel_fields.Controls.Add(Me.tx_days_rented)
        Me.Panel_fields.Controls.Add(Me.tx_rate_daily)
        Me.Panel_fields.Controls.Add(Me.tx_rate_per_day)
        Me.Panel_fields.Controls.Add(Me.tx_per_day_all)
        Me.Panel_fields.Controls.Add(Me.Tx_total_rent)
        Me.Panel_fields.Controls.Add(Me.tx_offloading)
        Me.Panel_fields.Controls.Add(Me.tx_onloading)
        Me.Panel_fields.Controls.Add(Me.tx_packaging)
        Me.Panel_fields.Controls.Add(Me.tx_transport)
        Me.Panel_fields.Controls.Add(Me.tx_other_charges)
        Me.Panel_fields.Controls.Add(Me.tx_other_charges_desc)
        Me.Panel_fields.Controls.Add(Me.tx_total)
        Me.Panel_fields.Controls.Add(Me.tx_vat_amount)
        Me.Panel_fields.Controls.Add(Me.tx_total_vated)
        Me.Panel_fields.Location = New System.Drawing.Point(0, 0)
        Me.Panel_fields.Name = "Panel_fields"
        Me.Panel_fields.Size = New System.Drawing.Size(10, 10)
        Me.Panel_fields.TabIndex = 0
        Me.Panel_fields.Visible = False
        '
        'CheckBox_type_report
        '
        Me.CheckBox_type_report.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox_type_report.Name = "CheckBox_type_report"
        Me.CheckBox_type_report.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox_type_report.TabIndex = 1
        Me.CheckBox_type_report.Text = "Exit"
        Me.CheckBox_type_report.UseVisualStyleBackColor = True
        '
        'Tx_voucherNo
        '
        Me.Tx_voucherNo.Location = New System.Drawing.Point(0, 20)
        Me.Tx_voucherNo.Name = "Tx_voucherNo"
        Me.Tx_voucherNo.Size = New System.Drawing.Size(100, 20)
        Me.Tx_voucherNo.TabIndex = 2
        '
        'tx_voucherType
        '
        Me.tx_voucherType.Location = New System.Drawing.Point(0, 40)
        Me.tx_voucherType.Name = "tx_voucherType"
        Me.tx_voucherType.Size = New System.Drawing.Size(100, 20)
        Me.tx_voucherType.TabIndex = 3
        '
        'ComboBox_buyers
        '
        Me.ComboBox_buyers.FormattingEnabled = True
        Me.ComboBox_buyers.Location = New System.Drawing.Point(0, 60)
        Me.ComboBox_buyers.Name = "ComboBox_buyers"
        Me.ComboBox_buyers.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_buyers.TabIndex = 4
        '
        'tx_buyerID
        '
        Me.tx_buyerID.Location = New System.Drawing.Point(0, 80)
        Me.tx_buyerID.Name = "tx_buyerID"
        Me.tx_buyerID.Size = New System.Drawing.Size(100, 20)
        Me.tx_buyerID.TabIndex = 5
        '
        'Tx_Buyer_phone
        '
        Me.Tx_Buyer_phone.Location = New System.Drawing.Point(0, 100)
        Me.Tx_Buyer_phone.Name = "Tx_Buyer_phone"
        Me.Tx_Buyer_phone.Size = New System.Drawing.Size(100, 20)
        Me.Tx_Buyer_phone.TabIndex = 6
        '
        'Tx_Buyer_mobile
        '
        Me.Tx_Buyer_mobile.Location = New System.Drawing.Point(0, 120)
        Me.Tx_Buyer_mobile.Name = "Tx_Buyer_mobile"
        Me.Tx_Buyer_mobile.Size = New System.Drawing.Size(100, 20)
        Me.Tx_Buyer_mobile.TabIndex = 7
        '
        'Tx_Buyer_address
        '
        Me.Tx_Buyer_address.Location = New System.Drawing.Point(0, 140)
        Me.Tx_Buyer_address.Name = "Tx_Buyer_address"
        Me.Tx_Buyer_address.Size = New System.Drawing.Size(100, 20)
        Me.Tx_Buyer_address.TabIndex = 8
        '
        'Tx_deliveryAddress
        '
        Me.Tx_deliveryAddress.Location = New System.Drawing.Point(0, 160)
        Me.Tx_deliveryAddress.Name = "Tx_deliveryAddress"
        Me.Tx_deliveryAddress.Size = New System.Drawing.Size(100, 20)
        Me.Tx_deliveryAddress.TabIndex = 9
        '
        'Tx_containerNo
        '
        Me.Tx_containerNo.Location = New System.Drawing.Point(0, 180)
        Me.Tx_containerNo.Name = "Tx_containerNo"
        Me.Tx_containerNo.Size = New System.Drawing.Size(100, 20)
        Me.Tx_containerNo.TabIndex = 10
        '
        'Tx_barcode
        '
        Me.Tx_barcode.Location = New System.Drawing.Point(0, 200)
        Me.Tx_barcode.Name = "Tx_barcode"
        Me.Tx_barcode.Size = New System.Drawing.Size(100, 20)
        Me.Tx_barcode.TabIndex = 11
        '
        'Tx_type
        '
        Me.Tx_type.Location = New System.Drawing.Point(0, 220)
        Me.Tx_type.Name = "Tx_type"
        Me.Tx_type.Size = New System.Drawing.Size(100, 20)
        Me.Tx_type.TabIndex = 12
        '
        'Tx_Description
        '
        Me.Tx_Description.Location = New System.Drawing.Point(0, 240)
        Me.Tx_Description.Name = "Tx_Description"
        Me.Tx_Description.Size = New System.Drawing.Size(100, 20)
        Me.Tx_Description.TabIndex = 13
        '
        'Tx_qty
        '
        Me.Tx_qty.Location = New System.Drawing.Point(0, 260)
        Me.Tx_qty.Name = "Tx_qty"
        Me.Tx_qty.Size = New System.Drawing.Size(100, 20)
        Me.Tx_qty.TabIndex = 14
        '
        'tx_qtystring
        '
        Me.tx_qtystring.Location = New System.Drawing.Point(0, 280)
        Me.tx_qtystring.Name = "tx_qtystring"
        Me.tx_qtystring.Size = New System.Drawing.Size(100, 20)
        Me.tx_qtystring.TabIndex = 15
        '
        'Tx_weight
        '
        Me.Tx_weight.Location = New System.Drawing.Point(0, 300)
        Me.Tx_weight.Name = "Tx_weight"
        Me.Tx_weight.Size = New System.Drawing.Size(100, 20)
        Me.Tx_weight.TabIndex = 16
        '
        'Tx_Sqft
        '
        Me.Tx_Sqft.Location = New System.Drawing.Point(0, 320)
        Me.Tx_Sqft.Name = "Tx_Sqft"
        Me.Tx_Sqft.Size = New System.Drawing.Size(100, 20)
        Me.Tx_Sqft.TabIndex = 17
        '
        'tx_exit_size_sqft
        '
        Me.tx_exit_size_sqft.Location = New System.Drawing.Point(0, 340)
        Me.tx_exit_size_sqft.Name = "tx_exit_size_sqft"
        Me.tx_exit_size_sqft.Size = New System.Drawing.Size(100, 20)
        Me.tx_exit_size_sqft.TabIndex = 18
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(0, 360)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(100, 20)
        Me.DateTimePicker1.TabIndex = 19
        '
        'DateTimePicker_exit
        '
        Me.DateTimePicker_exit.Location = New System.Drawing.Point(0, 380)
        Me.DateTimePicker_exit.Name = "DateTimePicker_exit"
        Me.DateTimePicker_exit.Size = New System.Drawing.Size(100, 20)
        Me.DateTimePicker_exit.TabIndex = 20
        '
        'tx_days_rented
        '
        Me.tx_days_rented.Location = New System.Drawing.Point(0, 400)
        Me.tx_days_rented.Name = "tx_days_rented"
        Me.tx_days_rented.Size = New System.Drawing.Size(100, 20)
        Me.tx_days_rented.TabIndex = 21
        '
        'tx_rate_daily
        '
        Me.tx_rate_daily.Location = New System.Drawing.Point(0, 420)
        Me.tx_rate_daily.Name = "tx_rate_daily"
        Me.tx_rate_daily.Size = New System.Drawing.Size(100, 20)
        Me.tx_rate_daily.TabIndex = 22
        '
        'tx_rate_per_day
        '
        Me.tx_rate_per_day.Location = New System.Drawing.Point(0, 440)
        Me.tx_rate_per_day.Name = "tx_rate_per_day"
        Me.tx_rate_per_day.Size = New System.Drawing.Size(100, 20)
        Me.tx_rate_per_day.TabIndex = 23
        '
        'tx_per_day_all
        '
        Me.tx_per_day_all.Location = New System.Drawing.Point(0, 460)
        Me.tx_per_day_all.Name = "tx_per_day_all"
        Me.tx_per_day_all.Size = New System.Drawing.Size(100, 20)
        Me.tx_per_day_all.TabIndex = 24
        '
        'Tx_total_rent
        '
        Me.Tx_total_rent.Location = New System.Drawing.Point(0, 480)
        Me.Tx_total_rent.Name = "Tx_total_rent"
        Me.Tx_total_rent.Size = New System.Drawing.Size(100, 20)
        Me.Tx_total_rent.TabIndex = 25
        '
        'tx_offloading
        '
        Me.tx_offloading.Location = New System.Drawing.Point(0, 500)
        Me.tx_offloading.Name = "tx_offloading"
        Me.tx_offloading.Size = New System.Drawing.Size(100, 20)
        Me.tx_offloading.TabIndex = 26
        '
        'tx_onloading
        '
        Me.tx_onloading.Location = New System.Drawing.Point(0, 520)
        Me.tx_onloading.Name = "tx_onloading"
        Me.tx_onloading.Size = New System.Drawing.Size(100, 20)
        Me.tx_onloading.TabIndex = 27
        '
        'tx_packaging
        '
        Me.tx_packaging.Location = New System.Drawing.Point(0, 540)
        Me.tx_packaging.Name = "tx_packaging"
        Me.tx_packaging.Size = New System.Drawing.Size(100, 20)
        Me.tx_packaging.TabIndex = 28
        '
        'tx_transport
        '
        Me.tx_transport.Location = New System.Drawing.Point(0, 560)
        Me.tx_transport.Name = "tx_transport"
        Me.tx_transport.Size = New System.Drawing.Size(100, 20)
        Me.tx_transport.TabIndex = 29
        '
        'tx_other_charges
        '
        Me.tx_other_charges.Location = New System.Drawing.Point(0, 580)
        Me.tx_other_charges.Name = "tx_other_charges"
        Me.tx_other_charges.Size = New System.Drawing.Size(100, 20)
        Me.tx_other_charges.TabIndex = 30
        '
        'tx_other_charges_desc
        '
        Me.tx_other_charges_desc.Location = New System.Drawing.Point(0, 600)
        Me.tx_other_charges_desc.Name = "tx_other_charges_desc"
        Me.tx_other_charges_desc.Size = New System.Drawing.Size(100, 20)
        Me.tx_other_charges_desc.TabIndex = 31
        '
        'tx_total
        '
        Me.tx_total.Location = New System.Drawing.Point(0, 620)
        Me.tx_total.Name = "tx_total"
        Me.tx_total.Size = New System.Drawing.Size(100, 20)
        Me.tx_total.TabIndex = 32
        '
        'tx_vat_amount
        '
        Me.tx_vat_amount.Location = New System.Drawing.Point(0, 640)
        Me.tx_vat_amount.Name = "tx_vat_amount"
        Me.tx_vat_amount.Size = New System.Drawing.Size(100, 20)
        Me.tx_vat_amount.TabIndex = 33
        '
        'tx_total_vated
        '
        Me.tx_total_vated.Location = New System.Drawing.Point(0, 660)
        Me.tx_total_vated.Name = "tx_total_vated"
        Me.tx_total_vated.Size = New System.Drawing.Size(100, 20)
        Me.tx_total_vated.TabIndex = 34
        '
        'Bt_print
        '
        Me.Bt_print.Location = New System.Drawing.Point(12, 8)
        Me.Bt_print.Name = "Bt_print"
        Me.Bt_print.Size = New System.Drawing.Size(120, 28)
        Me.Bt_print.TabIndex = 35
        Me.Bt_print.Text = "Print"
        Me.Bt_print.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 44)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(776, 544)
        Me.ReportViewer1.TabIndex = 36
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "talvovio.Report_wr01.rdlc"
        '
        'DataSet_image
        '
        Me.DataSet_image.DataSetName = "DataSet_image"
        Me.DataSet_image.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ImagesTableAdapter
        '
        Me.ImagesTableAdapter.ClearBeforeFill = True
        '
        'Form_wr_report01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Bt_print)
        Me.Controls.Add(Me.Panel_fields)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_wr_report01"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Warehouse Receipt"
        Me.Panel_fields.ResumeLayout(False)
        Me.Panel_fields.PerformLayout()
        CType(Me.DataSet_image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel_fields As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_type_report As System.Windows.Forms.CheckBox
    Friend WithEvents Tx_voucherNo As System.Windows.Forms.TextBox
    Friend WithEvents tx_voucherType As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_buyers As System.Windows.Forms.ComboBox
    Friend WithEvents tx_buyerID As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Buyer_phone As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Buyer_mobile As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Buyer_address As System.Windows.Forms.TextBox
    Friend WithEvents Tx_deliveryAddress As System.Windows.Forms.TextBox
    Friend WithEvents Tx_containerNo As System.Windows.Forms.TextBox
    Friend WithEvents Tx_barcode As System.Windows.Forms.TextBox
    Friend WithEvents Tx_type As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Description As System.Windows.Forms.TextBox
    Friend WithEvents Tx_qty As System.Windows.Forms.TextBox
    Friend WithEvents tx_qtystring As System.Windows.Forms.TextBox
    Friend WithEvents Tx_weight As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Sqft As System.Windows.Forms.TextBox
    Friend WithEvents tx_exit_size_sqft As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker_exit As System.Windows.Forms.DateTimePicker
    Friend WithEvents tx_days_rented As System.Windows.Forms.TextBox
    Friend WithEvents tx_rate_daily As System.Windows.Forms.TextBox
    Friend WithEvents tx_rate_per_day As System.Windows.Forms.TextBox
    Friend WithEvents tx_per_day_all As System.Windows.Forms.TextBox
    Friend WithEvents Tx_total_rent As System.Windows.Forms.TextBox
    Friend WithEvents tx_offloading As System.Windows.Forms.TextBox
    Friend WithEvents tx_onloading As System.Windows.Forms.TextBox
    Friend WithEvents tx_packaging As System.Windows.Forms.TextBox
    Friend WithEvents tx_transport As System.Windows.Forms.TextBox
    Friend WithEvents tx_other_charges As System.Windows.Forms.TextBox
    Friend WithEvents tx_other_charges_desc As System.Windows.Forms.TextBox
    Friend WithEvents tx_total As System.Windows.Forms.TextBox
    Friend WithEvents tx_vat_amount As System.Windows.Forms.TextBox
    Friend WithEvents tx_total_vated As System.Windows.Forms.TextBox
    Friend WithEvents Bt_print As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DataSet_image As talvovio.DataSet_image
    Friend WithEvents ImagesTableAdapter As talvovio.DataSet_imageTableAdapters.imagesTableAdapter
End Class
