Imports System.Data.OleDb
Partial Public Class Form_warehouse_change
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the warehouse rows and writes each row's customer label, days stored and rent into the
    ''' list grid. It also keeps a running rent total in Tx_rent_total2. The status label and
    ''' progress bar are refreshed by hand, since the loop runs on the UI thread without yielding.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GroupBox_loading.Visible = False
      
        Label_percent.Text = "لود اطلاعات بارهای از سرور"
        Label_percent.Visible = True
        Label_percent.Refresh()

        ' ClearBeforeFill empties the table before the fill, so clicking again replaces the rows
        ' instead of appending duplicates.
        Me.WarehouseTableAdapter.ClearBeforeFill = True
        Me.WarehouseTableAdapter.Fill_Input_Nodeleted(Me.DataSet_warehouse.warehouse)

        Label_percent.Text = "لود اطلاعات تکمیل شد"
        Label_percent.Refresh()
        Dim dt1 As Date
        Dim dt2 As Date
        Dim diff_days As Integer = 0
        Dim rate_per_day As Decimal = 0
        Dim location_sq_feet As Decimal = 0
        Dim total As Decimal = 0
        ' With no rows, the user gets a message, the label goes back to its default text, and
        ' GB_list stays hidden.
        If DataGridView_list.Rows.Count = 0 Then
            MsgBox("هیچ سند ورود بار ثبت نشده است")
            Label_percent.Text = "ثبت خروج بار از انبار"
            Label_percent.Refresh()

            Exit Sub
        End If

        ' The list is shown before its days and amounts are written: Mono makes the rows anew when the list
        ' first shows, which drops values written into its unbound columns.
        GB_list.Visible = True
        ProgressBar1.Value = 0
        ProgressBar1.Visible = True

        ' The total is reset here because the loop adds each row's amount to whatever text this
        ' box holds.
        Tx_rent_total2.Text = 0
        ' count is the last row index, not the number of rows. With 5 rows it is 4, and the loop
        ' runs j = 0 through 4.
        Dim count As Integer = DataGridView_list.Rows.Count - 1

        For j As Integer = 0 To count

            Label_percent.Text = "مرتب سازی لیست بارها: " + j.ToString() + " از " + count.ToString()
            Label_percent.Refresh()

            ' This guards against dividing by zero when there is one row (count = 0). With count =
            ' 4 and j = 2, the bar is set to 2 / 4 * 100 = 50.
            If count > 0 Then
                ProgressBar1.Value = j / count * 100
            Else
                ProgressBar1.Value = 100
            End If

            ' Shows the customer name with the account ID in brackets, looked up from the row's
            ' customer ID cell.
            DataGridView_list.Rows(j).Cells(Column_customerName.Index).Value = Class_clients.AccountID_to_name(DataGridView_list.Rows(j).Cells(column_Cusid.Index).Value) + " (" + DataGridView_list.Rows(j).Cells(column_Cusid.Index).Value.ToString + ")"

            ' The entry date is compared with Today, which has no time part. An entry dated 10
            ' days back gives 10 days.
            dt1 = DataGridView_list.Rows(j).Cells(column_Enterdate.Index).Value
            dt2 = Today
            ' An entry dated today or in the future gets 0 days, so it adds no rent.
            If dt2 > dt1 Then
                Dim ts As TimeSpan = dt2.Subtract(dt1)
                DataGridView_list.Rows(j).Cells(column_duration_days.Index).Value = ts.Days
            Else
                DataGridView_list.Rows(j).Cells(column_duration_days.Index).Value = 0
            End If
            ' The day count is read back from the cell just written, so both branches feed the
            ' same value into the rent.
            diff_days = DataGridView_list.Rows(j).Cells(column_duration_days.Index).Value
            rate_per_day = Convert.ToDouble(DataGridView_list.Rows(j).Cells(column_rate_day.Index).Value)
            location_sq_feet = Convert.ToDouble(DataGridView_list.Rows(j).Cells(column_location_size_sq.Index).Value)
            ' Rent is size × daily rate × days. For example, 200 sq ft at 0.5 per day for 10 days
            ' gives 1000.
            total = Convert.ToDouble(location_sq_feet * (rate_per_day * diff_days))
            DataGridView_list.Rows(j).Cells(Column_amount.Index).Value = total

            ' location_sq_feet is reused here to hold the running total parsed from the text box.
            ' It no longer holds the row's size.
            location_sq_feet = Convert.ToDouble(Tx_rent_total2.Text)
            Tx_rent_total2.Text = location_sq_feet + total
        Next

        ProgressBar1.Visible = False
       

        Label_percent.Visible = False
      
        ' The list is moved to the form's top-left corner once it is filled.
        GB_list.Top = 10
        GB_list.Left = 10

        Label_percent.Text = "ثبت خروج بار از انبار"
        Label_percent.Refresh()

        GB_list.Focus()

    End Sub
    ''' <summary>
    ''' Prepares the form for a new exit against the entry voucher in Tx_enter_voucherNo. It resets
    ''' the charge boxes to 0 and fills the form through Class_center.warehousing_load. It then
    ''' fills the buyer details and runs calculate().
    ''' </summary>
    Sub load()
      
        tx_exit_size_sqft.Enabled = True
        CheckBox_save.Checked = True
        Bt_Save.Enabled = True

        CheckBox_journalEntry.Checked = True


        Tx_total_rent.Text = 0

        tx_onloading.Text = 0
        Tx_offloading.Text = 0
        Tx_total_rent.Text = 0
        tx_packaging.Text = 0
        tx_transport.Text = 0
        tx_other_charges.Text = 0
        tx_total.Text = 0

        ' The exit date defaults to the day after the value DateTimePicker1 holds before the load
        ' call.
        DateTimePicker_exit.Value = DateTimePicker1.Value.AddDays(1)
        tx_total.Text = 0

        Dim ChangeData As Boolean = False
        Label_exited.Visible = False
        ' found is the call's return value. ChangeData is read after the call to decide whether
        ' Label_exited shows.
        Dim found As Boolean = Class_center.warehousing_load(
                                        Tx_enter_voucherNo.Text,
                                        tx_buyerID.Text,
                                        Tx_containerNo.Text,
                                        Tx_Sqft.Text,
                                        DateTimePicker1.Value,
                                        tx_rate_per_day.Text,
                                        Tx_barcode.Text,
                                        Tx_offloading.Text,
                                        tx_onloading.Text,
                                        tx_packaging.Text,
                                        Tx_qty.Text,
                                        Tx_Description.Text,
                                        Tx_weight.Text,
                                        Tx_type.Text,
                                        tx_qtystring.Text,
                                        tx_other_charges.Text,
                                        tx_other_charges_desc.Text,
                                         tx_journal_no.Text,
                                         tx_oldID.Text,
                                         tx_NewID.Text,
                                         ChangeData,
                                         Tx_total_rent.Text,
                                         DateTimePicker_exit.Value,
                                         tx_transport.Text)


        If Tx_total_rent.Text > 0 Then

        End If

        If ChangeData = True Then
            Label_exited.Visible = True
        Else
            Label_exited.Visible = False
        End If
        ' These lines rewrite the text in numeric form. Text that does not parse as a number
        ' throws here.
        Tx_Sqft.Text = Double.Parse(Tx_Sqft.Text)
        tx_onloading.Text = Convert.ToDouble(tx_onloading.Text)
        Tx_offloading.Text = Convert.ToDouble(Tx_offloading.Text)
        ' When the voucher is not found, only a message is shown. The buyer fields and calculate()
        ' are skipped.
        If found = False Then
            MsgBox("Vocuher no:" + Tx_enter_voucherNo.Text.ToString + " is not available")
            GroupBox_loading.Visible = False
        Else
            ComboBox_buyers.Text = Class_clients.AccountID_to_name(tx_buyerID.Text)
            Tx_Buyer_phone.Text = Class_clients.AccountID_to_phone_(tx_buyerID.Text)
            Tx_Buyer_address.Text = Class_clients.AccountID_to_address(tx_buyerID.Text)
            Tx_deliveryAddress.Text = Class_clients.AccountID_to_DeliveryAddress(tx_buyerID.Text)
            Tx_Buyer_mobile.Text = Class_clients.AccountID_to_mobile(tx_buyerID.Text)
            ' The exit size starts out equal to the full stored size before calculate() runs.
            tx_exit_size_sqft.Text = Tx_Sqft.Text
            calculate()

            GB_list.Visible = False
           
            GroupBox_loading.Visible = False
        End If
        ' The loading group is hidden on both branches.
        GroupBox_loading.Visible = False

    End Sub
    ''' <summary>
    ''' Shows an exit already recorded, taken from row recno of DataGridView_exits, in read-only
    ''' form. Saving is disabled and the save and journal boxes are unchecked. The exit date comes
    ''' from that row, or is the day after the entry date when the cell is DBNull.
    ''' </summary>
    Sub loadexits(ByVal recno As Integer)

        CheckBox_loaded.Checked = True
        Bt_Save.Enabled = False


        CheckBox_journalEntry.Checked = False
        CheckBox_save.Checked = False
        tx_onloading.Text = 0
        Tx_offloading.Text = 0
        Tx_total_rent.Text = 0
        tx_packaging.Text = 0
        tx_transport.Text = 0
        tx_other_charges.Text = 0
        If IsDBNull(DataGridView_exits.Rows(recno).Cells(column_Exitdate_list.Index).Value) Then
            DateTimePicker_exit.Value = DateTimePicker1.Value.AddDays(1)
        Else
            DateTimePicker_exit.Value = DataGridView_exits.Rows(recno).Cells(column_Exitdate_list.Index).Value
        End If

        tx_total.Text = 0
        Dim changeData As Boolean
        ' The old ID, new ID, change flag and total rent are passed as literals. That leaves those
        ' boxes as they were, apart from Tx_total_rent, which was set to 0 above. Here the return
        ' value plays the role that found plays in load().
        changeData = Class_center.warehousing_load(
                                        Tx_enter_voucherNo.Text,
                                        tx_buyerID.Text,
                                        Tx_containerNo.Text,
                                        Tx_Sqft.Text,
                                        DateTimePicker1.Value,
                                        tx_rate_per_day.Text,
                                        Tx_barcode.Text,
                                        Tx_offloading.Text,
                                        tx_onloading.Text,
                                        tx_packaging.Text,
                                        Tx_qty.Text,
                                        Tx_Description.Text,
                                        Tx_weight.Text,
                                        Tx_type.Text,
                                        tx_qtystring.Text,
                                        tx_other_charges.Text,
                                        tx_other_charges_desc.Text,
                                         tx_journal_no.Text,
                                         0,
                                         0,
                                         False,
                                         0,
                                         DateTimePicker_exit.Value,
                                           tx_transport.Text)
        ' A journal number that is blank or not numeric is filled with the value from
        ' Class_center.LastIDforJournalEntry.
        If IsNumeric(tx_journal_no.Text) = False Then
            tx_journal_no.Text = Class_center.LastIDforJournalEntry()
        End If


        Tx_Sqft.Text = Double.Parse(Tx_Sqft.Text)
        tx_onloading.Text = Convert.ToDouble(tx_onloading.Text)
        Tx_offloading.Text = Convert.ToDouble(Tx_offloading.Text)
        ' When the voucher is not found, only the message is shown. The loading group is still
        ' hidden below.
        If changeData = False Then
            MsgBox("Vocuher no:" + Tx_enter_voucherNo.Text.ToString + " is not available")
        Else

            ComboBox_buyers.Text = Class_clients.AccountID_to_name(tx_buyerID.Text)
            Tx_Buyer_phone.Text = Class_clients.AccountID_to_phone_(tx_buyerID.Text)
            Tx_Buyer_address.Text = Class_clients.AccountID_to_address(tx_buyerID.Text)
            Tx_deliveryAddress.Text = Class_clients.AccountID_to_DeliveryAddress(tx_buyerID.Text)
            Tx_Buyer_mobile.Text = Class_clients.AccountID_to_mobile(tx_buyerID.Text)
            tx_exit_size_sqft.Text = Tx_Sqft.Text
            calculate()

            GB_list.Visible = False
            GroupBox_loading.Visible = False

        End If
        GroupBox_loading.Visible = False

    End Sub


End Class
