<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_warehouse_input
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tx_voucherNo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox_buyers = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tx_buyerID = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tx_containerNo = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox_cont_size = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Tx_qty = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tx_qtystring = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Tx_weight = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Tx_type = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Tx_Sqft = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tx_rate_per_day = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tx_offloading = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tx_packaging = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tx_other_charges = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tx_other_charges_desc = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tx_truck_no = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tx_location = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Tx_barcode = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Tx_Description = New System.Windows.Forms.TextBox()
        Me.CheckBox_photo_print = New System.Windows.Forms.CheckBox()
        Me.Bt_save = New System.Windows.Forms.Button()
        Me.Bt_print = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Warehousing No:"
        '
        'Tx_voucherNo
        '
        Me.Tx_voucherNo.Location = New System.Drawing.Point(122, 12)
        Me.Tx_voucherNo.Name = "Tx_voucherNo"
        Me.Tx_voucherNo.Size = New System.Drawing.Size(100, 20)
        Me.Tx_voucherNo.TabIndex = 1
        Me.Tx_voucherNo.Text = "0"
        Me.Tx_voucherNo.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(232, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Enter date:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(342, 12)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(110, 20)
        Me.DateTimePicker1.TabIndex = 3
        '
        'Bt_new
        '
        Me.Bt_new.Location = New System.Drawing.Point(480, 8)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(120, 30)
        Me.Bt_new.TabIndex = 4
        Me.Bt_new.Text = "New"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Customer:"
        '
        'ComboBox_buyers
        '
        Me.ComboBox_buyers.FormattingEnabled = True
        Me.ComboBox_buyers.Location = New System.Drawing.Point(112, 40)
        Me.ComboBox_buyers.Name = "ComboBox_buyers"
        Me.ComboBox_buyers.Size = New System.Drawing.Size(250, 21)
        Me.ComboBox_buyers.TabIndex = 6
        Me.ComboBox_buyers.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_buyers.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(372, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "ID:"
        '
        'tx_buyerID
        '
        Me.tx_buyerID.Location = New System.Drawing.Point(472, 40)
        Me.tx_buyerID.Name = "tx_buyerID"
        Me.tx_buyerID.Size = New System.Drawing.Size(100, 20)
        Me.tx_buyerID.TabIndex = 8
        Me.tx_buyerID.Text = "0"
        Me.tx_buyerID.ReadOnly = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Container No:"
        '
        'Tx_containerNo
        '
        Me.Tx_containerNo.Location = New System.Drawing.Point(112, 68)
        Me.Tx_containerNo.Name = "Tx_containerNo"
        Me.Tx_containerNo.Size = New System.Drawing.Size(150, 20)
        Me.Tx_containerNo.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(272, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Container size:"
        '
        'ComboBox_cont_size
        '
        Me.ComboBox_cont_size.FormattingEnabled = True
        Me.ComboBox_cont_size.Location = New System.Drawing.Point(372, 68)
        Me.ComboBox_cont_size.Name = "ComboBox_cont_size"
        Me.ComboBox_cont_size.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox_cont_size.TabIndex = 12
        Me.ComboBox_cont_size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_cont_size.Items.AddRange(New Object() {"20", "40"})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Quantity:"
        '
        'Tx_qty
        '
        Me.Tx_qty.Location = New System.Drawing.Point(112, 96)
        Me.Tx_qty.Name = "Tx_qty"
        Me.Tx_qty.Size = New System.Drawing.Size(80, 20)
        Me.Tx_qty.TabIndex = 14
        Me.Tx_qty.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(202, 99)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Unit:"
        '
        'tx_qtystring
        '
        Me.tx_qtystring.Location = New System.Drawing.Point(302, 96)
        Me.tx_qtystring.Name = "tx_qtystring"
        Me.tx_qtystring.Size = New System.Drawing.Size(80, 20)
        Me.tx_qtystring.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(392, 99)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Weight:"
        '
        'Tx_weight
        '
        Me.Tx_weight.Location = New System.Drawing.Point(492, 96)
        Me.Tx_weight.Name = "Tx_weight"
        Me.Tx_weight.Size = New System.Drawing.Size(80, 20)
        Me.Tx_weight.TabIndex = 18
        Me.Tx_weight.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 127)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Goods:"
        '
        'Tx_type
        '
        Me.Tx_type.Location = New System.Drawing.Point(112, 124)
        Me.Tx_type.Name = "Tx_type"
        Me.Tx_type.Size = New System.Drawing.Size(150, 20)
        Me.Tx_type.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(272, 127)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Size (sqft):"
        '
        'Tx_Sqft
        '
        Me.Tx_Sqft.Location = New System.Drawing.Point(372, 124)
        Me.Tx_Sqft.Name = "Tx_Sqft"
        Me.Tx_Sqft.Size = New System.Drawing.Size(80, 20)
        Me.Tx_Sqft.TabIndex = 22
        Me.Tx_Sqft.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 155)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Rate per day:"
        '
        'tx_rate_per_day
        '
        Me.tx_rate_per_day.Location = New System.Drawing.Point(112, 152)
        Me.tx_rate_per_day.Name = "tx_rate_per_day"
        Me.tx_rate_per_day.Size = New System.Drawing.Size(80, 20)
        Me.tx_rate_per_day.TabIndex = 24
        Me.tx_rate_per_day.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(202, 155)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(95, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Off-loading:"
        '
        'tx_offloading
        '
        Me.tx_offloading.Location = New System.Drawing.Point(302, 152)
        Me.tx_offloading.Name = "tx_offloading"
        Me.tx_offloading.Size = New System.Drawing.Size(80, 20)
        Me.tx_offloading.TabIndex = 26
        Me.tx_offloading.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(392, 155)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(95, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Packaging:"
        '
        'tx_packaging
        '
        Me.tx_packaging.Location = New System.Drawing.Point(492, 152)
        Me.tx_packaging.Name = "tx_packaging"
        Me.tx_packaging.Size = New System.Drawing.Size(80, 20)
        Me.tx_packaging.TabIndex = 28
        Me.tx_packaging.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 183)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(95, 13)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Other charges:"
        '
        'tx_other_charges
        '
        Me.tx_other_charges.Location = New System.Drawing.Point(112, 180)
        Me.tx_other_charges.Name = "tx_other_charges"
        Me.tx_other_charges.Size = New System.Drawing.Size(80, 20)
        Me.tx_other_charges.TabIndex = 30
        Me.tx_other_charges.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(202, 183)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 13)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "For:"
        '
        'tx_other_charges_desc
        '
        Me.tx_other_charges_desc.Location = New System.Drawing.Point(302, 180)
        Me.tx_other_charges_desc.Name = "tx_other_charges_desc"
        Me.tx_other_charges_desc.Size = New System.Drawing.Size(270, 20)
        Me.tx_other_charges_desc.TabIndex = 32
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 211)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(95, 13)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Truck No:"
        '
        'tx_truck_no
        '
        Me.tx_truck_no.Location = New System.Drawing.Point(112, 208)
        Me.tx_truck_no.Name = "tx_truck_no"
        Me.tx_truck_no.Size = New System.Drawing.Size(80, 20)
        Me.tx_truck_no.TabIndex = 34
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(202, 211)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(95, 13)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "Location:"
        '
        'tx_location
        '
        Me.tx_location.Location = New System.Drawing.Point(302, 208)
        Me.tx_location.Name = "tx_location"
        Me.tx_location.Size = New System.Drawing.Size(80, 20)
        Me.tx_location.TabIndex = 36
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(392, 211)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(95, 13)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Barcode:"
        '
        'Tx_barcode
        '
        Me.Tx_barcode.Location = New System.Drawing.Point(492, 208)
        Me.Tx_barcode.Name = "Tx_barcode"
        Me.Tx_barcode.Size = New System.Drawing.Size(80, 20)
        Me.Tx_barcode.TabIndex = 38
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 239)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(95, 13)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "Description:"
        '
        'Tx_Description
        '
        Me.Tx_Description.Location = New System.Drawing.Point(112, 236)
        Me.Tx_Description.Name = "Tx_Description"
        Me.Tx_Description.Size = New System.Drawing.Size(460, 20)
        Me.Tx_Description.TabIndex = 40
        '
        'CheckBox_photo_print
        '
        Me.CheckBox_photo_print.Location = New System.Drawing.Point(112, 268)
        Me.CheckBox_photo_print.Name = "CheckBox_photo_print"
        Me.CheckBox_photo_print.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox_photo_print.TabIndex = 41
        Me.CheckBox_photo_print.Text = "Print photos"
        Me.CheckBox_photo_print.UseVisualStyleBackColor = True
        Me.CheckBox_photo_print.AutoSize = True
        '
        'Bt_save
        '
        Me.Bt_save.Location = New System.Drawing.Point(312, 262)
        Me.Bt_save.Name = "Bt_save"
        Me.Bt_save.Size = New System.Drawing.Size(120, 30)
        Me.Bt_save.TabIndex = 42
        Me.Bt_save.Text = "Save"
        Me.Bt_save.UseVisualStyleBackColor = True
        '
        'Bt_print
        '
        Me.Bt_print.Location = New System.Drawing.Point(452, 262)
        Me.Bt_print.Name = "Bt_print"
        Me.Bt_print.Size = New System.Drawing.Size(120, 30)
        Me.Bt_print.TabIndex = 43
        Me.Bt_print.Text = "Print"
        Me.Bt_print.UseVisualStyleBackColor = True
        '
        'Form_warehouse_input
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 305)
        Me.Controls.Add(Me.Bt_print)
        Me.Controls.Add(Me.Bt_save)
        Me.Controls.Add(Me.CheckBox_photo_print)
        Me.Controls.Add(Me.Tx_Description)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Tx_barcode)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.tx_location)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.tx_truck_no)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.tx_other_charges_desc)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.tx_other_charges)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.tx_packaging)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.tx_offloading)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.tx_rate_per_day)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Tx_Sqft)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Tx_type)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Tx_weight)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.tx_qtystring)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Tx_qty)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBox_cont_size)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Tx_containerNo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tx_buyerID)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBox_buyers)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Bt_new)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Tx_voucherNo)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_warehouse_input"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Warehouse - IN"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tx_voucherNo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Bt_new As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_buyers As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tx_buyerID As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Tx_containerNo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_cont_size As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tx_qty As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tx_qtystring As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Tx_weight As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Tx_type As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Tx_Sqft As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tx_rate_per_day As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tx_offloading As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tx_packaging As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tx_other_charges As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tx_other_charges_desc As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tx_truck_no As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tx_location As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Tx_barcode As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Tx_Description As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_photo_print As System.Windows.Forms.CheckBox
    Friend WithEvents Bt_save As System.Windows.Forms.Button
    Friend WithEvents Bt_print As System.Windows.Forms.Button
End Class
