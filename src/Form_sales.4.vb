' Event handlers for the sales invoice form, which cover editing the line-item grid, picking or
' creating the buyer, choosing payment accounts, and browsing saved invoices in a list panel.
' Pressing Enter moves focus through a chain of fields: invoice number, then date, then comments,
' then buyer, then phone and address, then the grid. The total, extra, discount and tax boxes call
' calculate_total when they are left or edited. BT_list fills DataGridView2 from Invoice_header
' through the table adapter. The invoice-number, voucher-ID and date-range handlers each overwrite
' InvoiceheaderBindingSource.Filter in full, so only the most recently applied filter is in force.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Threading

Partial Public Class Form_sales
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks the grid from the last row to the first, so removing a row never shifts the index of a
    ''' row still to be checked. For example, with three rows where row 1 has quantity 0, the loop
    ''' visits rows 2, 1 and 0, and the removal of row 1 does not move row 0. RemoveAt uses the grid
    ''' row index as the binding-source position, so the grid and the binding source must list rows
    ''' in the same order.
    ''' </summary>
    Sub RemoveBadRows()
        If (DataGridView1.Rows.Count > 0) Then
            For cntrRemove As Integer = DataGridView1.Rows.Count - 1 To 0 Step -1
                ' OrElse short-circuits, so a DBNull item ID is caught before it is compared with
                ' 0.
                If (IsDBNull(DataGridView1.Rows(cntrRemove).Cells(ItemID_Column.Index).Value) OrElse
                DataGridView1.Rows(cntrRemove).Cells(ItemID_Column.Index).Value = 0 OrElse
                DataGridView1.Rows(cntrRemove).Cells(Price_Column.Index).Value = 0 OrElse
                DataGridView1.Rows(cntrRemove).Cells(Qty_Column.Index).Value = 0) Then
                    ' Mono's grid drops only its own row and leaves the line behind it, so the line goes through the
                    ' binding source.
                    InvoicedetailsBindingSource.RemoveAt(cntrRemove)
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Setting a connection string is only allowed on a closed connection, so the adapter's
    ''' connection is closed, pointed at ActiveDBConnection and reopened before the fill.
    ''' </summary>
    Private Sub BT_list_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_list.Click
        Invoice_headerTableAdapter.Connection.Close()
        Invoice_headerTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Invoice_headerTableAdapter.Connection.Open()

        ' Clears every table in DataSet_invoice, not only Invoice_header, before Invoice_header is
        ' refilled.
        Me.DataSet_invoice.Clear()
        Invoice_headerTableAdapter.ClearBeforeFill = True
        Invoice_headerTableAdapter.FillOnlyInvoices(Me.DataSet_invoice.Invoice_header)
        Invoice_headerTableAdapter.Connection.Close()
        ' Sorting by date puts the earliest invoice in row 0 and the latest in the last row, and
        ' the picker setup below relies on that order.
        Me.InvoiceheaderBindingSource.Sort = "date"

        DataGridView2.Refresh()


        Dim count As Integer = DataGridView2.Rows.Count

        If (count > 0) Then
            GroupBox_list.BringToFront()
            GroupBox_list.Left = 0
            GroupBox_list.Top = 0
            GroupBox_list.Visible = True
            ' Assigning either picker fires its ValueChanged handler, which re-filters the list by
            ' date whenever CheckBox_DateFilterAction is checked.
            If (count = 1) Then
                DateTimePicker_fromSearch.Value = DataGridView2.Rows(0).Cells(Date_Column_invoice_lists.Name).Value
                DateTimePicker_ToSearch.Value = DataGridView2.Rows(0).Cells(Date_Column_invoice_lists.Name).Value
            Else
                DateTimePicker_fromSearch.Value = DataGridView2.Rows(0).Cells(Date_Column_invoice_lists.Name).Value
                ' If the last row's date cannot be assigned to the picker, the date from the row
                ' before it is used instead.
                Try
                    DateTimePicker_ToSearch.Value = DataGridView2.Rows(count - 1).Cells(Date_Column_invoice_lists.Name).Value
                Catch ex As Exception
                    DateTimePicker_ToSearch.Value = DataGridView2.Rows(count - 2).Cells(Date_Column_invoice_lists.Name).Value
                End Try
            End If
            ' Each row's client ID is turned into an account name with IDtoaccName, which fills
            ' the client-name column of the list.
            Dim itemId_ As Integer = 0
            For cntr = 0 To DataGridView2.Rows.Count - 1
                itemId_ = DataGridView2.Rows(cntr).Cells(ClientID_Column_invoice_lists.Name).Value
                DataGridView2.Rows(cntr).Cells(_Column_clientName.Name).Value = IDtoaccName(itemId_)
            Next
            DataGridView2.Visible = True
            DataGridView2.Focus()
        Else
            ' Reached when the fill returns no rows; in that case the list panel is not shown.
            MsgBox("There is no Deleted invoice !")
        End If
    End Sub

    ''' <summary>
    ''' Prints only when at least one printer is installed and the voucher number names a saved
    ''' invoice. With no printer, print-after-save is also unchecked. The report form receives
    ''' voucher type 2 and the voucher ID, then opens modally.
    ''' </summary>
    Private Sub BT_Print_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_Print.Click
        'see if the pritner is found
        If (PrinterSettings.InstalledPrinters.Count = 0) Then
            CheckBox_printAfterSave.Checked = False
            MessageBox.Show("There is no pritner is ready or installed!")
            Exit Sub
        End If
        If invID2Exits(tx_voucherNo.Text) = False Then
            MessageBox.Show("There is no invoice saved with this voucher number")
            Exit Sub
        End If

        Form_report_invoice.TextBox_voucherTypre.Text = 2
        Form_report_invoice.Tx_invoiceID.Text = tx_voucherNo.Text
        Form_report_invoice.ShowDialog()
    End Sub


    ''' <summary>
    ''' A known buyer name fills the ID, phone, address and delivery address. A blank name sets the
    ''' ID to 0, and an unknown name takes the ID returned by LastIDforAccounts. NameToIDAccounts is
    ''' called twice, once for the test and once for the value.
    ''' </summary>
    Private Sub Tx_BuyerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (NameToIDAccounts(ComboBox_buyers.Text.Trim) > -1) Then
            tx_buyerID.Text = NameToIDAccounts(ComboBox_buyers.Text.Trim)
            Tx_Buyer_phone.Text = AccountID_to_tel(tx_buyerID.Text)
            Tx_Buyer_address.Text = AccountID_to_address(tx_buyerID.Text)
            Tx_deliveryAddress.Text = AccountID_to_DeliveryAddress(tx_buyerID.Text)
        Else
            If (ComboBox_buyers.Text.Trim.Trim.Length = 0) Then
                tx_buyerID.Text = 0
            Else
                tx_buyerID.Text = LastIDforAccounts()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Enter on the invoice date moves focus to the comments box, continuing the chain that starts
    ''' at tx_invoiceno.
    ''' </summary>
    Private Sub DateTimePicker1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DateTimePicker1.KeyPress
        If e.KeyChar = Chr(13) Then
            tx_comments.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Enter on the delivery address goes to the grid if it already has rows; otherwise it adds the
    ''' first line through Button9.
    ''' </summary>
    Private Sub Tx_deliveryAddress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tx_deliveryAddress.KeyPress
        If e.KeyChar = Chr(13) Then
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Focus()
            Else
                Button9_Click(sender, e)
            End If

        End If
    End Sub
    Private Sub tx_invoiceno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx_invoiceno.KeyPress
        If e.KeyChar = Chr(13) Then
            DateTimePicker1.Focus()
        End If
    End Sub
    ''' <summary>
    ''' For a cash invoice the buyer fields are skipped: a Left key is sent and a line is added
    ''' through Button2_Click. Otherwise focus moves to the buyer combo.
    ''' </summary>
    Private Sub tx_comments_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx_comments.KeyPress
        If e.KeyChar = Chr(13) Then
            If RadioButton_cashInvoice.Checked Then
                SendKeys.Send("{Left}")
                Button2_Click(sender, e)
            Else
                ComboBox_buyers.Focus()
            End If

        End If
    End Sub
    Private Sub Tx_Buyer_phone_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tx_Buyer_phone.KeyPress
        If e.KeyChar = Chr(13) Then
            ' The arguments mean forward, tab stops only, nested controls included and wrap at the
            ' end, so Enter behaves like Tab.
            Me.SelectNextControl(sender, True, True, True, True)
        End If
    End Sub
    Private Sub Tx_Buyer_address_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tx_Buyer_address.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.SelectNextControl(sender, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Leaving the subtotal, extra, discount or tax box recomputes the totals from the current
    ''' values.
    ''' </summary>
    Private Sub Tx_subTotal_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tx_subTotal.Leave
        calculate_total()
    End Sub
    Private Sub Tx_extra_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tx_extra.Leave
        calculate_total()
    End Sub

    Private Sub tx_discount_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tx_discount.Leave
        calculate_total()
    End Sub
    Private Sub tx_taxAmount_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tx_taxAmount.Leave
        calculate_total()
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GroupBox_list.Visible = False
    End Sub
    ''' <summary>
    ''' CultureInfo.CurrentCulture can be read-only, so a clone is edited instead. Assigning the
    ''' clone to both thread cultures makes later currency formatting on this thread show the chosen
    ''' symbol, and calculate_total then reformats the totals with it.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Label_selectedCurrency.Text = "Selected currency for this invoice is: " + ComboBox1.SelectedItem.ToString.Trim
        Dim newCurrency As System.Globalization.CultureInfo
        newCurrency = System.Globalization.CultureInfo.CurrentCulture.Clone()
        newCurrency.NumberFormat.CurrencySymbol = ComboBox1.SelectedItem.ToString.Trim
        Thread.CurrentThread.CurrentCulture = newCurrency
        Thread.CurrentThread.CurrentUICulture = newCurrency
        calculate_total()
    End Sub

    ''' <summary>
    ''' Adds a line only when the grid is empty, or when the last row has a non-null item ID and a
    ''' total above zero. For example, if the last row's total is 0, no row is added and focus
    ''' simply returns to that row.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If (DataGridView1.Rows.Count > 0) Then
            Dim tRowcount As Integer = DataGridView1.Rows.Count - 1
            If (Not IsDBNull(DataGridView1.Rows(tRowcount).Cells(Total_Column.Name).Value) And Not IsDBNull(DataGridView1.Rows(tRowcount).Cells(ItemID_Column.Index).Value)) Then
                If DataGridView1.Rows(tRowcount).Cells(Total_Column.Name).Value > 0 Then
                    AddRow()
                End If
            End If
        Else
            AddRow()
        End If
        ' The checkbox decides whether typing starts in the barcode text column or the item ID
        ' column of the current row.
        If CheckBox_focusBarcodeRow.Checked Then
            Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(Me.DataGridView1.CurrentRow.Index).Cells(itemIDtxt_Column.Name)
        Else
            Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(Me.DataGridView1.CurrentRow.Index).Cells(ItemID_Column.Name)
        End If

        DataGridView1.Focus()
    End Sub
    ''' <summary>The "+" button adds a line the way Button2 does (Tx_deliveryAddress also calls it).</summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Button2_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Every content click first hides the purchase-info panel. The panel is shown again only for a
    ''' click in the purchase-info column on a row that has a positive item ID and a non-blank
    ''' description.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        GroupBox_purchase_info.Visible = False
        GroupBox_purchase_info.Refresh()
        If (e.ColumnIndex = Column_purchase_info.Index) Then
            If Not IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value) Then
                If Not IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemDescrption_Column.Name).Value) Then
                    If DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value > 0 And DataGridView1.Rows(e.RowIndex).Cells(ItemDescrption_Column.Name).Value.ToString.Trim.Length > 0 Then
                        Dim __begining_X_Y_Price As Decimal
                        Dim __begining_S_Price As Decimal
                        Dim _latest_Purchase_Price As Decimal
                        Dim _latest_Sell_Price As Decimal
                        Dim itemid As Integer = DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value
                        __begining_X_Y_Price = 0
                        __begining_S_Price = 0
                        _latest_Purchase_Price = 0
                        _latest_Sell_Price = 0
                        Dim _average_Purchase_Price As Decimal = 0
                        ' The price variables are zeroed, passed to ItemID_to_Prices, and two of
                        ' them are then written into the price label.
                        ItemID_to_Prices(itemid, __begining_X_Y_Price, __begining_S_Price,
                    _latest_Purchase_Price, _latest_Sell_Price, _average_Purchase_Price)
                        Label_purchase_info_supplier.Text = ""
                        Label_purchase_info_item_name.Text = "Item ID: " + DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value.ToString + " Name: " +
                    DataGridView1.Rows(e.RowIndex).Cells(ItemDescrption_Column.Name).Value
                        Label_purchase_info_price.Text = "Latest Purchase Price: " + __begining_S_Price.ToString + "  Beginning Price: " + __begining_X_Y_Price.ToString
                        GroupBox_purchase_info.Visible = True
                        ' Each Refresh repaints its control at once, rather than waiting for the
                        ' next paint cycle, before focus moves to the close button.
                        Label_purchase_info_item_name.Refresh()
                        Label_purchase_info_price.Refresh()
                        Label_purchase_info_supplier.Refresh()
                        GroupBox_purchase_info.Refresh()
                        Button_groupbox_close.Focus()

                    End If
                End If
            End If

        End If

    End Sub

    ''' <summary>A row with no picture (image1 NULL) shows none: Mono's image cell cannot format DBNull and stops the form.</summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If e.ColumnIndex = image_column.Index AndAlso IsDBNull(e.Value) Then
            e.Value = Nothing
            ' Marking formatting as applied makes the grid use the Nothing value as it is, with no
            ' further conversion.
            e.FormattingApplied = True
        End If
    End Sub
    ''' <summary>
    ''' An invalid item ID is reset to 0 and the error is suppressed. An invalid SFromDate or
    ''' SToDate value instead shows DateTimePicker2 or DateTimePicker3 with a checkbox so the date
    ''' can be entered there. Errors in any other column keep the ThrowException value the grid set.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        If (e.ColumnIndex() = ItemID_Column.Index) Then
            DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 0
            e.ThrowException = False
        End If
        If (e.ColumnIndex() = SFromDate.Index) Then
            DateTimePicker2.Visible = True
            DateTimePicker2.ShowCheckBox = True
            e.ThrowException = False
            DateTimePicker2.Focus()
        End If

        If (e.ColumnIndex() = SToDate.Index) Then
            DateTimePicker3.ShowCheckBox = True
            DateTimePicker3.Visible = True
            e.ThrowException = False
            DateTimePicker3.Focus()
        End If

    End Sub

    Private Sub ComboBox_buyers_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_buyers.SelectedIndexChanged
        If (NameToIDAccounts(ComboBox_buyers.Text.Trim) > -1) Then
            tx_buyerID.Text = NameToIDAccounts(ComboBox_buyers.Text.Trim)
            Tx_Buyer_phone.Text = AccountID_to_phone_(tx_buyerID.Text)
            Tx_Buyer_address.Text = AccountID_to_address(tx_buyerID.Text)
            Tx_deliveryAddress.Text = AccountID_to_DeliveryAddress(tx_buyerID.Text)
            Try
                ' When the grid has no rows, Rows(0) throws and the empty Catch leaves the current
                ' cell unchanged.
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(ItemID_Column.Name)
            Catch ex As Exception

            End Try
            Tx_Buyer_phone.Focus()
        End If

        ' Runs even when the name was not found, testing whatever ID the box already holds; the ID
        ' 72001 switches the payment tabs to the cash page.
        If (tx_buyerID.Text = 72001) Then
            TabControl_payments.SelectedTab = TabPage_paid_by_cash
        End If

    End Sub

    ''' <summary>
    ''' On Enter, a known name fills the buyer details. A blank name opens the customer list, and an
    ''' unknown non-blank name is saved as a new customer account.
    ''' </summary>
    Private Sub ComboBox_buyers_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox_buyers.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            If (NameToIDAccounts(ComboBox_buyers.Text.Trim) > -1) Then
                tx_buyerID.Text = NameToIDAccounts(ComboBox_buyers.Text.Trim)
                Tx_Buyer_phone.Text = AccountID_to_phone_(tx_buyerID.Text)
                Tx_Buyer_address.Text = AccountID_to_address(tx_buyerID.Text)
                Tx_deliveryAddress.Text = AccountID_to_DeliveryAddress(tx_buyerID.Text)

            Else
                If (ComboBox_buyers.Text.Trim.Length = 0) Then
                    tx_buyerID.Text = 0
                    ' The selected flag is cleared before the dialog opens, so a selection left
                    ' over from an earlier use is not taken as a new choice.
                    Form_buyer_list.CheckBox_selected.Checked = False
                    Form_buyer_list.CheckBox_Customers.Checked = True
                    Form_buyer_list.ShowDialog()
                    If (Form_buyer_list.CheckBox_selected.Checked = True) Then
                        tx_buyerID.Text = Form_buyer_list.tx_customerCode.Text
                        ComboBox_buyers.Text = Form_buyer_list.tx_customerName.Text
                        AddRow()
                        Me.SelectNextControl(sender, True, True, True, True)
                    Else
                        MessageBox.Show("Please select a client", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1,
                        MessageBoxOptions.RightAlign, False)
                        ComboBox_buyers.Focus()
                        ' Leaves before the final focus move, so focus stays in the buyer combo
                        ' until a client is chosen.
                        Exit Sub
                    End If

                Else
                    ' The new ID is taken once and the same value is passed to both Save_CLient
                    ' and AddAccounts, so the customer record and its account share it.
                    tx_buyerID.Text = LastIDforAccounts()
                    Save_CLient(11000, 1, 0, tx_buyerID.Text, ComboBox_buyers.Text.Trim, "", "", False,
                                False, 0, "", Tx_Buyer_phone.Text, "", "", "", "", "", Tx_Buyer_address.Text, "", "",
                                "", "", Tx_deliveryAddress.Text, "", Nothing, 0, "")
                    'we should add the account at the database level
                    AddAccounts(tx_buyerID.Text, ComboBox_buyers.Text.Trim, 11000, 2, 1, "", Type_details_account_customer, False)
                End If

            End If
            Tx_Buyer_phone.Focus()
        End If

    End Sub

    ''' <summary>
    ''' All four card pictures are hidden first, then only the one matching index 0 to 3 is shown;
    ''' with no selection (index -1) all stay hidden.
    ''' </summary>
    Private Sub ComboBox_cardType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_cardType.SelectedIndexChanged
        PictureBox_visa.Visible = False
        PictureBox_mastercard.Visible = False
        PictureBox_americanexpress.Visible = False
        PictureBox_maestro.Visible = False
        If (ComboBox_cardType.SelectedIndex = 0) Then
            PictureBox_visa.Visible = True
        ElseIf (ComboBox_cardType.SelectedIndex = 1) Then
            PictureBox_mastercard.Visible = True
        ElseIf (ComboBox_cardType.SelectedIndex = 2) Then
            PictureBox_maestro.Visible = True
        ElseIf (ComboBox_cardType.SelectedIndex = 3) Then
            PictureBox_americanexpress.Visible = True
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form_invoice_header.ShowDialog()
    End Sub

    Private Sub tx_taxAmountPercent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx_taxAmountPercent.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Pressing Enter in the tax percent box recomputes the totals; typing alone does
            ' nothing, because the TextChanged handler is empty.
            calculate_total()
        End If
    End Sub
    Private Sub tx_taxAmountPercent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_taxAmountPercent.TextChanged
    End Sub
    Private Sub tx_discount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_discount.TextChanged
        ' Non-numeric text, including an empty box, becomes "0". That assignment raises
        ' TextChanged again, so typing "a" runs calculate_total twice: once in the nested call
        ' that sees "0", and once here.
        If IsNumeric(tx_discount.Text) = False Then
            tx_discount.Text = 0
        End If
        calculate_total()
    End Sub
    Private Sub Tx_extra_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx_extra.TextChanged
        If IsNumeric(Tx_extra.Text) = False Then
            Tx_extra.Text = 0
        End If
        calculate_total()
        ' When the text was set by code rather than typed, the box is not focused, and focus moves
        ' on to the buyer combo.
        If Not Tx_extra.Focused Then ComboBox_buyers.Focus()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RemoveBadRows()
    End Sub

    Private Sub Button_search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_search.Click
        ' Applies the invoice-number filter, replacing any date or voucher filter, then puts focus
        ' on the list.
        search_invoices()
        DataGridView2.Focus()
    End Sub

    Private Sub TX_search_invoice_no_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX_search_invoice_no.TextChanged
        search_invoices()
    End Sub
    Sub search_invoices()
        ' EscapeLike keeps the text inside the filter's string literal, matching as it is. This
        ' matches any invoice number containing the text.
        InvoiceheaderBindingSource.Filter =
            "invno like '%" + EscapeLike(TX_search_invoice_no.Text.ToString.Trim) + "%'"
    End Sub


    Private Sub TX_search_voucher_ID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX_search_voucher_ID.TextChanged
        ' Non-numeric text or 0 clears the filter and shows every loaded invoice. OrElse ensures
        ' the comparison with 0 only runs on numeric text; for example, "5" gives the filter "id =
        ' 5".
        If Not IsNumeric(TX_search_voucher_ID.Text) OrElse TX_search_voucher_ID.Text = 0 Or IsDBNull(TX_search_voucher_ID.Text) = True Then
            InvoiceheaderBindingSource.Filter = ""
            Exit Sub
        End If

        InvoiceheaderBindingSource.Filter = "id = " + TX_search_voucher_ID.Text.ToString

    End Sub
    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click
    End Sub
    Private Sub tx_CashID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx_CashID.KeyPress
        ' KeyPress fires before the typed character reaches the box, so the name lookup uses the
        ' text as it was before this key. Empty text is first replaced with "0".
        If IsNothing(tx_CashID.Text) Or tx_CashID.Text = "" Then tx_CashID.Text = 0
        Tx_CashAccountName.Text = IDtoaccName(tx_CashID.Text)


        ' The asset account list opens only on Enter, and only when the ID is 0 or no account name
        ' was found for it.
        If e.KeyChar = Chr(13) And (Integer.Parse(tx_CashID.Text) = 0 Or Tx_CashAccountName.Text.Trim.Length = 0) Then
            Form_list_accounts_Assets.ShowDialog()
            If Form_list_accounts_Assets.CheckBox_selected.Checked = True Then
                tx_CashID.Text = Form_list_accounts_Assets.TextBox_accountID.Text
                Tx_CashAccountName.Text = Form_list_accounts_Assets.TextBox_AccountName.Text
                DataGridView1.Focus()
            End If


        End If
    End Sub
    ''' <summary>
    ''' The "..." buttons pick the cash (Button6), POS bank (Button7) and cheque bank (Button8)
    ''' account that is debited with the payment, from the asset accounts as tx_CashID does.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click, Button7.Click, Button8.Click
        ' One handler serves three buttons, and the sender decides which ID/name pair of boxes
        ' receives the chosen asset account. Cancelling the dialog leaves all the boxes unchanged.
        Form_list_accounts_Assets.ShowDialog()
        If Form_list_accounts_Assets.CheckBox_selected.Checked = False Then Exit Sub
        Dim _id As String = Form_list_accounts_Assets.TextBox_accountID.Text
        Dim _name As String = Form_list_accounts_Assets.TextBox_AccountName.Text
        If sender Is Button6 Then
            tx_CashID.Text = _id
            Tx_CashAccountName.Text = _name
        ElseIf sender Is Button7 Then
            Tx_bank_account_debit_pos.Text = _id
            Tx_bank_account_debit_pos_name.Text = _name
        Else
            Tx_bank_account_debit_cheque.Text = _id
            Tx_bank_account_debit_cheque_name.Text = _name
        End If
    End Sub

    ''' <summary>The card amount is debited to the bank account the chosen terminal deposits to (poslist).</summary>
    Private Sub ComboBox_posList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_posList.SelectedIndexChanged
        Dim _conn22 As New SqlClient.SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Open()
        ' The terminal name is passed as a parameter, not concatenated into the SQL, and only the
        ' first matching row is read.
        Dim _command As New SqlClient.SqlCommand("select DeposittoBankAccount, DepositToBankAccountName from poslist where name = @name", _conn22)
        _command.Parameters.AddWithValue("@name", ComboBox_posList.Text)
        Dim _reader As SqlClient.SqlDataReader = _command.ExecuteReader()
        ' If no row matches or the account ID is NULL, the existing bank boxes keep their values.
        ' A NULL name becomes an empty string through ToString.
        If _reader.Read() AndAlso Not IsDBNull(_reader(0)) Then
            Tx_bank_account_debit_pos.Text = _reader(0)
            Tx_bank_account_debit_pos_name.Text = _reader(1).ToString
        End If
        _conn22.Close()
    End Sub
    Private Sub tx_CashID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_CashID.TextChanged

    End Sub

    Private Sub TabControl_payments_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl_payments.SelectedIndexChanged
        ' Selecting tab 0, 1 or 2 keeps that same page selected. Any other index sets the amount
        ' paid to 0, and the totals are recomputed in every case.
        If (TabControl_payments.SelectedIndex = 0) Then
            TabControl_payments.SelectedTab = TabPage_paid_by_cash
        ElseIf (TabControl_payments.SelectedIndex = 1) Then
            TabControl_payments.SelectedTab = TabPage_paid_by_pos
        ElseIf (TabControl_payments.SelectedIndex = 2) Then
            TabControl_payments.SelectedTab = TabPage_paid_by_cheque
        Else
            Tx_Total_paid.Text = 0
        End If

        calculate_total()
    End Sub
    Private Sub Button_onlyToday_invoices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_onlyToday_invoices.Click
        ' Each assignment fires its ValueChanged handler, so the filter is built twice; the first
        ' time it uses today as the start and the old end date.
        DateTimePicker_fromSearch.Value = Today.Date
        DateTimePicker_ToSearch.Value = Today.Date
    End Sub
    Private Sub DateTimePicker_fromSearch_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker_fromSearch.ValueChanged
        ' The round trip through ToShortDateString and back to Date drops the time of day, so a
        ' picker showing 15:30 yields midnight of that day.
        Dim _fromDate As Date = DateTimePicker_fromSearch.Value.ToShortDateString
        Dim _todate As Date = DateTimePicker_ToSearch.Value.ToShortDateString
        filter_dateofInvoices(_fromDate, _todate)
    End Sub
    Private Sub DateTimePicker_ToSearch_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker_ToSearch.ValueChanged
        Dim _fromDate As Date = DateTimePicker_fromSearch.Value.ToShortDateString
        Dim _todate As Date = DateTimePicker_ToSearch.Value.ToShortDateString
        filter_dateofInvoices(_fromDate, _todate)
    End Sub

    ''' <summary>
    ''' Only acts while CheckBox_DateFilterAction is checked. The filter is inclusive at both ends
    ''' and uses # date literals in a fixed year-month-day form, so it does not depend on the
    ''' current culture. It replaces any invoice-number or voucher filter.
    ''' </summary>
    Public Function filter_dateofInvoices(ByVal _fromDate As Date, ByVal _todate As Date)

        If CheckBox_DateFilterAction.Checked = True Then
            InvoiceheaderBindingSource.Filter = String.Format("date >= #{0:yyyy-MM-dd}# AND date <= #{1:yyyy-MM-dd}#", _fromDate, _todate)

            Me.InvoiceheaderBindingSource.Sort = "date"
            DataGridView2.Refresh()
        End If
    End Function

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The filter action is unchecked first, so the picker assignments below do not re-filter
        ' while the full list is being restored.
        CheckBox_DateFilterAction.Checked = False
        InvoiceheaderBindingSource.Filter = ""
        Me.InvoiceheaderBindingSource.Sort = "date"
        DataGridView2.Refresh()


        Dim count As Integer = DataGridView2.Rows.Count
        ' After sorting by date, row 0 holds the earliest invoice and the last row the latest, so
        ' the pickers span every loaded invoice.
        DateTimePicker_fromSearch.Value = DataGridView2.Rows(0).Cells(Date_Column_invoice_lists.Name).Value
        DateTimePicker_ToSearch.Value = DataGridView2.Rows(count - 1).Cells(Date_Column_invoice_lists.Name).Value
        CheckBox_DateFilterAction.Checked = True
    End Sub

    Private Sub DataGridView2_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView2.ColumnHeaderMouseClick
        ' A click on the invoice-number header sorts by id, and a click on the date header sorts
        ' by date; clicks on other headers leave the sort unchanged.
        If e.ColumnIndex = Invno_Column_invoice_lists.Index Then
            Me.InvoiceheaderBindingSource.Sort = "id"
            DataGridView2.Refresh()
        End If
        If e.ColumnIndex = Date_Column_invoice_lists.Index Then
            Me.InvoiceheaderBindingSource.Sort = "date"
            DataGridView2.Refresh()
        End If
    End Sub
End Class
