' Handles the controls of an invoice entry form: choosing a buyer, adding detail rows, recomputing
' totals and searching saved invoices. A buyer name is resolved through Class_center and
' Class_clients lookups into an ID, phone and addresses, or a client is picked from a dialog or
' saved as a new account. Detail rows reach DataGridView1 through AddRow, or one row per unit
' through InvoicedetailsBindingSource from the wholesale panel. Edits to tax, discount, extra and
' cash payment call calculate_total, and the search boxes filter InvoiceheaderBindingSource. Modal
' dialogs get their controls set before ShowDialog and are read afterwards to learn the user's
' choice.
Partial Class Form_purchase_new01
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If DataGridView1.Rows.Count > 0 Then
            Dim i As Integer = DataGridView1.Rows.Count - 1
            ' A new row is added only when the last row is complete. Every grid comparison below
            ' is late-bound, so a non-numeric cell throws, and the empty Catch then adds nothing.
            If Not IsDBNull(DataGridView1.Rows(i).Cells(Total_Column.Name).Value) And Not IsDBNull(DataGridView1.Rows(i).Cells(ItemID_Column.Index).Value) Then
                Try
                    ' `And` evaluates all three tests. Item 5, price 10 and quantity 2 pass, but a
                    ' quantity of 0 blocks the new row.
                    If DataGridView1.Rows(i).Cells(ItemID_Column.Index).Value > 0 And DataGridView1.Rows(i).Cells(Price_Column.Index).Value > 0 And DataGridView1.Rows(i).Cells(Qty_Column.Index).Value > 0 Then
                        AddRow()
                    End If
                Catch ex As Exception

                End Try
            Else
                ' The warning appears only when the sender's string form contains this text. Focus
                ' returns to the grid in both cases.
                If sender.ToString.Contains("tx_buyerID") Then
                    MsgBox("To add new row, Please complete last row")
                End If
                Me.DataGridView1.Focus()
            End If

        Else
            ' With no rows at all, nothing needs checking, so the first row is added right away.
            AddRow()
        End If

    End Sub

    Private Sub ComboBox_buyers_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox_buyers.SelectedIndexChanged
        ' A result above -1 counts as a known account name. The lookup runs a second time to get
        ' the ID that is stored.
        If Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim) > -1 Then
            tx_buyerID.Text = Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim)
            Tx_Buyer_phone.Text = Class_clients.AccountID_to_phone_(tx_buyerID.Text)
            Tx_Buyer_address.Text = Class_clients.AccountID_to_address(tx_buyerID.Text)
            Tx_deliveryAddress.Text = Class_clients.AccountID_to_DeliveryAddress(tx_buyerID.Text)
            Try
                ' Puts the cursor on the item column of the first row. The swallowed exception
                ' covers a grid that has no rows yet.
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(ItemID_Column.Name)
            Catch ex As Exception

            End Try
            DataGridView1.Focus()
        End If
    End Sub

    Private Sub ComboBox_buyers_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles ComboBox_buyers.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' Enter takes one of three paths. A known name fills the buyer details, an empty box
            ' opens the client list, and any other text is saved as a new client.
            If Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim) > -1 Then
                tx_buyerID.Text = Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim)
                Tx_Buyer_phone.Text = Class_clients.AccountID_to_phone_((tx_buyerID.Text))
                Tx_Buyer_address.Text = Class_clients.AccountID_to_address(tx_buyerID.Text)
                Tx_deliveryAddress.Text = Class_clients.AccountID_to_DeliveryAddress(tx_buyerID.Text)
            Else
                If ComboBox_buyers.Text.Trim.Length = 0 Then
                    ' The ID is reset before the dialog, so closing the list without a choice
                    ' leaves the buyer ID at 0.
                    tx_buyerID.Text = 0
                    ' Clearing CheckBox_selected before ShowDialog makes its state afterwards show
                    ' whether a client was actually chosen.
                    Form_supplier_list2.CheckBox_selected.Checked = False
                    Form_supplier_list2.CheckBox_Customers.Checked = True
                    Form_supplier_list2.ShowDialog()
                    If Form_supplier_list2.CheckBox_selected.Checked Then
                        tx_buyerID.Text = Form_supplier_list2.tx_customerCode.Text
                        ComboBox_buyers.Text = Form_supplier_list2.tx_customerName.Text
                        AddRow()
                        SelectNextControl(sender, True, True, True, True)
                    Else
                        MessageBox.Show("Please select a client", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
                        ComboBox_buyers.Focus()
                        Exit Sub
                    End If
                Else
                    ' One new ID is taken first and given to both the client record and the
                    ' account record, so the two share it.
                    tx_buyerID.Text = Class_center.LastIDforAccounts()
                    Class_clients.Save_CLient(20000, 2, 0, tx_buyerID.Text, ComboBox_buyers.Text.Trim, "", "", False, False, 0, "", Tx_Buyer_phone.Text, "", "", "", "", "", Tx_Buyer_address.Text, "", "", "", "", Tx_deliveryAddress.Text, "", Nothing, 0, "")
                    Class_center.AddAccounts(tx_buyerID.Text, ComboBox_buyers.Text.Trim, 20000, 2, 2, "", Class_vouchers.Type_details_account_customer, False)
                End If
            End If

            ' Focus ends here on every Enter path above but a client list closed with no choice, after
            ' any focus set inside them.
            Tx_Buyer_phone.Focus()
        End If

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Form_invoice_header.ShowDialog()
    End Sub

    Private Sub tx_taxAmountPercent_TextChanged(sender As Object, e As EventArgs) Handles tx_taxAmountPercent.TextChanged
        calculate_total()
    End Sub

    Private Sub tx_discount_TextChanged(sender As Object, e As EventArgs) Handles tx_discount.TextChanged
        calculate_total()
    End Sub

    Private Sub Tx_extra_TextChanged(sender As Object, e As EventArgs) Handles Tx_extra.TextChanged
        calculate_total()
        ' When the text changes while the box does not have focus, focus moves to the buyer
        ' selector.
        If Not Tx_extra.Focused Then ComboBox_buyers.Focus()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs)
        RemoveBadRows()

    End Sub


    Private Sub Button_search_Click(sender As Object, e As EventArgs) Handles Button_search.Click
        search_invoices()
        Me.DataGridView2.Focus()
    End Sub

    Private Sub TX_search_invoice_no_TextChanged(sender As Object, e As EventArgs) Handles TX_search_invoice_no.TextChanged
        search_invoices()
    End Sub

    Sub search_invoices()
        ' EscapeLike keeps the typed text one string literal in the filter expression that matches
        ' as it is. An empty box gives '%%', which matches every invoice with a number.
        InvoiceheaderBindingSource.Filter = "invno like '%" + EscapeLike(TX_search_invoice_no.Text.ToString.Trim) + "%'"
    End Sub

    Private Sub TX_search_voucher_ID_TextChanged(sender As Object, e As EventArgs) Handles TX_search_voucher_ID.TextChanged
        ' OrElse skips the comparison with 0 when the text is not numeric. Non-numeric text or 0
        ' removes the filter.
        If Not IsNumeric(TX_search_voucher_ID.Text) OrElse (TX_search_voucher_ID.Text) = 0 Or IsDBNull(TX_search_voucher_ID.Text) Then
            InvoiceheaderBindingSource.Filter = ""
        Else
            ' The numeric text goes into the filter as it is typed. For example, "12" gives "id =
            ' 12".
            InvoiceheaderBindingSource.Filter = "id = " + TX_search_voucher_ID.Text.ToString
        End If
    End Sub

    Private Sub Form_purchase_new01_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

    End Sub

    Private Sub tx_salesperson_id_TextChanged(sender As Object, e As EventArgs) Handles tx_salesperson_id.TextChanged
        If IsNumeric(tx_salesperson_id.Text) Then
            ' The name is looked up only for numeric text. Any other text clears it.
            Tx_SalesPersonName.Text = Class_center.ID2Salesperson(tx_salesperson_id.Text)
        Else
            Tx_SalesPersonName.Text = ""
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub tx_buyerID_TextChanged(sender As Object, e As EventArgs) Handles tx_buyerID.TextChanged

    End Sub


    Private Sub Button_WHOLESALE_Click(sender As Object, e As EventArgs) Handles Button_WHOLESALE.Click
        ' The wholesale panel always opens with the item ID reset to 0.
        ws_tx_itemid.Text = 0
        GroupBox_WHOLESALE.Visible = True
        ws_tx_itemid.Focus()
    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click

        ' These checks are late-bound on the text boxes, so non-numeric text raises an exception
        ' here, and nothing in this method catches it.
        If ws_tx_itemid.Text > 0 And ws_tx_description.Text.Trim.Length > 0 And ws_tx_qty.Text > 0 And ws_tx_price.Text > 0 Then
            Dim c As Integer = DataGridView1.Rows.Count
            ' k holds the old row count, which is the index of the first row added below.
            Dim k As Integer = c
            ' Each unit becomes its own row with quantity 1. For example, quantity 3 on a grid
            ' with 4 rows adds rows with Sortno 5, 6 and 7.
            For i As Integer = 1 To CInt(ws_tx_qty.Text)

                c = c + 1
                InvoicedetailsBindingSource.AddNew()
                InvoicedetailsBindingSource.MoveLast()
                ' The grid row is found through the binding source's Position after MoveLast, so
                ' grid row order must match the list order.
                DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(pricecode_column.Name).Value = 0

                DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Id_Column.Index).Value = tx_voucherNo.Text
                DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(ItemID_Column.Index).Value = ws_tx_itemid.Text
                DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Sortno_Column.Index).Value = c
                DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(ItemDescrption_Column.Index).Value = ws_tx_description.Text
                DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(StoreID_Column.Index).Value = 1
                DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Price_Column.Index).Value = ws_tx_price.Text
                DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Qty_Column.Index).Value = 1
                ' Mono's grid shows a new line twice when it is committed with list events on, so it is committed quietly.
                InvoicedetailsBindingSource.RaiseListChangedEvents = False
                InvoicedetailsBindingSource.EndEdit()
                InvoicedetailsBindingSource.RaiseListChangedEvents = True
            Next
            CheckBox1.Checked = True
            GroupBox_WHOLESALE.Visible = False
            GroupBox_WHOLESALE.Refresh()
            ' Puts the cursor on the item cell of the first row that was just added.
            DataGridView1.CurrentCell = DataGridView1.Rows(k).Cells(ItemID_Column.Index)
            DataGridView1.Focus()
            Return
        End If
        MsgBox("Please select an item and enter quantity and price for it")

    End Sub

    Private Sub ws_tx_itemid_KeyDown(sender As Object, e As KeyEventArgs) Handles ws_tx_itemid.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' An empty item ID is looked up like any other ID. A blank description then opens the
            ' goods list.
            If IsNothing(ws_tx_itemid.Text) Then
                ws_tx_itemid.Text = 0
            End If
            If IsDBNull(ws_tx_itemid.Text) Then
                ws_tx_itemid.Text = 0

            End If

            If Class_center.ItemID_to_FullNameProduct(ws_tx_itemid.Text) = "" Then
                ' The code is reset to 0 before the list opens, so closing it without a choice
                ' leaves the test below false and the wholesale fields unchanged.
                Form_list_goods.Tx_code.Text = 0
                Form_list_goods.TextBox_filter_name.Text = ""
                Form_list_goods.TextBox_filter_name.Refresh()
                Form_list_goods.ShowDialog()

                ' A positive code means an item was chosen. Its full name fills the description,
                ' and the cursor moves to the quantity.
                If Form_list_goods.Tx_code.Text > 0 Then
                    ws_tx_itemid.Text = Form_list_goods.Tx_code.Text
                    ws_tx_description.Text = Class_center.ItemID_to_FullNameProduct(ws_tx_itemid.Text)

                    ws_tx_qty.Focus()
                End If
            Else
                ' A known ID fills the description directly, and the cursor moves to the quantity.
                ws_tx_description.Text = Class_center.ItemID_to_FullNameProduct(ws_tx_itemid.Text)
                ws_tx_qty.Focus()
            End If
        End If
    End Sub

    Private Sub ws_tx_itemid_TextChanged(sender As Object, e As EventArgs) Handles ws_tx_itemid.TextChanged

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        GroupBox_WHOLESALE.Visible = False
        GroupBox_WHOLESALE.Refresh()
        DataGridView1.Focus()
    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub tx_comments_TextChanged(sender As Object, e As EventArgs) Handles tx_comments.TextChanged

    End Sub

    Private Sub Tx_deliveryAddress_TextChanged(sender As Object, e As EventArgs) Handles Tx_deliveryAddress.TextChanged

    End Sub

    Private Sub tx_cash_payment_TextChanged(sender As Object, e As EventArgs) Handles tx_cash_payment.TextChanged
        ' Setting the text to 0 raises this event again, and the inner call also runs
        ' calculate_total. For example, clearing the box recalculates twice with "0".
        If Not IsNumeric(tx_cash_payment.Text) Then
            tx_cash_payment.Text = 0
        End If
        If IsDBNull(tx_cash_payment.Text) Then
            tx_cash_payment.Text = 0
        End If

        calculate_total()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub Tx_purchaseOrderNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tx_purchaseOrderNo.KeyPress
        ' Pressing Enter (character 13) moves focus to the comments box.
        If e.KeyChar = Chr(13) Then
            tx_comments.Focus()
        End If
    End Sub

    Private Sub Tx_purchaseOrderNo_TextChanged(sender As Object, e As EventArgs) Handles Tx_purchaseOrderNo.TextChanged

    End Sub

    Private Sub GroupBox3_Enter(sender As Object, e As EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub GroupBox_buttons_Enter(sender As Object, e As EventArgs) Handles GroupBox_buttons.Enter

    End Sub

    Private Sub Button_MD_Click(sender As Object, e As EventArgs) Handles Button_MD.Click
        ' The image dialog opens only for a positive voucher number. The invoice ID is set to that
        ' number and locked, and the purchase voucher type is passed with it.
        If tx_voucherNo.Text > 0 Then
            Form_images.TextBox_invoiceID.Enabled = False
            Form_images.TextBox_vtype.Text = Class_vouchers.VoucherType_purchase
            Form_images.TextBox_invoiceID.Text = tx_voucherNo.Text
            Form_images.ShowDialog()
        End If
    End Sub
End Class
