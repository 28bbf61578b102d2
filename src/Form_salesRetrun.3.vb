' Drives the sales-return form. It finds or creates the buyer by name or by id and keeps the
' discount and extra boxes numeric so the total can be recalculated. It also filters the list of
' saved returns and carries out that list's delete, print and load actions. A wholesale popup adds
' one grid line per unit of a chosen item. The buyer's id, name, phone and address boxes are
' refilled from account lookups whenever the buyer changes, whether typed by name, typed by id or
' taken from a loaded return. Loading a return also locks its currency.
Partial Public Class Form_salesRetrun
    Inherits System.Windows.Forms.Form

    Private Sub ComboBox_buyers_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox_buyers.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' A result above -1 is taken as a known account. Anything else falls through to the
            ' empty-name branch or the new-buyer branch.
            Dim nameselect As Integer = NameToIDAccounts(ComboBox_buyers.Text.Trim())
            If nameselect > -1 Then
                ' The id written here is then the key for the phone, address and delivery-address
                ' lookups.
                tx_buyerID.Text = NameToIDAccounts(ComboBox_buyers.Text.Trim())
                'load the buyers data here
                Tx_Buyer_phone.Text = AccountID_to_phone_(tx_buyerID.Text)
                Tx_Buyer_address.Text = AccountID_to_address(tx_buyerID.Text)
                Tx_deliveryAddress.Text = AccountID_to_DeliveryAddress(tx_buyerID.Text)
            Else
                ' An empty name opens the buyer list instead of creating an account. The id is
                ' reset to 0 first, so a cancelled pick leaves no earlier buyer's id behind.
                If ComboBox_buyers.Text.Trim().Length = 0 Then
                    tx_buyerID.Text = 0
                    ' CheckBox_selected is cleared before the dialog opens and read after it
                    ' closes, as the sign that a customer was picked. CheckBox_Customers is set
                    ' before the list opens.
                    Form_buyer_list.CheckBox_selected.Checked = False
                    Form_buyer_list.CheckBox_Customers.Checked = True
                    Form_buyer_list.ShowDialog()
                    If Form_buyer_list.CheckBox_selected.Checked Then
                        tx_buyerID.Text = Form_buyer_list.tx_customerCode.Text
                        ComboBox_buyers.Text = Form_buyer_list.tx_customerName.Text
                        ''add the data of the  buyer
                        AddRow()
                        Me.SelectNextControl(sender, True, True, True, True)
                    Else
                        MessageBox.Show("Please select a client", "", MessageBoxButtons.OK, MessageBoxIcon.Error, _
                MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
                        ComboBox_buyers.Focus()
                        Exit Sub
                    End If
                Else
                    'save a new buyer 
                    tx_buyerID.Text = LastIDforAccounts()
                    ' A typed name that matches no account becomes a new account, under the id
                    ' that LastIDforAccounts returned. It carries the phone, address and delivery
                    ' address already typed into the boxes.
                    Save_CLient(11000, 1, 0, tx_buyerID.Text, ComboBox_buyers.Text.Trim(), "", "", False, False, 0, "", Tx_Buyer_phone.Text, "", "", "", "", "", Tx_Buyer_address.Text, "", "", "", "", Tx_deliveryAddress.Text, "", Nothing, 0, "")
                    'add the new name and id to memory
                    AddAccounts(tx_buyerID.Text, ComboBox_buyers.Text.Trim(), 11000, 2, 1, "", Class_vouchers.Type_details_account_customer, False)
                End If
            End If
            ' Runs on every path but the error message, so focus ends in the phone box, even after
            ' SelectNextControl.
            Tx_Buyer_phone.Focus()
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Opens the invoice-header dialog modally. Nothing is read back from it here.
        Form_invoice_header.ShowDialog()
    End Sub






    Private Sub tx_taxAmountPercent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_taxAmountPercent.TextChanged

    End Sub

    Private Sub tx_discount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_discount.TextChanged
        ' A cleared box counts as 0, so the total and the post can still read it.
        If tx_discount.Text.Trim = "" Then
            ' Writing 0 raises this handler again; that pass finds the box non-empty and only
            ' recalculates. SelectAll lets the next keystroke replace the 0.
            tx_discount.Text = 0
            tx_discount.SelectAll()
        End If
        calculate_total()

    End Sub

    ''' <summary>
    ''' Every change here recalculates the total; a change made while the box does not have focus
    ''' also moves focus to the buyer box.
    ''' </summary>
    Private Sub Tx_extra_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx_extra.TextChanged
        If Tx_extra.Text.Trim = "" Then
            ' As with the discount, the 0 re-enters this handler once, and SelectAll lets typing
            ' replace it.
            Tx_extra.Text = 0
            Tx_extra.SelectAll()
        End If
        calculate_total()

        ' Loading a saved return writes this box while focus is on the list, so focus moves to the
        ' buyer box. Typing in the box keeps focus here.
        If Not Tx_extra.Focused Then ComboBox_buyers.Focus()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RemoveBadRows()
    End Sub

    Private Sub Button_search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_search.Click
        ' Applies the same filter as typing does, then moves focus to the result list.
        search_invoices()
        DataGridView2.Focus()
    End Sub

    Private Sub TX_search_invoice_no_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX_search_invoice_no.TextChanged
        ' The list is filtered again after each character.
        search_invoices()
    End Sub
    ''' <summary>
    ''' Filters the bound return list by a substring of the invoice number. It replaces any filter
    ''' set by the voucher-id box, since both write the same Filter property.
    ''' </summary>
    Sub search_invoices()
        ' Single quotes are doubled and brackets and wildcards are bracketed, so the typed text
        ' matches as it is. An empty box gives '%%', which matches every invoice number.
        InvoiceheaderBindingSource.Filter = "invno like '%" & EscapeLike(TX_search_invoice_no.Text.ToString().Trim()) & "%'"

    End Sub

    Private Sub TX_search_voucher_ID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX_search_voucher_ID.TextChanged

        ' OrElse keeps the comparison with 0 from running on non-numeric text. For example, "abc"
        ' clears the filter with no conversion error, "0" also clears it, and "15" filters to id =
        ' 15.
        If Not IsNumeric(TX_search_voucher_ID.Text) OrElse TX_search_voucher_ID.Text = 0 Or IsDBNull(TX_search_voucher_ID.Text) Then
            InvoiceheaderBindingSource.Filter = ""
        Else
            ' Replaces any invoice-number filter, so only one of the two searches applies at a
            ' time.
            InvoiceheaderBindingSource.Filter = "id = " & TX_search_voucher_ID.Text.ToString()
        End If


    End Sub


    Private Sub Form_purchase_new01_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub tx_salesperson_id_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_salesperson_id.TextChanged
        If IsNumeric(tx_salesperson_id.Text) Then
            ' Any numeric text is looked up as a salesperson id. Other text blanks the name.
            Tx_SalesPersonName.Text = ID2Salesperson(tx_salesperson_id.Text)
        Else
            Tx_SalesPersonName.Text = ""
        End If
    End Sub


    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub tx_buyerID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_buyerID.TextChanged

    End Sub

    ''' <summary>Enter with no customer opens the customer list; a customer id fills its name, phone and address.</summary>
    Private Sub tx_buyerID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_buyerID.KeyPress
        ' This runs on every key, so an empty box becomes 0 before the key is handled. With Enter,
        ' that sends the empty case into the customer-list branch below.
        If tx_buyerID.Text.Trim.Length = 0 Then tx_buyerID.Text = 0
        If e.KeyChar <> ChrW(Keys.Enter) Then Exit Sub
        ' An id of 0 means no customer yet. The list dialog is shown, and the code picked there
        ' replaces the id.
        If IsNumeric(tx_buyerID.Text) AndAlso tx_buyerID.Text = 0 Then
            Form_buyer_list.CheckBox_selected.Checked = False
            Form_buyer_list.CheckBox_Customers.Checked = True
            Form_buyer_list.ShowDialog()
            ' Cancelling the list shows the message and leaves the id at 0, with focus back in the
            ' id box.
            If Not Form_buyer_list.CheckBox_selected.Checked Then
                MessageBox.Show("Please select a client", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
                tx_buyerID.Focus()
                Exit Sub
            End If
            tx_buyerID.Text = Form_buyer_list.tx_customerCode.Text
        End If
        ' TryParse passes the literal 0 as its output, so it only tests the text. A positive whole
        ' id fills the name, phone and address and moves focus to the line grid. Zero, a negative
        ' id or text such as 2.5 blanks those boxes.
        If Integer.TryParse(tx_buyerID.Text, 0) AndAlso tx_buyerID.Text > 0 Then
            ComboBox_buyers.Text = IDtoaccName(CInt(tx_buyerID.Text))
            Tx_Buyer_phone.Text = AccountID_to_tel(CInt(tx_buyerID.Text))
            Tx_Buyer_address.Text = AccountID_to_address(CInt(tx_buyerID.Text))
            DataGridView1.Focus()
        Else
            ComboBox_buyers.Text = ""
            Tx_Buyer_phone.Text = ""
            Tx_Buyer_address.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The list's columns, as in the quotation form: Delete removes the return's header, lines and
    ''' voucher; Print opens its report; Select loads it back into the form.
    ''' </summary>
    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        ' Clicks on the header row have RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' The return's id is read from the clicked row and used by all three actions.
        Dim returnID As Integer = DataGridView2.Rows(e.RowIndex).Cells(Id_Column_invoice_lists.Name).Value
        If e.ColumnIndex = Column_delete_list.Index Then
            If MessageBox.Show("Are you sure to delete invoice no: " & returnID.ToString, "Deleting invoice", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                ' The header, the lines and the voucher are deleted in turn by id and the
                ' sales-return voucher type. The row is then removed from the binding source, so
                ' the list matches without a reload.
                DeleteInvoice_header(returnID, VoucherType_SalesReturn, 0)
                DeleteInvoice_rows(returnID, VoucherType_SalesReturn)
                Deletevoucher(returnID, VoucherType_SalesReturn)
                InvoiceheaderBindingSource.RemoveAt(e.RowIndex)
                DataGridView2.Refresh()
                MessageBox.Show("Invoice no: " & returnID.ToString & " has been deleted")
            End If
        End If
        If e.ColumnIndex = Column_print.Index Then
            ' The report form receives the id and voucher type through its text boxes before it is
            ' shown modally.
            Form_report_invoice.Tx_invoiceID.Text = returnID
            Form_report_invoice.TextBox_voucherTypre.Text = VoucherType_SalesReturn
            Form_report_invoice.ShowDialog()
        End If
        If e.ColumnIndex = SalesLoad_Column.Index Then
            ' Loading copies the header fields from the list row, and the buyer details from the
            ' account lookups, into the form. It then refills the line grid with this return's
            ' details only.
            tx_voucherNo.Text = returnID
            tx_buyerID.Text = DataGridView2.Rows(e.RowIndex).Cells(ClientID_Column_invoice_lists.Name).Value
            tx_comments.Text = DataGridView2.Rows(e.RowIndex).Cells(Description_Column_invoice_lists.Name).Value.ToString
            ComboBox_buyers.Text = IDtoaccName(tx_buyerID.Text)
            Tx_Buyer_address.Text = ClientAccountID2address(tx_buyerID.Text)
            Tx_Buyer_phone.Text = ClientAccountID2tel(tx_buyerID.Text)
            Tx_deliveryAddress.Text = ClientAccountID2DeliveryAddress(tx_buyerID.Text)
            tx_invoiceno.Text = DataGridView2.Rows(e.RowIndex).Cells(Invno_Column_invoice_lists.Name).Value.ToString
            ' Setting the extra and discount boxes fires their TextChanged handlers, which
            ' recalculate using the old lines. The calculate_total call at the end runs again once
            ' the new lines are filled.
            Tx_extra.Text = invID2ExtraAmount(returnID)
            tx_discount.Text = invID2DiscountAmount(returnID)
            DateTimePicker1.Value = invID2date(returnID)
            ' ClearBeforeFill drops the lines of any return shown before, so the grid holds only
            ' this one.
            Invoice_detailsTableAdapter.ClearBeforeFill = True
            Invoice_detailsTableAdapter.FillByVoucherType(DataSet_invoice.invoice_details, returnID, VoucherType_SalesReturn)
            ' The list is hidden and printing is enabled once a saved return is in the form.
            GroupBox_list.Visible = False
            BT_Print.Enabled = True
            ' A saved return keeps its currency (currency 1 when it has none).
            If IsDBNull(DataGridView2.Rows(e.RowIndex).Cells(CurrencyID_Column_invoice_lists.Name).Value) Then DataGridView2.Rows(e.RowIndex).Cells(CurrencyID_Column_invoice_lists.Name).Value = 1
            ComboBox1.Text = id2CurrencySymbol(DataGridView2.Rows(e.RowIndex).Cells(CurrencyID_Column_invoice_lists.Name).Value)
            ' The currency box is locked, and a label is shown explaining that the loaded return's
            ' currency cannot be changed.
            ComboBox1.Enabled = False
            Label_nochagneCurrency.Visible = True
            calculate_total()
        End If
    End Sub

    Private Sub Button_WHOLESALE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_WHOLESALE.Click
    
        ' On Enter, an id of 0 is looked up; if it has no product name, the item list opens.
        ws_tx_itemid.Text = 0

        GroupBox_WHOLESALE.Visible = True
        ws_tx_itemid.Focus()

    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' generate Whole sales

        If IsNumeric(ws_tx_itemid.Text) AndAlso ws_tx_itemid.Text > 0 AndAlso ws_tx_description.Text.Trim.Length > 0 AndAlso IsNumeric(ws_tx_qty.Text) AndAlso ws_tx_qty.Text > 0 AndAlso IsNumeric(ws_tx_price.Text) AndAlso ws_tx_price.Text > 0 Then
            Dim totalItemInGroup As Integer = 0
            ' Assigning the text converts it to Integer, so a quantity of 2.6 becomes 3. One line
            ' is added for each unit.
            totalItemInGroup = ws_tx_qty.Text
            Dim rowscount As Integer = DataGridView1.Rows.Count


            ' The index where the first added line is expected. It is used afterwards to put the
            ' cursor on that line.
            Dim startrowIndexGrid As Integer = rowscount
            For step_add_item As Integer = 1 To totalItemInGroup Step 1
                ' Each pass adds one line with quantity 1 and the full unit price. Sort numbers
                ' continue from the line count: with 3 existing lines and a quantity of 2, the new
                ' lines get sort numbers 4 and 5.
                rowscount = rowscount + 1
                InvoicedetailsBindingSource.AddNew()
                ' MoveLast puts Position on the line just added, and that position is the grid row
                ' the cells below are written to.
                InvoicedetailsBindingSource.MoveLast()
                'add the item selected previously by user and the number of items in the group
                DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(pricecode_column.Name).Value = 0
                ' Each line carries the current voucher number, store 1 and price code 0.
                DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Id_Column.Index).Value = tx_voucherNo.Text
                DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(ItemID_Column.Index).Value = ws_tx_itemid.Text
                DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Sortno_Column.Index).Value = rowscount
                DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(ItemDescrption_Column.Index).Value = ws_tx_description.Text
                DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(StoreID_Column.Index).Value = 1
                DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Price_Column.Index).Value = ws_tx_price.Text
                DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Qty_Column.Index).Value = 1
                ' Mono's grid shows a new line twice when it is committed with list events on, so it is committed quietly.
                InvoicedetailsBindingSource.RaiseListChangedEvents = False
                InvoicedetailsBindingSource.EndEdit()
                InvoicedetailsBindingSource.RaiseListChangedEvents = True
            Next
            CheckBox1.Checked = True 'use it to save as whole sale
            'remove the popup group box 

            GroupBox_WHOLESALE.Visible = False
            GroupBox_WHOLESALE.Refresh()
            ' The cursor goes to the item cell of the first added line.
            DataGridView1.CurrentCell = DataGridView1.Rows(startrowIndexGrid).Cells(ItemID_Column.Index)
            DataGridView1.Focus()

            'set the focus to the invoice grid
        Else
            MsgBox("Please select an item and enter quantity and price for it")
        End If


    End Sub


    Private Sub ws_tx_itemid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ws_tx_itemid.KeyDown
        If e.KeyCode = Keys.Enter Then
            If IsNothing(ws_tx_itemid.Text) Then ws_tx_itemid.Text = 0
            If IsDBNull(ws_tx_itemid.Text) Then ws_tx_itemid.Text = 0
            ' An id with no product name, such as 0 or an unknown id, opens the goods list. A
            ' known id only fills the description and moves on to the quantity.
            If ItemID_to_FullNameProduct(ws_tx_itemid.Text) = "" Then

                'call item selection window
                Form_list_goods.Tx_code.Text = 0
                ' The goods list's code is reset to 0 and its name filter cleared before it opens.
                ' The code read afterwards is therefore 0 unless an item was picked.
                Form_list_goods.TextBox_filter_name.Text = ""
                Form_list_goods.TextBox_filter_name.Refresh()
                Form_list_goods.ShowDialog()

                ' A code above 0 means an item was chosen. Otherwise the popup is left as it was.
                If Form_list_goods.Tx_code.Text > 0 Then

                    ws_tx_itemid.Text = Form_list_goods.Tx_code.Text
                    ws_tx_description.Text = ItemID_to_FullNameProduct(ws_tx_itemid.Text)
                    ws_tx_qty.Focus()
                End If

            Else
                ws_tx_description.Text = ItemID_to_FullNameProduct(ws_tx_itemid.Text)
                ws_tx_qty.Focus()
            End If
        End If
    End Sub

    Private Sub ws_tx_itemid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ws_tx_itemid.TextChanged

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Closes the wholesale popup without adding any lines.
        GroupBox_WHOLESALE.Visible = False
        GroupBox_WHOLESALE.Refresh()
        DataGridView1.Focus()
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub tx_comments_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_comments.TextChanged

    End Sub


    Private Sub Tx_deliveryAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx_deliveryAddress.TextChanged

    End Sub

    Private Sub tx_cash_payment_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_cash_payment.TextChanged
        If IsDBNull(tx_cash_payment.Text) Then tx_cash_payment.Text = 0

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub Tx_purchaseOrderNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tx_purchaseOrderNo.KeyPress
        ' Enter in the purchase-order box moves focus to the comments box.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then tx_comments.Focus()
    End Sub

    Private Sub Tx_purchaseOrderNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx_purchaseOrderNo.TextChanged

    End Sub


End Class
