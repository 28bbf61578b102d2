' Handles the release of goods from a warehouse entry. The user picks a stored voucher from a list
' and enters how many square feet leave; the form then recomputes days rented, rent, charges, VAT
' and totals after each edit. calculate is the one place where totals are derived. Each charge
' box's TextChanged handler clamps its own value to a non-negative number and then calls it, and
' the exit size and exit date handlers call it too. Saving posts the exit through Class_center,
' optionally writes a two-line journal voucher, and, when square feet remain, posts a new
' warehouse entry for the balance before resetting the form through Bt_new_Click. Printing copies
' the field values into Form_wr_report01 and can chain into the same save path.
Partial Public Class Form_warehouse_change
    Inherits System.Windows.Forms.Form

    Sub calculate()
        ' The balance is the stored size minus the size leaving, e.g. 500 stored and 200 exiting
        ' gives 300.
        tx_size_sqft_balance.Text = Convert.ToDouble(Tx_Sqft.Text) - Convert.ToDouble(tx_exit_size_sqft.Text)


        'days rented
        Dim date_entry As Date = DateTimePicker1.Value
        Dim date_exit As Date = DateTimePicker_exit.Value
        ' An exit date earlier than the entry date leaves here. Days, rent, VAT and totals keep
        ' their previous values, and only the balance above has been refreshed.
        If date_exit < date_entry Then Exit Sub
        Dim dt As TimeSpan = date_exit.Subtract(date_entry)

        ' DateTimePicker values carry a time of day, so the equality test and dt.Days compare full
        ' timestamps. For example, entry on the 1st and exit on the 4th at the same time gives
        ' Days = 3 and so 4 days rented.
        If date_exit = date_entry Then
            tx_days_rented.Text = 1
        Else
            tx_days_rented.Text = dt.Days + 1 ' asume 1 day rent min
        End If

        'total rent : in custom entry 
        If Tx_total_rent.Enabled = False Then
            Tx_total_rent.Text = Convert.ToDouble(tx_days_rented.Text) * (Convert.ToDouble(tx_rate_per_day.Text) * Convert.ToDouble(Tx_Sqft.Text))
        End If


        ' enter total updated
        Try
            ' The subtotal sums five charges. If any one of them fails to parse, the Catch sets
            ' the whole subtotal to 0 rather than skipping that charge.
            tx_total.Text = Convert.ToDouble(tx_onloading.Text) + Convert.ToDouble(Tx_offloading.Text) + Convert.ToDouble(Tx_total_rent.Text) + Convert.ToDouble(tx_packaging.Text) + Convert.ToDouble(tx_transport.Text)
        Catch ex As Exception
            tx_total.Text = Convert.ToDouble(0)
        End Try
        If Not IsNumeric(tx_total.Text) Then
            tx_total.Text = 0
        End If

        ' Other charges are added only after VAT has been computed from the subtotal, so they are
        ' never taxed.
        If Not IsNumeric(tx_other_charges.Text) Then
            tx_other_charges.Text = 0
        End If
        ' The profile sales tax is used as a percentage: a subtotal of 1000 with vat 5 gives a VAT
        ' amount of 50. A zero subtotal or a zero rate gives a VAT amount of 0.
        Dim vat As Decimal = Class_center.ActiveProfile_to_salestax()
        Dim Vat_amount As Decimal = 0
        ' enter vat calculation
        If Convert.ToDouble(tx_total.Text) > 0 And vat > Decimal.Zero Then
            Vat_amount = (Convert.ToDouble(tx_total.Text) / 100) * vat
            Try
                tx_vat_amount.Text = Vat_amount
            Catch ex As Exception
                tx_vat_amount.Text = Convert.ToDouble(0)
            End Try
        Else
            tx_vat_amount.Text = Convert.ToDouble(0)
        End If

        If Not IsNumeric(tx_vat_amount.Text) Then
            tx_vat_amount.Text = Convert.ToDouble(0)
        End If
        ' Worked: a subtotal of 1000, VAT of 50 and other charges of 20 give tx_total = 1020 and
        ' tx_total_vated = 1070.
        tx_total.Text = Convert.ToDouble(tx_total.Text) + Convert.ToDouble(tx_other_charges.Text)
        tx_total_vated.Text = Convert.ToDouble(tx_total.Text) + Convert.ToDouble(tx_vat_amount.Text)
    End Sub

    ''' <summary>
    ''' Any change of the exit date re-runs calculate, so days, rent and totals follow the picker.
    ''' </summary>
    Private Sub DateTimePicker_exit_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker_exit.ValueChanged ' change exit date
        Dim date_entry As Date = DateTimePicker1.Value
        Dim date_exit As Date = DateTimePicker_exit.Value
        calculate()
    End Sub

    ''' <summary>
    ''' Only the Enter key commits an exit size. A full exit hides the balance fields. A partial
    ''' exit shows them and reserves the next warehousing number. An out-of-range or non-numeric
    ''' size is reset to the full stored size.
    ''' </summary>
    Private Sub tx_exit_size_sqft_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_exit_size_sqft.KeyPress

        If e.KeyChar = ChrW(13) Then
            If IsNumeric(tx_exit_size_sqft.Text) Then
                ' Starting from 0 means a full exit leaves no balance voucher number.
                ' Button_MD_Click checks this field before it opens the image form.
                tx_balance_voucher_no.Text = 0
                If Convert.ToDouble(tx_exit_size_sqft.Text) = Convert.ToDouble(Tx_Sqft.Text) Then ' hiden balance fields on full exit
                    'hiden balance fields on full exit
                    Label_balance_sqft.Visible = False
                    Label_balance_voucher_no.Visible = False
                    tx_balance_voucher_no.Visible = False
                    tx_size_sqft_balance.Visible = False
                    Label_full_exit_sqft.Visible = True
                    calculate()
                ElseIf Convert.ToDouble(tx_exit_size_sqft.Text) < Convert.ToDouble(Tx_Sqft.Text) AndAlso Convert.ToDouble(tx_exit_size_sqft.Text) >= 0 Then
                    Label_balance_sqft.Visible = True
                    Label_balance_voucher_no.Visible = True
                    tx_balance_voucher_no.Visible = True
                    tx_size_sqft_balance.Visible = True
                    Label_full_exit_sqft.Visible = False
                    tx_balance_voucher_no.Text = Class_center.LastIDforWarehousingNo() ' the voucher balance goes to the warhouse as entry to be deleted if the exit is posted
                    calculate()
                ElseIf Convert.ToDouble(tx_exit_size_sqft.Text) > Convert.ToDouble(Tx_Sqft.Text) OrElse Convert.ToDouble(tx_exit_size_sqft.Text) < 0 Then
                    ' An exit below zero or larger than the stored size is reset to the full stored size.
                    MsgBox("حجم بار حروجی نباید کمتر از صفر و یا بیشتر از حجم بار موجود در انبار باشد")
                    ' Assigning the text raises tx_exit_size_sqft_TextChanged, which calls
                    ' calculate again when the size is positive. calculate therefore runs twice on
                    ' this path.
                    tx_exit_size_sqft.Text = Convert.ToDouble(Tx_Sqft.Text)
                    calculate()
                End If

            Else
                ' Non-numeric input falls back to the full stored size, just like the out-of-range
                ' case.
                tx_exit_size_sqft.Text = Convert.ToDouble(Tx_Sqft.Text)
                calculate()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Negative or non-numeric text is replaced by 0. That assignment raises this event again, and
    ''' the second pass sees "0" and only recalculates. The four charge handlers below follow the
    ''' same pattern.
    ''' </summary>
    Private Sub Tx_offloading_TextChanged(sender As Object, e As EventArgs) Handles Tx_offloading.TextChanged
        If IsNumeric(Tx_offloading.Text) Then
            If CDbl(Tx_offloading.Text) < 0 Then
                Tx_offloading.Text = 0
            End If

        Else
            Tx_offloading.Text = 0
        End If
        calculate()
    End Sub

    Private Sub tx_onloading_TextChanged(sender As Object, e As EventArgs) Handles tx_onloading.TextChanged
        If IsNumeric(tx_onloading.Text) Then
            If CDbl(tx_onloading.Text) < 0 Then
                tx_onloading.Text = 0
            End If
        Else
            tx_onloading.Text = 0
        End If
        calculate()

    End Sub

    Private Sub tx_packaging_TextChanged(sender As Object, e As EventArgs) Handles tx_packaging.TextChanged
        If IsNumeric(tx_packaging.Text) Then
            If CDbl(tx_packaging.Text) < 0 Then
                tx_packaging.Text = 0
            End If
        Else
            tx_packaging.Text = 0
        End If
        calculate()
    End Sub

    Private Sub tx_other_charges_TextChanged(sender As Object, e As EventArgs) Handles tx_other_charges.TextChanged
        If IsNumeric(tx_other_charges.Text) Then
            If CDbl(tx_other_charges.Text) < 0 Then
                tx_other_charges.Text = 0
            End If
        Else
            tx_other_charges.Text = 0
        End If
        calculate()
    End Sub

    Private Sub tx_transport_TextChanged(sender As Object, e As EventArgs) Handles tx_transport.TextChanged
        If IsNumeric(tx_transport.Text) Then
            If CDbl(tx_transport.Text) < 0 Then
                tx_transport.Text = 0
            End If
        Else
            tx_transport.Text = 0
        End If
        calculate()
    End Sub
    ''' <summary>
    ''' Writes a balanced journal for the exit. The header comes first; only if it returns True are
    ''' two detail lines written. One debits the VAT-inclusive total to the buyer account from
    ''' tx_buyerID, and the other credits the same amount to fixed account 46. Both detail lines use
    ''' entry number 1, and tx_buyerID must hold an integer or CInt throws.
    ''' </summary>
    Sub voucherentry(_LastIDforinvoice)
        'sales book
        Dim entryno As Integer = 0
        Dim DoubleToDecimal As Decimal = Convert.ToDouble(tx_total_vated.Text)
        Dim CurrencyID As Integer = Class_center.CurrencySymbol2id(Class_center.BaseCurrencySymbol())

        ' The journal id fills several id arguments of the header, which is dated with the exit
        ' date. The detail lines below are dated with the entry picker's date.
        If Class_vouchers.insertvouchersHeader(_LastIDforinvoice, _LastIDforinvoice, Tx_enter_voucherNo.Text, False, DateTimePicker_exit.Value, Now.Date, Class_users.Talvovio_userid, Tx_Description.Text, Class_vouchers.VoucherType_warehouse_OUT, 1, CurrencyID, 1, "", 0, _LastIDforinvoice, 0, 0, 0, 0, 0, 0, 0) = True Then
            'entryno, account id ,accountdescription, accountdetails, amountdr,amountcr,departmentid,currencyid,exchangerate, currencydescription,journalid,entrydate,invoiceid,invoicenum,vouchertype
            'make the entry one line per invoice
            Class_vouchers.insertvouchersdetails(_LastIDforinvoice, entryno + 1, CInt(tx_buyerID.Text), ComboBox_buyers.Text.Trim, Tx_Description.Text, DoubleToDecimal, Decimal.Zero, 1, CurrencyID, 1, "AED", _LastIDforinvoice, DateTimePicker1.Value.Date, 0, "", Class_vouchers.VoucherType_warehouse_OUT, DoubleToDecimal, 0)
            Class_vouchers.insertvouchersdetails(_LastIDforinvoice, entryno + 1, 46, "Cargo Services", Tx_Description.Text, 0, DoubleToDecimal, 1, CurrencyID, 1, "AED", _LastIDforinvoice, DateTimePicker1.Value.Date, 0, "", Class_vouchers.VoucherType_warehouse_OUT, 0, DoubleToDecimal)
        Else
            MsgBox("Journal entry no:" & _LastIDforinvoice.ToString & " Err : WOUT-560 CODE")
        End If

    End Sub

    ''' <summary>
    ''' The journal number is taken from tx_journal_no when CheckBox_loaded is checked. Otherwise
    ''' the next id comes from LastIDforJournalEntry. The same number is passed both to
    ''' PostUpdateWarehouse and to voucherentry.
    ''' </summary>
    Private Sub Bt_Save_Click(sender As Object, e As EventArgs) Handles Bt_Save.Click
        Dim _LastIDforinvoice As Integer = 0
        If CheckBox_loaded.Checked Then
            ' The text is implicitly converted to Integer, so non-numeric text throws here.
            _LastIDforinvoice = tx_journal_no.Text
        Else
            _LastIDforinvoice = Class_center.LastIDforJournalEntry()
        End If


        If Class_center.PostUpdateWarehouse(Tx_enter_voucherNo.Text, DateTimePicker_exit.Value, True, tx_balance_voucher_no.Text, _LastIDforinvoice, Tx_offloading.Text, tx_onloading.Text, tx_packaging.Text, Tx_Description.Text, tx_other_charges.Text, tx_other_charges_desc.Text.ToString, tx_transport.Text, "", Tx_total_rent.Text) = True Then
            ' Clearing CheckBox_exit_listed makes the next Bt_lists_Click reload the exits grid
            ' from the database.
            CheckBox_loaded.Checked = False
            CheckBox_exit_listed.Checked = False
            Dim remainingamount As Decimal = Decimal.Zero 'not used
            If (Me.CheckBox_journalEntry.Checked) Then
                Call voucherentry(_LastIDforinvoice)
            End If

            ' A positive balance only arises from a partial exit committed by Enter in
            ' tx_exit_size_sqft. A full exit gives a balance of 0 and skips this block.
            If (Convert.ToDouble(tx_size_sqft_balance.Text) > 0) Then 'posting new voucher for the balance sqft
                ' A fresh number is fetched again here, so the one shown when Enter was pressed is
                ' replaced. PostNewWarehouse receives the remaining square feet as its size, the
                ' exit date in both date positions, and the original voucher number as a
                ' reference.
                tx_balance_voucher_no.Text = Class_center.LastIDforWarehousingNo()
                Class_center.DeleteWarehousing(tx_balance_voucher_no.Text) 'delete the voucher if exists
                Class_center.PostNewWarehouse(tx_balance_voucher_no.Text, tx_buyerID.Text, Tx_containerNo.Text, Tx_qty.Text, tx_size_sqft_balance.Text, DateTimePicker_exit.Value, DateTimePicker_exit.Value, tx_rate_per_day.Text, 0, 0, 0, Tx_Description.Text, DateTimePicker_exit.Text, Tx_barcode.Text, 1, "", 1, 1, "", 0, 0, False, False, True, False, 40, Tx_enter_voucherNo.Text, Tx_weight.Text, Tx_type.Text, tx_qtystring.Text, tx_other_charges.Text, tx_other_charges_desc.Text.Trim, Tx_total_rent.Text)
            End If
            MsgBox("Warehousing No:" & Tx_enter_voucherNo.Text.ToString & " / " & tx_balance_voucher_no.Text.ToString & " has been posted")
            ' The form is reset only after a successful post. On failure the fields stay, so the
            ' user can retry.
            Bt_new_Click(sender, e)
        Else
            MsgBox("Exit of voucher for no:" & Tx_enter_voucherNo.Text.ToString & " has not been posted !!! ")
        End If

    End Sub


    ''' <summary>
    ''' Only clicks on the select column of a real row count (header clicks have RowIndex -1). The
    ''' chosen voucher id is put into Tx_enter_voucherNo before load runs.
    ''' </summary>
    Private Sub DataGridView_list_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_list.CellContentClick
        If e.ColumnIndex = Me.Column_select.Index() AndAlso e.RowIndex >= 0 Then
            Tx_enter_voucherNo.Text = DataGridView_list.Rows(e.RowIndex).Cells(column_Id.Index).Value
            GB_list.Visible = False
            load()
        End If
    End Sub

    ''' <summary>
    ''' Rebinds the table adapter to the active database. The connection is closed first because
    ''' ADO.NET connections reject a new connection string while open. The charge boxes are then
    ''' seeded with 0, and each assignment raises its TextChanged handler and with it calculate.
    ''' </summary>
    Private Sub Form_warehouse_change_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WarehouseTableAdapter.Connection.Close()
        WarehouseTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection
        WarehouseTableAdapter.Connection.Open()
        tx_total.Text = 0
        tx_onloading.Text = 0
        Tx_offloading.Text = 0
        Tx_total_rent.Text = 0
        tx_packaging.Text = 0
        tx_transport.Text = 0
        tx_other_charges.Text = 0
    End Sub

    ''' <summary>
    ''' Opens the image form locked to the balance voucher as an OUT voucher. It only opens when a
    ''' balance number is set.
    ''' </summary>
    Private Sub Button_MD_Click(sender As Object, e As EventArgs) Handles Button_MD.Click
        If Convert.ToDouble(tx_balance_voucher_no.Text) > 0 Then
            Form_images.TextBox_invoiceID.Enabled = False
            Form_images.TextBox_vtype.Text = Class_vouchers.VoucherType_warehouse_OUT
            Form_images.TextBox_invoiceID.Text = Convert.ToDouble(tx_balance_voucher_no.Text)
            Form_images.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Same as Button_MD_Click, but for the entry voucher, typed as an IN voucher.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Convert.ToDouble(Tx_enter_voucherNo.Text) > 0 Then
            Form_images.TextBox_invoiceID.Enabled = False
            Form_images.TextBox_vtype.Text = Class_vouchers.VoucherType_warehouse_IN
            Form_images.TextBox_invoiceID.Text = Convert.ToDouble(Tx_enter_voucherNo.Text)
            Form_images.ShowDialog()
        End If
    End Sub

    Private Sub Button_close_list_Click(sender As Object, e As EventArgs) Handles Button_close_list.Click
        GB_list.Visible = False
    End Sub

    ''' <summary>
    ''' Returns the form to a blank state. Numeric boxes get 0 rather than empty text so later
    ''' parsing in calculate and the handlers succeeds. Each charge assignment triggers calculate,
    ''' and checking CheckBox_save also enables Save and the journal entry.
    ''' </summary>
    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        GroupBox_loading.Visible = False
        GroupBox_exits.Visible = False
        CheckBox_loaded.Checked = False
        GB_list.Visible = False
        CheckBox_save.Checked = True
        Bt_Save.Enabled = True
        CheckBox_journalEntry.Checked = True
        tx_total.Text = 0
        tx_onloading.Text = 0
        Tx_offloading.Text = 0
        Tx_total_rent.Text = 0
        tx_packaging.Text = 0
        tx_transport.Text = 0
        tx_other_charges_desc.Text = ""
        Tx_Buyer_address.Text = ""
        Tx_Buyer_phone.Text = ""
        Tx_deliveryAddress.Text = ""
        tx_other_charges.Text = 0
        tx_balance_voucher_no.Text = 0
        tx_buyerID.Text = 0
        Tx_containerNo.Text = ""
        Tx_qty.Text = 0
        tx_size_sqft_balance.Text = 0
        DateTimePicker_exit.Value = DateTime.Today
        tx_rate_per_day.Text = 0
        Tx_Description.Text = ""
        Tx_barcode.Text = ""
        Tx_enter_voucherNo.Text = 0
        Tx_weight.Text = 0
        Tx_type.Text = ""
        tx_qtystring.Text = ""
        tx_other_charges.Text = 0
        tx_other_charges_desc.Text = ""
    End Sub

    Private Sub GB_list_Enter(sender As Object, e As EventArgs) Handles GB_list.Enter

    End Sub

    ''' <summary>
    ''' Prints only when the voucher number is positive. CDbl throws on non-numeric text.
    ''' </summary>
    Private Sub Bt_print_Click(sender As Object, e As EventArgs) Handles Bt_print.Click
        If Not CDbl(Tx_enter_voucherNo.Text) > 0 Then 'check if the is a valid voucher no
            Exit Sub
        End If

        Form_wr_report01.CheckBox_type_report.Checked = True 'exit document
        Form_warehouse_input.CheckBox_photo_print.Checked = False


        Form_wr_report01.ComboBox_buyers.Text = ComboBox_buyers.Text
        Form_wr_report01.Tx_voucherNo.Text = Tx_enter_voucherNo.Text
        Form_wr_report01.tx_buyerID.Text = tx_buyerID.Text

        Form_wr_report01.Tx_barcode.Text = Tx_barcode.Text
        Form_wr_report01.Tx_Buyer_address.Text = Tx_Buyer_address.Text
        Form_wr_report01.Tx_Buyer_phone.Text = Tx_Buyer_phone.Text
        Form_wr_report01.Tx_containerNo.Text = Tx_containerNo.Text
        Form_wr_report01.Tx_deliveryAddress.Text = Tx_deliveryAddress.Text
        Form_wr_report01.tx_offloading.Text = Tx_offloading.Text
        Form_wr_report01.Tx_qty.Text = Tx_qty.Text
        Form_wr_report01.tx_rate_daily.Text = tx_rate_per_day.Text
        Form_wr_report01.Tx_type.Text = Tx_type.Text
        Form_wr_report01.Tx_weight.Text = Tx_weight.Text
        Form_wr_report01.Tx_Description.Text = Tx_Description.Text
        ' The report's size field gets the exiting size, not the stored size, so the printout
        ' describes the exit.
        Form_wr_report01.Tx_Sqft.Text = tx_exit_size_sqft.Text 'for exits printing only
        Form_wr_report01.DateTimePicker_exit.Text = DateTimePicker_exit.Text

        Form_wr_report01.DateTimePicker1.Text = DateTimePicker1.Text

        Form_wr_report01.tx_onloading.Text = tx_onloading.Text
        Form_wr_report01.tx_total.Text = tx_total.Text
        Form_wr_report01.Tx_total_rent.Text = Tx_total_rent.Text
        Form_wr_report01.tx_transport.Text = tx_transport.Text
        Form_wr_report01.tx_rate_per_day.Text = tx_rate_per_day.Text
        Form_wr_report01.tx_days_rented.Text = tx_days_rented.Text
        Form_wr_report01.tx_exit_size_sqft.Text = tx_exit_size_sqft.Text
        Form_wr_report01.tx_packaging.Text = tx_packaging.Text
        Form_wr_report01.tx_other_charges.Text = tx_other_charges.Text
        Form_wr_report01.tx_transport.Text = tx_transport.Text

        Form_wr_report01.tx_qtystring.Text = tx_qtystring.Text
        ' The daily charge for the exiting goods is the exit size × rate, e.g. 200 × 0.5 = 100.
        Form_wr_report01.tx_per_day_all.Text = CDbl(tx_exit_size_sqft.Text) * CDbl(tx_rate_per_day.Text)


        Form_wr_report01.Tx_Buyer_mobile.Text = Tx_Buyer_mobile.Text.Trim
        Form_wr_report01.tx_total_vated.Text = tx_total_vated.Text
        Form_wr_report01.tx_other_charges_desc.Text = tx_other_charges_desc.Text.Trim
        Form_wr_report01.tx_voucherType.Text = Class_vouchers.VoucherType_warehouse_IN
        Form_wr_report01.tx_vat_amount.Text = tx_vat_amount.Text

        Form_wr_report01.ReportViewer1.LocalReport.EnableExternalImages = True
        Form_wr_report01.ShowDialog()
        ' After the report window closes, the user may save through the same path as the Save
        ' button. On Yes the form is reset afterwards whether or not the save succeeded.
        If Me.CheckBox_save.Checked = True Then
            Dim answer = MessageBox.Show(Me, "Save Voucher", "Save Voucher No:" & Tx_enter_voucherNo.Text.ToString,
                MessageBoxButtons.YesNo,
                MessageBoxIcon.Question,
                MessageBoxDefaultButton.Button1)
            If answer = Windows.Forms.DialogResult.Yes Then
                Bt_Save_Click(sender, e)
                MsgBox("Exit document no:" & Tx_enter_voucherNo.Text.ToString & " has been posted")
                CheckBox_exit_listed.Checked = False
                Bt_new_Click(sender, e)
            End If

        End If
    End Sub

    Private Sub Button96_Click(sender As Object, e As EventArgs) Handles Button96.Click
        Form_cash_payment.ShowDialog()
    End Sub

    Private Sub Button94_Click(sender As Object, e As EventArgs) Handles Button94.Click
        Form_cash_receipt.ShowDialog()
    End Sub

    Private Sub tx_days_rented_TextChanged(sender As Object, e As EventArgs) Handles tx_days_rented.TextChanged

    End Sub

    ''' <summary>
    ''' Non-numeric text becomes 0, which raises this event again. Recalculation happens only for a
    ''' positive size, so clearing the box to 0 does not touch the totals.
    ''' </summary>
    Private Sub tx_exit_size_sqft_TextChanged(sender As Object, e As EventArgs) Handles tx_exit_size_sqft.TextChanged
        If Not IsNumeric(tx_exit_size_sqft.Text) Then
            tx_exit_size_sqft.Text = 0
        End If
        If CDbl(tx_exit_size_sqft.Text) > 0 Then
            calculate()
        End If
    End Sub

    ''' <summary>
    ''' The label is cleared first, so an invalid or zero id shows no stale balance. The balance is
    ''' fetched for positive numeric ids only.
    ''' </summary>
    Private Sub tx_buyerID_TextChanged(sender As Object, e As EventArgs) Handles tx_buyerID.TextChanged
        Label_customer_balance.Text = ""
        If IsNumeric(tx_buyerID.Text) AndAlso CDbl(tx_buyerID.Text) > 0 Then
            Label_customer_balance.Text = "مانده حساب: " & Class_vouchers.AccountinID2Balance(tx_buyerID.Text).ToString

        End If
    End Sub

    Private Sub ComboBox_buyers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_buyers.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Shows the exits list. The grid is filled from the database only while CheckBox_exit_listed
    ''' is unchecked; after one fill the flag is set, and later clicks just show the cached grid
    ''' until save or print clears it.
    ''' </summary>
    Private Sub Bt_lists_Click(sender As Object, e As EventArgs) Handles Bt_lists.Click
        GroupBox_loading.Visible = False

        Label_percent.Visible = True
        ProgressBar1.Value = 0 '
        ProgressBar1.Visible = True
        GroupBox_exits.Top = 35
        GroupBox_exits.Left = 9
        If CheckBox_exit_listed.Checked = True Then

        Else
            ' The fill sets the bar to 10. The per-row loop then moves it from 10 to 100.
            WarehouseTableAdapter.FillBy_Output(DataSet_warehouse_exits.warehouse)

            ProgressBar1.Value = 10 '

            ' count is the last row index, not the row total. With 11 rows, count is 10 and row 5
            ' shows (5/10)*90+10 = 55. With one row, count is 0 and the bar goes straight to 100.
            ' With no rows, the loop does not run.
            Dim count As Integer = 0
            count = DataGridView_exits.Rows.Count - 1
            For i As Integer = 0 To count Step 1 ' for each row
                If count > 0 Then
                    ProgressBar1.Value = (i / count) * 90 + 10 '
                Else
                    ProgressBar1.Value = 100
                End If
                Label_percent.Text = "مرتب سازی لیست خروج بارها: " & i.ToString & " از " & count.ToString
                ' Refresh repaints the label on each row, because the loop runs on the UI thread.
                Label_percent.Refresh()
                ' Replaces the name cell with the account name looked up from the customer id,
                ' followed by the id in parentheses.
                DataGridView_exits.Rows(i).Cells(Column_cust_name_exits.Index).Value = Class_clients.AccountID_to_name(DataGridView_exits.Rows(i).Cells(Column_cusid_exits.Index).Value) & " (" & DataGridView_exits.Rows(i).Cells(Column_cusid_exits.Index).Value.ToString & ")"
            Next
            CheckBox_exit_listed.Checked = True

        End If
        ProgressBar1.Visible = False
        Label_percent.Visible = False

        GroupBox_exits.Visible = True
        GroupBox_exits.Focus()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        GroupBox_exits.Visible = False
    End Sub

    ''' <summary>
    ''' Only clicks on the select column of a real row count. The row index is passed to loadexits
    ''' along with the voucher id placed in Tx_enter_voucherNo.
    ''' </summary>
    Private Sub DataGridView_exits_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_exits.CellContentClick
        If e.ColumnIndex = Me.Column_select_exits.Index() AndAlso e.RowIndex >= 0 Then
            Tx_enter_voucherNo.Text = DataGridView_exits.Rows(e.RowIndex).Cells(Id_exits_Column.Index).Value
            GroupBox_exits.Visible = False
            loadexits(e.RowIndex)
        End If
    End Sub

    Private Sub Tx_Buyer_phone_TextChanged(sender As Object, e As EventArgs) Handles Tx_Buyer_phone.TextChanged

    End Sub
    Private Sub ProgressBar1_Click(sender As Object, e As EventArgs) Handles ProgressBar1.Click

    End Sub

    ''' <summary>
    ''' Mirrors the progress bar's value in the percent label when the control's UI cues change.
    ''' </summary>
    Private Sub ProgressBar1_ChangeUICues(sender As Object, e As UICuesEventArgs) Handles ProgressBar1.ChangeUICues
        Label_percent.Text = ProgressBar1.Value.ToString
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form_warehouse_setup.ShowDialog()
    End Sub

    ''' <summary>
    ''' Checking the box re-enables Save and turns the journal entry back on. Unchecking it changes
    ''' neither.
    ''' </summary>
    Private Sub CheckBox_save_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_save.CheckedChanged
        If CheckBox_save.Checked = True Then
            Bt_Save.Enabled = True
            CheckBox_journalEntry.Checked = True
        End If
    End Sub


End Class
