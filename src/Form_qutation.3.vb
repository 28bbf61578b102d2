' Lists quotation invoices and re-saves them from the form. The id search box, the two date
' pickers and Button4 all write InvoiceheaderBindingSource.Filter, so whichever ran last decides
' which rows DataGridView2 shows. Clicking a column header sets the sort. Button5 loads every
' invoice row in turn into the form's fields and grids, then calls saveinvoiceAuto.
' saveinvoiceAuto reads only those fields, so the fields are the sole hand-off between loading and
' saving.
Partial Public Class Form_qutation
    Inherits System.Windows.Forms.Form

    Private Sub TX_search_voucher_ID_TextChanged(sender As Object, e As EventArgs) Handles TX_search_voucher_ID.TextChanged

        ' Empty, non-numeric or zero text removes the filter and shows the whole list.
        If TX_search_voucher_ID.Text.Trim = "" OrElse Not IsNumeric(TX_search_voucher_ID.Text) OrElse TX_search_voucher_ID.Text = 0 Or IsDBNull(TX_search_voucher_ID.Text) Then
            InvoiceheaderBindingSource.Filter = ""
            Exit Sub
        End If

        ' By this point the text is numeric and non-zero, so it goes straight into the filter
        ' expression: text "42" gives "id = 42". This replaces any date filter.
        InvoiceheaderBindingSource.Filter = "id = " + TX_search_voucher_ID.Text.ToString

    End Sub

    Private Sub Label40_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub tx_CashID_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Setting each picker fires its ValueChanged handler, so the list narrows to today only when
    ''' CheckBox_DateFilterAction is checked.
    ''' </summary>
    Private Sub Button_onlyToday_invoices_Click(sender As Object, e As EventArgs) Handles Button_onlyToday_invoices.Click
        DateTimePicker_fromSearch.Value = Today.Date
        DateTimePicker_ToSearch.Value = Today.Date
    End Sub

    Private Sub DateTimePicker_fromSearch_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker_fromSearch.ValueChanged
        ' Converting the short date string back to Date leaves midnight of the chosen day, so both
        ' bounds are whole days.
        Dim _fromdate As Date = DateTimePicker_fromSearch.Value.ToShortDateString
        Dim _tomdate As Date = DateTimePicker_ToSearch.Value.ToShortDateString
        filter_dateofInvoices(_fromdate, _tomdate)
    End Sub

    Private Sub DateTimePicker_ToSearch_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker_ToSearch.ValueChanged
        Dim _fromdate As Date = DateTimePicker_fromSearch.Value.ToShortDateString
        Dim _tomdate As Date = DateTimePicker_ToSearch.Value.ToShortDateString
        filter_dateofInvoices(_fromdate, _tomdate)
    End Sub


    ''' <summary>
    ''' When the checkbox is unchecked, nothing changes and any earlier filter or sort stays in
    ''' place. Either bound can be later than the other, which then matches no rows.
    ''' </summary>
    Public Function filter_dateofInvoices(_fromDate As Date, _todate As Date)
        If CheckBox_DateFilterAction.Checked Then
            ' The dates are written as #yyyy-MM-dd# literals, so the expression does not depend on
            ' the current culture. From and To on the same day match rows dated exactly midnight
            ' of that day.
            InvoiceheaderBindingSource.Filter = String.Format("date >= #{0:yyyy-MM-dd}# AND date <= #{1:yyyy-MM-dd}#", _fromDate, _todate)
            InvoiceheaderBindingSource.Sort = ("date")
            DataGridView2.Refresh()
        End If
    End Function

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        ' Unchecking first makes the two picker assignments below leave the filter alone.
        CheckBox_DateFilterAction.Checked = False
        InvoiceheaderBindingSource.Filter = ""
        InvoiceheaderBindingSource.Sort = "date"
        DataGridView2.Refresh()
        Dim _repeat As Integer = DataGridView2.Rows.Count
        ' With the filter cleared and the sort on date, row 0 holds the earliest date and the last
        ' row the latest, so the pickers span every invoice. At least one row is needed, or
        ' Rows(0) throws.
        DateTimePicker_fromSearch.Value = CType(DataGridView2.Rows(0).Cells(Date_Column_invoice_lists.Name).Value, Date)
        DateTimePicker_ToSearch.Value = CType(DataGridView2.Rows(_repeat - 1).Cells(Date_Column_invoice_lists.Name).Value, Date)
        CheckBox_DateFilterAction.Checked = True
    End Sub

    Private Sub tx_buyerID_TextChanged(sender As Object, e As EventArgs) Handles tx_buyerID.TextChanged

    End Sub

    ''' <summary>
    ''' Only the invoice-number and date headers change the binding source sort; other headers are
    ''' left alone here.
    ''' </summary>
    Private Sub DataGridView2_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView2.ColumnHeaderMouseClick
        If e.ColumnIndex = Invno_Column_invoice_lists.Index Then
            InvoiceheaderBindingSource.Sort = "id"
            DataGridView2.Refresh()
        End If
        If e.ColumnIndex = Date_Column_invoice_lists.Index Then
            InvoiceheaderBindingSource.Sort = "date"
            DataGridView2.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds one invoice from the form: it deletes and re-posts the header, then the item lines,
    ''' then the ledger voucher. Integer.Parse and Decimal.Parse throw on empty or non-numeric
    ''' voucher, buyer, tax, extra or discount text; an empty or non-numeric salesperson, which the
    ''' re-post loop never fills in, is saved as 0.
    ''' </summary>
    Sub saveinvoiceAuto()
        ' The header is deleted before re-posting, so the same voucher number can be written
        ' again.
        Class_invoices.DeleteInvoice_header(Integer.Parse(tx_voucherNo.Text), 3, 0)
        ' The rows and the ledger voucher are written only when PostNewInvoice returns True.
        If Class_invoices.PostNewInvoice(Integer.Parse(tx_voucherNo.Text), tx_customer_name.Text, Class_center.CurrencySymbol2id(CType(ComboBox1.SelectedItem, String)), 2, DateTimePicker1.Value, "", tx_invoiceno.Text.ToString, "", tx_comments.Text.ToString, Integer.Parse(tx_buyerID.Text), Tx_deliveryAddress.Text, Val(tx_salesperson_id.Text), "", "", Decimal.Parse(tx_taxAmount.Text), Decimal.Parse(Tx_extra.Text), Decimal.Parse(tx_discount.Text), "", 0, 0, 0, "", "", 0, 0, "", "", "", 0, 0) Then
            ' Old item lines are removed first, so re-posting does not duplicate them.
            Class_invoices.DeleteInvoice_rows(CInt(tx_voucherNo.Text), 3)
            Dim _numofrows As Integer = DataGridView1.Rows.Count - 1
            For _rRW = 0 To _numofrows
                Dim _itemid As Integer = DataGridView1.Rows(_rRW).Cells(ItemID_Column.Name).Value
                ' Rows with item id 0 are skipped. _rRW still advances, so the posted line numbers
                ' can have gaps.
                If _itemid = 0 Then
                    Continue For
                End If
                Dim _qty, _itemesoles As Decimal
                _qty = CType(DataGridView1.Rows(_rRW).Cells(Qty_Column.Name).Value, Decimal)
                _itemesoles = CType(DataGridView1.Rows(_rRW).Cells(Price_Column.Name).Value, Decimal)
                Dim _itemname, _itemserial As String
                ' The stored item name joins four lookups for the item id with single spaces.
                _itemname = Class_center.ItemID_to_name(_itemid) + " " + Class_center.ItemID_to_brand(_itemid) + " " + Class_center.ItemID_to_model(_itemid) + " " + Class_center.ItemID_to_description(_itemid)
                _itemserial = DataGridView1.Rows(_rRW).Cells(SerialnoDataGridViewTextBoxColumn.Name).Value.ToString
                ' A DBNull year is written back into the grid as 0 before the read below, because
                ' assigning DBNull to an Integer throws.
                If IsDBNull(DataGridView1.Rows(_rRW).Cells(itemyear_column.Name).Value) Then DataGridView1.Rows(_rRW).Cells(itemyear_column.Name).Value = 0
                Dim _itemyear As Integer = DataGridView1.Rows(_rRW).Cells(itemyear_column.Name).Value
                Dim _item_descrinotion As String = DataGridView1.Rows(_rRW).Cells(Description_Column.Name).Value
                Dim _store_id As Integer = CType(DataGridView1.Rows(_rRW).Cells(StoreID_Column.Index).Value, Integer)
                Class_invoices.PostNewInvoice_rows(DateTimePicker1.Value, CInt(tx_voucherNo.Text), 2, tx_voucherNo.Text, _rRW, _itemid, _qty, _itemesoles, _itemname, _itemserial, _itemyear, Class_center.CurrencySymbol2id(CType(ComboBox1.SelectedItem, String)), "", _item_descrinotion, 0, False, _rRW, Now, Now, False, _store_id, Nothing)
                ' Called once for each posted line, with its item id and unit price.
                Class_invoices.LastSalesofItem(_itemid, _itemesoles)
            Next
            ' The credit and debit lines below use the same Tx_Total amount. The credit goes to
            ' account 40 ("Sales") and the debit to the buyer's account, so the voucher balances.
            If Class_vouchers.insertvouchersHeader(CInt(tx_voucherNo.Text), CInt(tx_voucherNo.Text), tx_invoiceno.Text, False, DateTimePicker1.Value.Date, Now.Date, 1, tx_comments.Text, 2, 1, 1, 125478, "", 0, 0, 0, 0, 0, 0, 0, 0, 0) Then
                'credit
                Class_vouchers.insertvouchersdetails(1, 1, 40, "Sales", tx_comments.Text, 0.0, Tx_Total.Text, 1, Class_center.CurrencySymbol2id(CType(ComboBox1.SelectedItem, String)), 0, CType(ComboBox1.SelectedItem, String), CInt(tx_voucherNo.Text), DateTimePicker1.Value.Date, 1, "", 2, 0, Tx_Total.Text)
                'Debit
                Class_vouchers.insertvouchersdetails(1, 1, CInt(tx_buyerID.Text), ComboBox_buyers.Text.Trim, tx_comments.Text, Tx_Total.Text, 0, 1, Class_center.CurrencySymbol2id(CType(ComboBox1.SelectedItem, String)), 0, CType(ComboBox1.SelectedItem, String), CInt(tx_voucherNo.Text), DateTimePicker1.Value.Date, 1, "", 2, Tx_Total.Text, 0)
            End If
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' The connection is reopened with Class_center.ActiveDBConnection, so the refill reads the
        ' currently active database.
        Invoice_headerTableAdapter.Connection.Close()
        Invoice_headerTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection
        Invoice_headerTableAdapter.Connection.Open()
        Invoice_headerTableAdapter.ClearBeforeFill = True
        Invoice_headerTableAdapter.FillOnlyInvoices(Me.DataSet_invoice.Invoice_header)

        InvoiceheaderBindingSource.Sort = ("id")
        DataGridView2.Refresh()
        ' This holds the last row index, not the count: 5 rows give "4", the loop runs 0 to 4, and
        ' the label shows "from 4".
        TextBox_repost.Text = (DataGridView2.Rows.Count - 1)
        Label_nochagneCurrency.Visible = True
        ' Each pass reloads the whole form from one list row, then saves it. The loop bound is
        ' read once, so rows added by saving are not visited.
        For _rq As Integer = 0 To CType(TextBox_repost.Text, Integer)
            Label_nochagneCurrency.Text = "Invoice no: " + _rq.ToString + " from " + TextBox_repost.Text.ToString
            tx_voucherNo.Text = DataGridView2.Rows(_rq).Cells(Id_Column_invoice_lists.Name).Value
            tx_buyerID.Text = DataGridView2.Rows(_rq).Cells(ClientID_Column_invoice_lists.Name).Value
            tx_comments.Text = DataGridView2.Rows(_rq).Cells(Description_Column_invoice_lists.Name).Value.ToString
            Dim _date As String = DataGridView2.Rows(_rq).Cells(Fdate_Column_invoice_lists.Name).Value.ToString
            ' Name, address, phone and delivery address are looked up from the buyer id.
            ComboBox_buyers.Text = Class_center.IDtoaccName(tx_buyerID.Text)
            Tx_Buyer_address.Text = Class_center.ClientAccountID2address(tx_buyerID.Text)
            Tx_Buyer_phone.Text = Class_center.ClientAccountID2tel(tx_buyerID.Text)
            Tx_deliveryAddress.Text = Class_center.ClientAccountID2DeliveryAddress(tx_buyerID.Text)
            tx_invoiceno.Text = DataGridView2.Rows(_rq).Cells(Invno_Column_invoice_lists.Name).Value.ToString
            Tx_extra.Text = Class_center.invID2ExtraAmount(tx_voucherNo.Text)
            DateTimePicker1.Value = Class_center.invID2date(tx_voucherNo.Text)
            Invoice_detailsTableAdapter.ClearBeforeFill = True
            ' The item grid is refilled for this voucher before the totals are worked out, so
            ' calculate_total sees this invoice's lines.
            Invoice_detailsTableAdapter.FillByInvoiceID(Me.DataSet_invoice.invoice_details, tx_voucherNo.Text)
            tx_taxAmountPercent.Text = 0
            calculate_total()
            DataGridView1.Refresh()
            BT_Print.Enabled = False
            calculate_total()
            ' The discount takes the tax amount computed so far, then the totals are calculated
            ' again with that discount.
            tx_discount.Text = tx_taxAmount.Text
            calculate_total()
            ' A DBNull currency id is set to 3 in the grid before the Integer conversion, which
            ' would throw on DBNull.
            If IsDBNull(DataGridView2.Rows(_rq).Cells(CurrencyID_Column_invoice_lists.Name).Value) Then DataGridView2.Rows(_rq).Cells(CurrencyID_Column_invoice_lists.Name).Value = 3
            Dim _currencSymbol As String = Class_center.id2CurrencySymbol(CType(DataGridView2.Rows(_rq).Cells(CurrencyID_Column_invoice_lists.Name).Value, Integer))
            ' saveinvoiceAuto reads ComboBox1.SelectedItem, so the symbol has to match an entry in
            ' the list.
            ComboBox1.Text = _currencSymbol
            ' Repainting before and after each save keeps the progress label visible while the
            ' loop blocks the UI thread.
            Me.Refresh()
            saveinvoiceAuto()
            Me.Refresh()
        Next
    End Sub
End Class
