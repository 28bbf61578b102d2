''' <summary>
''' Goods entering the warehouse: one warehousing record per entry (input, not out, not deleted),
''' which Form_warehouse_change lists, charges and releases. The rent and the charges are posted at
''' the exit. The entry receipt prints through Form_wr_report01, with the photos of the entry when
''' Print photos is checked.
''' </summary>
Public Class Form_warehouse_input

    Private Sub Form_warehouse_input_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Customer names for the combo come from Class_center.listofBuyers.
        Dim lst As List(Of String) = Class_center.listofBuyers()
        ComboBox_buyers.Items.Clear()
        For a = 0 To lst.Count - 1
            ComboBox_buyers.Items.Add(lst(a))
        Next
        ' Every opening starts with a fresh entry.
        Bt_new_Click(sender, e)
    End Sub

    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        ' Each new entry takes the next warehousing number from LastIDforWarehousingNo.
        Tx_voucherNo.Text = Class_center.LastIDforWarehousingNo()
        DateTimePicker1.Value = Today
        ComboBox_buyers.Text = ""
        tx_buyerID.Text = 0
        Tx_containerNo.Text = ""
        Tx_qty.Text = 0
        tx_qtystring.Text = ""
        Tx_weight.Text = 0
        Tx_type.Text = ""
        Tx_Sqft.Text = 0
        ' The daily rate starts at the DailyRate value of the warehouse setup, converted with
        ' CDbl.
        tx_rate_per_day.Text = CDbl(Form_warehouse_setup.warehouse_para("DailyRate"))
        tx_packaging.Text = 0
        tx_other_charges.Text = 0
        tx_other_charges_desc.Text = ""
        tx_truck_no.Text = ""
        tx_location.Text = ""
        Tx_barcode.Text = ""
        Tx_Description.Text = ""
        ' Setting the size raises SelectedIndexChanged, which puts in its off-loading wage.
        ComboBox_cont_size.SelectedIndex = -1
        ' Passing through -1 first makes this a change even when index 0 was already selected, so
        ' the wage is refreshed on every new entry.
        ComboBox_cont_size.SelectedIndex = 0
        Bt_save.Enabled = True
    End Sub

    Private Sub ComboBox_buyers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_buyers.SelectedIndexChanged
        ' Text that names no account gives whatever NameToIDAccounts returns for it. Any value of
        ' 0 or below then stops the save.
        tx_buyerID.Text = Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim)
    End Sub

    Private Sub ComboBox_cont_size_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_cont_size.SelectedIndexChanged
        If ComboBox_cont_size.SelectedIndex < 0 Then Exit Sub
        ' The setup key is built from the size text. For example, a size shown as 20 reads
        ' off_loading_20ft_wage.
        tx_offloading.Text = CDbl(Form_warehouse_setup.warehouse_para("off_loading_" & ComboBox_cont_size.Text & "ft_wage"))
    End Sub

    Private Sub Bt_save_Click(sender As Object, e As EventArgs) Handles Bt_save.Click
        ' A customer id above 0 and a size above 0 are both required before posting.
        If Val(tx_buyerID.Text) <= 0 Then
            MsgBox("Select the customer")
            Exit Sub
        End If
        If Val(Tx_Sqft.Text) <= 0 Then
            MsgBox("Enter the size in sqft")
            Exit Sub
        End If
        ' The number shown may have been taken since it was given.
        If Class_center.warehousingNo_Exist(CInt(Tx_voucherNo.Text)) Then Tx_voucherNo.Text = Class_center.LastIDforWarehousingNo()

        ' PostNewWarehouse returns whether the posting succeeded. The size goes in as an integer,
        ' and the amounts as decimals read with Val, so blank boxes give 0.
        If Class_center.PostNewWarehouse(CInt(Tx_voucherNo.Text), CInt(tx_buyerID.Text), Tx_containerNo.Text.Trim, CInt(Val(Tx_qty.Text)), CDec(Val(Tx_Sqft.Text)),
                                         DateTimePicker1.Value.Date, Now, CDec(Val(tx_rate_per_day.Text)), CDec(Val(tx_offloading.Text)), 0,
                                         CDec(Val(tx_packaging.Text)), Tx_Description.Text.Trim, DateTimePicker1.Value.Date, Tx_barcode.Text.Trim, 1,
                                         tx_location.Text.Trim, 1, Class_users.Talvovio_userName, tx_truck_no.Text.Trim, 0, 0, False, False, True, False,
                                         CInt(Val(ComboBox_cont_size.Text)), 0, CDec(Val(Tx_weight.Text)), Tx_type.Text.Trim, tx_qtystring.Text.Trim,
                                         CDec(Val(tx_other_charges.Text)), tx_other_charges_desc.Text.Trim, 0) Then
            MsgBox("Warehousing No:" & Tx_voucherNo.Text & " has been posted")
            ' Disabled after a successful post so the same entry cannot be posted twice. Bt_new
            ' enables it again.
            Bt_save.Enabled = False
        Else
            MsgBox("Warehousing No:" & Tx_voucherNo.Text & " has not been posted !!!")
        End If
    End Sub

    Private Sub Bt_print_Click(sender As Object, e As EventArgs) Handles Bt_print.Click
        Form_wr_report01.CheckBox_type_report.Checked = False 'entry document
        ' Form_wr_report01 is shown as its default instance, so every field is set on it before
        ' ShowDialog.
        Form_wr_report01.Tx_voucherNo.Text = Tx_voucherNo.Text
        ' Marks the receipt as a warehouse entry voucher.
        Form_wr_report01.tx_voucherType.Text = Class_vouchers.VoucherType_warehouse_IN
        Form_wr_report01.ComboBox_buyers.Text = ComboBox_buyers.Text
        Form_wr_report01.tx_buyerID.Text = tx_buyerID.Text
        ' The buyer's contact details come from the account, not from the entry form.
        Form_wr_report01.Tx_Buyer_phone.Text = Class_clients.AccountID_to_phone_(CInt(Val(tx_buyerID.Text)))
        Form_wr_report01.Tx_Buyer_mobile.Text = Class_clients.AccountID_to_mobile(CInt(Val(tx_buyerID.Text)))
        Form_wr_report01.Tx_Buyer_address.Text = Class_clients.AccountID_to_address(CInt(Val(tx_buyerID.Text)))
        Form_wr_report01.Tx_deliveryAddress.Text = Class_clients.AccountID_to_DeliveryAddress(CInt(Val(tx_buyerID.Text)))
        Form_wr_report01.Tx_containerNo.Text = Tx_containerNo.Text
        Form_wr_report01.Tx_barcode.Text = Tx_barcode.Text
        Form_wr_report01.Tx_type.Text = Tx_type.Text
        Form_wr_report01.Tx_Description.Text = Tx_Description.Text
        Form_wr_report01.Tx_qty.Text = Tx_qty.Text
        Form_wr_report01.tx_qtystring.Text = tx_qtystring.Text
        Form_wr_report01.Tx_weight.Text = Tx_weight.Text
        Form_wr_report01.Tx_Sqft.Text = Tx_Sqft.Text
        ' An entry has no exit yet, so the exit size, days and rent are 0 and the exit date equals
        ' the entry date.
        Form_wr_report01.tx_exit_size_sqft.Text = 0
        Form_wr_report01.DateTimePicker1.Text = DateTimePicker1.Text
        Form_wr_report01.DateTimePicker_exit.Text = DateTimePicker1.Text
        Form_wr_report01.tx_days_rented.Text = 0
        Form_wr_report01.tx_rate_daily.Text = tx_rate_per_day.Text
        Form_wr_report01.tx_rate_per_day.Text = tx_rate_per_day.Text
        ' Daily cost of the space stored: sqft × daily rate, for example 40 × 2 = 80.
        Form_wr_report01.tx_per_day_all.Text = Val(Tx_Sqft.Text) * Val(tx_rate_per_day.Text)
        Form_wr_report01.Tx_total_rent.Text = 0
        Form_wr_report01.tx_offloading.Text = tx_offloading.Text
        ' Loading and transport are exit charges, so they are 0 on the entry receipt.
        Form_wr_report01.tx_onloading.Text = 0
        Form_wr_report01.tx_packaging.Text = tx_packaging.Text
        Form_wr_report01.tx_transport.Text = 0
        Form_wr_report01.tx_other_charges.Text = tx_other_charges.Text
        Form_wr_report01.tx_other_charges_desc.Text = tx_other_charges_desc.Text.Trim
        ' The charges of the entry; they are posted, with VAT, at the exit.
        Form_wr_report01.tx_total.Text = Val(tx_offloading.Text) + Val(tx_packaging.Text) + Val(tx_other_charges.Text)
        Form_wr_report01.tx_vat_amount.Text = 0
        ' With VAT at 0, the total with VAT equals the entry total.
        Form_wr_report01.tx_total_vated.Text = Form_wr_report01.tx_total.Text
        ' Shown modally, so the entry form waits until the receipt closes.
        Form_wr_report01.ShowDialog()
    End Sub
End Class
