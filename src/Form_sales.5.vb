' Sales invoice form logic that saves invoices, re-posts stored invoices in bulk, and switches
' between cash and credit sales. BT_post_Click and saveinvoiceAuto follow the same sequence:
' delete the invoice header, post it again, replace its lines, then write a voucher header with a
' sales line and a buyer line. Only BT_post_Click also posts payments and moves stock.
' Button5_Click loads every stored invoice into the form controls one at a time and calls
' saveinvoiceAuto for each. The cash/credit handlers, payment textboxes and Bt_new_Click keep the
' buyer id, payment fields and totals consistent through calculate_total and findbuyer.
Imports System.Data.OleDb
Imports System.Management
Imports System.Drawing.Printing
Partial Public Class Form_sales
    Inherits System.Windows.Forms.Form

#Region "automaticSave"
    ''' <summary>
    ''' Rebuilds the invoice currently loaded in the form from the controls alone. All payment
    ''' amounts are posted as zero, and stock and IMEI state are not touched, so only the header,
    ''' lines, last sales price and the two voucher lines are rewritten.
    ''' </summary>
    Sub saveinvoiceAuto()


        ' The existing header for this voucher number and type 2 is removed first, so
        ' PostNewInvoice can insert it again under the same number.
        Class_invoices.DeleteInvoice_header(Integer.Parse(tx_voucherNo.Text), 2, 0)
        ' ako pak tiladay krawakay  da xay amana wk (posby expenses 

        If Class_invoices.PostNewInvoice(Integer.Parse(tx_voucherNo.Text), _
                           "", Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), _
                           2, DateTimePicker1.Value, "", _
                                 tx_invoiceno.Text.ToString, _
                                 "", _
                                 tx_comments.Text.ToString, _
                                 Integer.Parse(tx_buyerID.Text), _
            Tx_deliveryAddress.Text, Integer.Parse(tx_salesperson_id.Text), "", "", Decimal.Parse(tx_taxAmount.Text), _
            Decimal.Parse(Tx_extra.Text), Decimal.Parse(tx_discount.Text), "", Decimal.Zero, Decimal.Zero, Decimal.Zero, _
                                 "", "", 0, 0, "", "", "", 0, Decimal.Zero) = True Then


            'alary awayay dekem hamukat awayay bkem tenya delete wa post akem


            'delete all child rows to insert the new ones
            Class_invoices.DeleteInvoice_rows(tx_voucherNo.Text, 2)
            '------------ add grid to list
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                ' A Nothing cell converts to 0 here, so the next test catches both empty and
                ' blank-id rows, including the grid's trailing new row.
                Dim Pro_id As Integer = DataGridView1.Rows(i).Cells(ItemID_Column.Name).Value
                If Pro_id = Nothing Or Pro_id = 0 Then
                    Continue For

                End If

                ' IMEI is read into a String below, so Nothing and DBNull are both turned into ""
                ' in the cell itself.
                If IsNothing(DataGridView1.Rows(i).Cells(Column_imei.Index).Value) Then
                    DataGridView1.Rows(i).Cells(Column_imei.Index).Value = ""
                End If

                If IsDBNull(DataGridView1.Rows(i).Cells(Column_imei.Index).Value) Then
                    DataGridView1.Rows(i).Cells(Column_imei.Index).Value = ""
                End If

                Dim ImeiCode As String = DataGridView1.Rows(i).Cells(Column_imei.Index).Value
                Dim row_qty As Decimal = DataGridView1.Rows(i).Cells(Qty_Column.Name).Value
                Dim row_price As Decimal = DataGridView1.Rows(i).Cells(Price_Column.Name).Value
                Dim row_FproductNAme As String = Class_center.ItemID_to_FullNameProduct(Pro_id)
                Dim row_serial As String = DataGridView1.Rows(i).Cells(SerialnoDataGridViewTextBoxColumn.Name).Value.ToString()
                ' Only DBNull is checked for the year; the cell is overwritten with 0 so the
                ' Integer conversion below succeeds.
                If IsDBNull(DataGridView1.Rows(i).Cells(itemyear_column.Name).Value) Then
                    DataGridView1.Rows(i).Cells(itemyear_column.Name).Value = 0
                End If
                Dim row_year As Integer = DataGridView1.Rows(i).Cells(itemyear_column.Name).Value

                ' The price code gets the same Nothing and DBNull normalisation as the IMEI, but
                ' defaults to 0 instead of "".
                If IsNothing(DataGridView1.Rows(i).Cells(pricecode_column_main.Name).Value) Then
                    DataGridView1.Rows(i).Cells(pricecode_column_main.Name).Value = 0

                End If

                If IsDBNull(DataGridView1.Rows(i).Cells(pricecode_column_main.Name).Value) Then
                    DataGridView1.Rows(i).Cells(pricecode_column_main.Name).Value = 0

                End If


                Dim row_pricecode As Integer = DataGridView1.Rows(i).Cells(pricecode_column_main.Name).Value
                Dim row_description As String = DataGridView1.Rows(i).Cells(Description_Column.Name).Value.ToString()
                Dim row_storeID As Integer = DataGridView1.Rows(i).Cells(StoreID_Column.Index).Value
                ' The loop index i is passed twice, as the row number and a second ordering value,
                ' so stored lines keep the grid order.
                Class_invoices.PostNewInvoice_rows(DateTimePicker1.Value, tx_voucherNo.Text, 2, tx_voucherNo.Text, _
                                      i, Pro_id, row_qty, row_price, row_FproductNAme, row_serial, row_year, _
                                      Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), ImeiCode, row_description, row_pricecode, False, _
                                      i, Now, Now, 0, row_storeID, Nothing)
                'recalculate last sales price on products
                Class_invoices.LastSalesofItem(Pro_id, row_price)

            Next

            '-----------------------------------------Insert dinsert For Vouchers
            If Class_vouchers.insertvouchersHeader(tx_voucherNo.Text, tx_voucherNo.Text, tx_invoiceno.Text, False, _
                          DateTimePicker1.Value.Date, Now.Date, 1, tx_comments.Text, 2, 1, 1, 125478, "", 0, 0, 0, 0, 0, 0, 0, 0, 0) = True Then

                'dabe voucher so 1) keshefi salas   2) keshefi khwary  3)kardnawa la stock
                '1) keshefi salas halesken bo saf sales naral
                'dabe kemtrin rez
                Class_vouchers.insertvouchersdetails(1, 1, 40, "Sales", tx_comments.Text, Decimal.Zero, _
                                CDec(Tx_Total.Text), 1, _
                                Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), Decimal.Zero, ComboBox1.SelectedItem, tx_voucherNo.Text _
                                , DateTimePicker1.Value.Date, 1, "", 2, Decimal.Zero, CDec(Tx_Total.Text))
                '2) keshefi Khwara halesken bo haman saf py daynre, ka kalawa hatwata hazmar
                'bo saf drawaka
                Class_vouchers.insertvouchersdetails(1, 1, tx_buyerID.Text, ComboBox_buyers.Text.Trim, tx_comments.Text,
                     CDec(Tx_Total.Text), Decimal.Zero, _
                               1, _
                               Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), Decimal.Zero, ComboBox1.SelectedItem, tx_voucherNo.Text _
                                   , DateTimePicker1.Value.Date, 1, "", 2, CDec(Tx_Total.Text), Decimal.Zero)


            End If
        End If


    End Sub
#End Region

#Region "FillInvoice when Opening"
    ''' <summary>
    ''' Re-posts every stored invoice through saveinvoiceAuto by loading each one into the form
    ''' controls in turn. The form ends up showing the last invoice processed.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The adapter connection is closed and pointed at Class_center.ActiveDBConnection before
        ' filling, so the fill reads the currently active database.
        Me.Invoice_headerTableAdapter.Connection.Close()
        Me.Invoice_headerTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.Invoice_headerTableAdapter.Connection.Open()
        Me.Invoice_headerTableAdapter.ClearBeforeFill = True
        Me.Invoice_headerTableAdapter.FillOnlyInvoices(Me.DataSet_invoice.Invoice_header)
        Me.Invoice_headerTableAdapter.Connection.Close()

        ' Sorting by id makes invoices re-post in id order, because the loop walks DataGridView2
        ' by row index.
        InvoiceheaderBindingSource.Sort = "id"

        DataGridView2.Refresh()
        ' The textbox holds the last row index, not a count. The For loop below converts that text
        ' back to an Integer as its upper bound.
        TextBox_repost.Text = DataGridView2.Rows.Count - 1
        Label_nochagneCurrency.Visible = True
        ' On each pass, the progress label shows the current index against the last index, for
        ' example "Invoice no: 3 from 120".
        For i As Integer = 0 To TextBox_repost.Text
            Label_nochagneCurrency.Text = "Invoice no: " & i.ToString() & " from " & TextBox_repost.Text.ToString()


            ' saveinvoiceAuto reads everything from the form controls, so each field it uses must
            ' be set for row i before it is called.
            tx_voucherNo.Text = DataGridView2.Rows(i).Cells(Id_Column_invoice_lists.Name).Value

            ' Buyer and salesperson ids go into the textboxes that saveinvoiceAuto parses with
            ' Integer.Parse, so these cells need numeric values.
            tx_buyerID.Text = DataGridView2.Rows(i).Cells(ClientID_Column_invoice_lists.Name).Value
            tx_salesperson_id.Text = DataGridView2.Rows(i).Cells(SalesPersonID_Column_invoice_lists.Name).Value

            tx_comments.Text = DataGridView2.Rows(i).Cells(Description_Column_invoice_lists.Name).Value.ToString()


            Dim row_date_ As String = DataGridView2.Rows(i).Cells(Fdate_Column_invoice_lists.Name).Value.ToString()


            ' The buyer's name, address, phone and delivery address are looked up from the account
            ' id. The delivery address is what saveinvoiceAuto posts.
            ComboBox_buyers.Text = Class_center.IDtoaccName(tx_buyerID.Text)
            Tx_Buyer_address.Text = Class_center.ClientAccountID2address(tx_buyerID.Text)
            Tx_Buyer_phone.Text = Class_center.ClientAccountID2tel(tx_buyerID.Text)
            Tx_deliveryAddress.Text = Class_center.ClientAccountID2DeliveryAddress(tx_buyerID.Text)


            tx_invoiceno.Text = DataGridView2.Rows(i).Cells(Invno_Column_invoice_lists.Name).Value.ToString()


            ' Extra amount and date come from lookups by invoice id, not from the grid row.
            Tx_extra.Text = Class_center.invID2ExtraAmount(tx_voucherNo.Text)
            DateTimePicker1.Value = Class_center.invID2date(tx_voucherNo.Text)
            Me.Invoice_detailsTableAdapter.ClearBeforeFill = True
            ' Filling invoice_details by this invoice id puts its lines into DataGridView1, and
            ' saveinvoiceAuto reads those lines back.
            Me.Invoice_detailsTableAdapter.FillByInvoiceID(Me.DataSet_invoice.invoice_details, tx_voucherNo.Text)

            ' Totals are recalculated once after the lines load and again after the discount is
            ' loaded, so Tx_Total includes the discount when saveinvoiceAuto uses it.
            tx_taxAmountPercent.Text = 0
            Call calculate_total()
            DataGridView1.Refresh()

            BT_Print.Enabled = False

            Call calculate_total()
            tx_discount.Text = Class_center.invID2DiscountAmount(tx_voucherNo.Text)

            Call calculate_total()

            ' A row with no currency gets 3 written into the grid cell, so the symbol lookup below
            ' always receives a number.
            If IsDBNull(DataGridView2.Rows(i).Cells(CurrencyID_Column_invoice_lists.Name).Value) Then
                DataGridView2.Rows(i).Cells(CurrencyID_Column_invoice_lists.Name).Value = 3
            End If
            Dim thisDollarSymbol As String = Class_center.id2CurrencySymbol(DataGridView2.Rows(i).Cells(CurrencyID_Column_invoice_lists.Name).Value)
            ComboBox1.Text = thisDollarSymbol

            ' The loop runs on the UI thread, so repainting before and after each save is what
            ' makes the progress label visible.
            Me.Refresh()
            saveinvoiceAuto()
            Me.Refresh()
        Next

    End Sub
#End Region

#Region "salesperson"
    ''' <summary>
    ''' Enter (character 13) in the salesperson box moves on. A cash invoice goes straight to
    ''' Button2_Click, and a credit invoice moves focus to the buyer list.
    ''' </summary>
    Private Sub tx_salesperson_id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx_salesperson_id.KeyPress
        If e.KeyChar = Chr(13) Then
            If RadioButton_cashInvoice.Checked = True Then
                Call Button2_Click(sender, e)
            Else
                ComboBox_buyers.Focus()
            End If


        End If
    End Sub

    Private Sub tx_salesperson_id_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_salesperson_id.TextChanged

        ' The name is looked up only for numeric text, so partial or blank input clears the name
        ' instead of querying.
        If IsNumeric(tx_salesperson_id.Text) Then
            Tx_SalesPersonName.Text = Class_center.ID2Salesperson(tx_salesperson_id.Text)
        Else
            Tx_SalesPersonName.Text = ""
        End If
    End Sub
#End Region


    Private Sub tx_taxAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_taxAmount.TextChanged
        Try


            ' FormatCurrency formats with the current culture. Non-numeric text throws and is
            ' caught, which leaves the display blank instead of stopping the handler.
            tx_taxAmount_text.Text = FormatCurrency(tx_taxAmount.Text)
        Catch ex As Exception
            tx_taxAmount_text.Text = ""
        End Try

        tx_taxAmount_text.Refresh()
    End Sub

    Private Sub RadioButton_cashInvoice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_cashInvoice.CheckedChanged
        Call credit_or_cash()
    End Sub

    Private Sub RadioButton_CreditInvoice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_CreditInvoice.CheckedChanged
        Call credit_or_cash()
    End Sub
    ''' <summary>
    ''' Shared by both radio buttons' CheckedChanged handlers, so one routine drives the buyer
    ''' panel, payment tabs and label for either choice.
    ''' </summary>
    Sub credit_or_cash()
        ' The designer checks the credit button before the form's boxes hold numbers.
        If Not IsHandleCreated Then Exit Sub
        If RadioButton_cashInvoice.Checked = True Then
            RadioButton_CreditInvoice.Checked = False
            ' A cash invoice always carries buyer id 72001; BT_post_Click relies on this id being
            ' non-zero to pass its buyer check.
            tx_buyerID.Text = 72001
            GroupBox_buyerInfo.Visible = False
            GroupBox_buyerInfo.Refresh()
            TabControl_payments.Visible = False
            Label_payment.Text = "Customer paid Cash for this invoice"
            Label_payment.Refresh()

        Else
            RadioButton_CreditInvoice.Checked = True
            ' Switching to credit resets the buyer to 0 only when it still holds the cash id, so a
            ' buyer already chosen is kept.
            If tx_buyerID.Text = 72001 Then
                tx_buyerID.Text = 0

            End If
            GroupBox_buyerInfo.Visible = True
            GroupBox_buyerInfo.Refresh()
            TabControl_payments.Visible = True
            Label_payment.Text = "Payments by Customer:"
            Label_payment.Refresh()
        End If
        ' findbuyer runs last, after the buyer id has been set for the chosen mode.
        Call findbuyer()
    End Sub

    Private Sub Tx_AmountCash_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx_AmountCash.TextChanged
        ' Non-numeric or empty text becomes 0, and SelectAll makes the next keystroke replace it.
        ' Assigning 0 raises this handler again, which recalculates, and the outer call then
        ' recalculates once more.
        If Not IsNumeric(Tx_AmountCash.Text) Then
            Tx_AmountCash.Text = 0
            Tx_AmountCash.SelectAll()
        End If
        ' The text is never empty here, because of the reset above. Text ending in "." (for
        ' example "12.") skips the recalculation until the next digit is typed.
        If Tx_AmountCash.Text.Last = "." Then
            Exit Sub
        End If
        Call calculate_total()
    End Sub

    Private Sub Tx_ATMAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx_ATMAmount.TextChanged
        ' Same rule as the cash amount: non-numeric text becomes a selected 0, and a trailing "."
        ' defers calculate_total.
        If Not IsNumeric(Tx_ATMAmount.Text) Then
            Tx_ATMAmount.Text = 0
            Tx_ATMAmount.SelectAll()
        End If
        If Tx_ATMAmount.Text.Last = "." Then
            Exit Sub
        End If
        Call calculate_total()
    End Sub

    Private Sub Tx_AmountPaidCheque_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx_AmountPaidCheque.TextChanged
        ' Same rule as the cash amount, applied to the cheque amount.
        If Not IsNumeric(Tx_AmountPaidCheque.Text) Then
            Tx_AmountPaidCheque.Text = 0
            Tx_AmountPaidCheque.SelectAll()
        End If
        If Tx_AmountPaidCheque.Text.Last = "." Then
            Exit Sub
        End If
        Call calculate_total()
    End Sub

    Private Sub TabControl_payments_TabIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl_payments.SelectedIndexChanged
        ' On the second payment tab, an empty card-holder name is prefilled with the buyer's name.
        ' A name already typed is left unchanged.
        If TabControl_payments.SelectedIndex = 1 Then
            If Tx_card_name.Text.Trim.Length = 0 Then
                Tx_card_name.Text = ComboBox_buyers.Text
            End If

        End If
    End Sub
    ''' <summary>
    ''' Zeroes the totals and the cash and cheque amounts, and resets the card-terminal account to
    ''' 0. Tx_ATMAmount is not among them; Bt_new_Click zeroes it separately.
    ''' </summary>
    Sub cleanpayment()

        Tx_Total_paid.Text = 0
        Tx_Total_net_to_pay.Text = 0
        Tx_Total_net_to_pay.Refresh()
        Tx_AmountCash.Text = 0
        Tx_AmountPaidCheque.Text = 0
        Tx_bank_account_debit_pos.Text = 0

    End Sub

    ''' <summary>
    ''' Unlike credit_or_cash, this also locks or unlocks the buyer fields. A cash invoice gets the
    ''' fixed buyer with its fields disabled; a credit invoice starts with buyer 0 and editable
    ''' fields.
    ''' </summary>
    Sub credit_cash_select()
        If RadioButton_cashInvoice.Checked = True Then
            tx_buyerID.Text = 72001
            tx_buyerID.Enabled = False
            Call findbuyer()
            ComboBox_buyers.Enabled = False
            Tx_Buyer_address.Enabled = False
            Tx_Buyer_phone.Enabled = False
            Tx_deliveryAddress.Enabled = False
        End If
        If RadioButton_CreditInvoice.Checked = True Then
            tx_buyerID.Text = 0
            tx_buyerID.Enabled = True
            Call findbuyer()
            ComboBox_buyers.Enabled = True
            Tx_Buyer_address.Enabled = True
            Tx_Buyer_phone.Enabled = True
            Tx_deliveryAddress.Enabled = True

        End If

    End Sub
    ''' <summary>
    ''' Saves the invoice on screen as saveinvoiceAuto does (header, lines, sales voucher), with its
    ''' payments: each of cash, cheque and card debits its account and credits the buyer. A cash
    ''' invoice is paid in full by cash. Sold quantities, IMEIs and purchased units leave the stock,
    ''' after what the invoice's old lines took (when it is saved again) is given back.
    ''' </summary>
    Private Sub BT_post_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_post.Click
        ' The button stays disabled while posting, so a second click cannot post the same voucher
        ' twice. Each path that returns normally enables it again.
        BT_post.Enabled = False
        ' Bad rows are removed before totals are recalculated, so the checks below and the posted
        ' amounts reflect only the rows that are kept.
        RemoveBadRows()
        calculate_total()
        ' For a cash invoice, the whole amount paid goes to cash. Setting the text raises
        ' Tx_AmountCash_TextChanged, which recalculates totals again.
        If RadioButton_cashInvoice.Checked Then Tx_AmountCash.Text = Tx_Total_paid.Text
        If Tx_subTotal.Text = 0 Then
            MsgBox("Minimum one item should be entered in Invoice")
            AddRow()
        ElseIf tx_buyerID.Text = 0 Or Tx_Total.Text = 0 Then
            If tx_buyerID.Text = 0 Then
                MsgBox("Who is the buyer of this invoice?")
                tx_buyerID.SelectAll()
                tx_buyerID.Focus()
            End If
            If Tx_Total.Text = 0 Then
                MsgBox("Minimum one item should be entered in Invoice")
                DataGridView1.Focus()
            End If
        Else
            Dim userid As Integer = Class_users.Talvovio_userid
            Dim _curr As Integer = Class_center.CurrencySymbol2id(ComboBox1.SelectedItem)
            ' Contact details are written back only when the typed buyer name resolves to an
            ' account (NameToIDAccounts returns more than -1).
            If Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim) > -1 Then
                Class_clients.Update_Client_tel_mobile(tx_buyerID.Text, Tx_Buyer_phone.Text, Tx_Buyer_address.Text, Tx_deliveryAddress.Text)
            End If
            ' A cash account of 0 is replaced with 10100 before any amount is posted against it.
            If tx_CashID.Text = 0 Then tx_CashID.Text = 10100
            ' When no card-terminal account is set, the POS list selection handler is run before
            ' the card amount is posted.
            If Tx_bank_account_debit_pos.Text = 0 Then ComboBox_posList_SelectedIndexChanged(sender, e)

            Class_invoices.DeleteInvoice_header(Integer.Parse(tx_voucherNo.Text), Class_vouchers.VoucherType_invoice, 0)
            If Class_invoices.PostNewInvoice(Integer.Parse(tx_voucherNo.Text), "", _curr, Class_vouchers.VoucherType_invoice, DateTimePicker1.Value, "", tx_invoiceno.Text, Tx_purchaseOrderNo.Text, tx_comments.Text, Integer.Parse(tx_buyerID.Text), Tx_deliveryAddress.Text, Val(tx_salesperson_id.Text), "", "", Decimal.Parse(tx_taxAmount.Text), Decimal.Parse(Tx_extra.Text), Decimal.Parse(tx_discount.Text), Tx_purchaseOrderNo.Text, Decimal.Parse(Tx_AmountCash.Text), Decimal.Parse(Tx_AmountPaidCheque.Text), Decimal.Parse(Tx_ATMAmount.Text), ComboBox_cardType.Text, Tx_card_name.Text, 0, Integer.Parse(tx_CashID.Text), Tx_bankOfCheque.Text, Tx_BankAccountOfCheque.Text, Tx_SNOfCheque.Text, 0, Decimal.Parse(Tx_subTotal_digit.Text)) Then
                ' The old lines are put back into stock before they are deleted, because
                ' Invoice_rows_BackToStock is given only the voucher number and type to find them.
                Class_center.Invoice_rows_BackToStock(tx_voucherNo.Text, Class_vouchers.VoucherType_invoice)
                Class_invoices.DeleteInvoice_rows(tx_voucherNo.Text, Class_vouchers.VoucherType_invoice)
                For i As Integer = 0 To DataGridView1.Rows.Count - 1
                    Dim r As DataGridViewRow = DataGridView1.Rows(i)
                    Dim Pro_id As Integer = r.Cells(ItemID_Column.Name).Value
                    ' Rows without an item id are skipped, so they post nothing and change no
                    ' stock.
                    If Pro_id = 0 Then Continue For
                    Dim row_qty As Decimal = r.Cells(Qty_Column.Name).Value
                    Dim row_price As Decimal = r.Cells(Price_Column.Name).Value
                    ' Empty year, price code, uid and service dates are stored as 0 or today.
                    Class_invoices.PostNewInvoice_rows(DateTimePicker1.Value, tx_voucherNo.Text, Class_vouchers.VoucherType_invoice, tx_voucherNo.Text, i, Pro_id, row_qty, row_price, _
                        Class_center.ItemID_to_FullNameProduct(Pro_id), Convert.ToString(r.Cells(SerialnoDataGridViewTextBoxColumn.Name).Value), Val(Convert.ToString(r.Cells(itemyear_column.Name).Value)), _curr, _
                        Convert.ToString(r.Cells(Column_imei.Index).Value), Convert.ToString(r.Cells(Description_Column.Name).Value), Val(Convert.ToString(r.Cells(pricecode_column_main.Name).Value)), False, i, _
                        IIf(IsDBNull(r.Cells(SFromDate.Name).Value), Now, r.Cells(SFromDate.Name).Value), IIf(IsDBNull(r.Cells(SToDate.Name).Value), Now, r.Cells(SToDate.Name).Value), _
                        Val(Convert.ToString(r.Cells(uid_columns.Name).Value)), r.Cells(StoreID_Column.Index).Value, Nothing)
                    ' Each kept row marks its IMEI and uid as sold and records its price as the
                    ' item's last sales price.
                    Class_center.IMEI_Sold(Convert.ToString(r.Cells(Column_imei.Index).Value), tx_invoiceno.Text, tx_voucherNo.Text, row_price)
                    Class_center.UID_Sold(Val(Convert.ToString(r.Cells(uid_columns.Name).Value)))
                    Class_invoices.LastSalesofItem(Pro_id, row_price)
                    ' Stock is reduced by reading the current quantity and writing it back minus
                    ' the row quantity. With 10 on hand, two rows of 3 and 2 for the same item
                    ' give 10 to 7, then 7 to 5.
                    Class_center.ItemID_UpdateQtyOnHand(Pro_id, Class_center.ItemID_to_QtyOnHand(Pro_id) - row_qty)
                Next

                ' The voucher always balances. With a total of 100 paid by 60 cash and 40 card,
                ' the sales account is credited 100 and the buyer debited 100. Cash is then
                ' debited 60 and card 40, each with a matching buyer credit; the zero cheque posts
                ' nothing, so the buyer nets to 0.
                If Class_vouchers.insertvouchersHeader(tx_voucherNo.Text, tx_voucherNo.Text, tx_invoiceno.Text, False, DateTimePicker1.Value.Date, Now.Date, userid, tx_comments.Text, Class_vouchers.VoucherType_invoice, 1, _curr, 1, "", 0, 0, 0, 0, 0, 0, 0, 0, 0) Then
                    Class_vouchers.insertvouchersdetails(tx_voucherNo.Text, 1, 40, "Sales", tx_comments.Text, 0, Tx_Total.Text, 1, _curr, 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, userid, "", Class_vouchers.VoucherType_invoice, 0, Tx_Total.Text)
                    Class_vouchers.insertvouchersdetails(tx_voucherNo.Text, 2, tx_buyerID.Text, ComboBox_buyers.Text.Trim, tx_comments.Text, Tx_Total.Text, 0, 1, _curr, 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, userid, "", Class_vouchers.VoucherType_invoice, Tx_Total.Text, 0)
                    post_payment(tx_CashID.Text, Tx_AmountCash.Text, "Cash", userid)
                    post_payment(Tx_bank_account_debit_cheque.Text, Tx_AmountPaidCheque.Text, "Cheque", userid)
                    post_payment(Tx_bank_account_debit_pos.Text, Tx_ATMAmount.Text, "Card", userid)
                Else
                    ' If the voucher header fails, the invoice rows and stock changes above stay
                    ' in place; only the button is enabled again before returning.
                    MsgBox("Voucher no:" & tx_voucherNo.Text & " has not been posted !!!")
                    BT_post.Enabled = True
                    Exit Sub
                End If

                MsgBox("Invoice has been saved")
                If CheckBox_printAfterSave.Checked Then BT_Print_Click(sender, e)
                ' After a successful save, the form is reset for the next invoice, with optional
                ' printing first.
                Bt_new_Click(sender, e)
            Else
                MsgBox("Invoice ID:" + tx_voucherNo.Text + " has not been saved!")
            End If
        End If
        BT_post.Enabled = True
    End Sub

    ''' <summary>Posts one payment of the invoice on screen: _debitacc is debited and the buyer credited by _amount (nothing when 0).</summary>
    Sub post_payment(ByVal _debitacc As Integer, ByVal _amount As Decimal, ByVal _how As String, ByVal _userid As Integer)
        ' Zero and negative amounts post nothing, so unused payment methods add no lines.
        If _amount <= 0 Then Exit Sub
        Dim _curr As Integer = Class_center.CurrencySymbol2id(ComboBox1.SelectedItem)
        ' Both lines use the same amount, one as a debit to _debitacc and one as a credit to the
        ' buyer, so each payment balances on its own.
        Class_vouchers.insertvouchersdetails(tx_voucherNo.Text, 1, _debitacc, Class_center.IDtoaccName(_debitacc), _how + " Receipt for Invoice no:" + tx_voucherNo.Text, _amount, 0, 1, _curr, 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, _userid, "", Class_vouchers.VoucherType_invoice, _amount, 0)
        Class_vouchers.insertvouchersdetails(tx_voucherNo.Text, 2, tx_buyerID.Text, Class_center.IDtoaccName(tx_buyerID.Text), _how + " payment for Invoice no:" + tx_voucherNo.Text, 0, _amount, 1, _curr, 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, _userid, "", Class_vouchers.VoucherType_invoice, 0, _amount)
    End Sub

    Private Sub Bt_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_new.Click

        DateTimePicker2.Visible = False
        DateTimePicker3.Visible = False


#Region "check diffrent situatuions before new inovice"
        ' The currency list is filled only when the combo is blank, so the chosen currency carries
        ' over between invoices.
        If ComboBox1.Text.Trim = "" Then Call combo_currency_arange()
        cleanpayment()

        Call credit_cash_select()

        'check if printing device dosent exist then remove selection
        'checks a print device is avilable or not

        If PrinterSettings.InstalledPrinters.Count = 0 Then


            ' Without any installed printer, print-after-save is turned off.
            CheckBox_printAfterSave.Checked = False
        End If
        '----------------- checking if trial version amnd past 10 invoices
        If MDIParent1.ispad = False And Class_center.LastIDforSalesInvoice > 10 Then
            ' This check exits before any field is reset, so the form still shows the previous
            ' invoice.
            MsgBox("Your trial version has been expired, Please register it to use it unlimited")
            Form_buy.ShowDialog()
            Exit Sub

        End If
        '--------------------------

        If IsDBNull(tx_CashID.Text) Or tx_CashID.Text = 0 Then
            ' A cash account of 0 becomes 10000, and its name is looked up for display.
            tx_CashID.Text = 10000

            Tx_CashAccountName.Text = Class_center.IDtoaccName(tx_CashID.Text)
        End If
        '------------

        DateTimePicker1.Value = Today.Date
        tx_discount.Text = 0

        tx_taxAmount.Text = 0
        tx_taxAmountPercent.Text = Class_center.ActiveProfile_to_SalesTaxAmount()


        ComboBox1.Enabled = True
        Label_nochagneCurrency.Visible = False


        ' The voucher number comes from LastIDforJournalEntry, and the invoice number is "INV-"
        ' followed by LastIDforinvoice, for example "INV-57".
        tx_voucherNo.Text = Class_center.LastIDforJournalEntry()

        tx_invoiceno.Text = "INV-" & Class_center.LastIDforinvoice().ToString()

        Me.Invoice_detailsTableAdapter.Connection.Close()
        Me.Invoice_detailsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.Invoice_detailsTableAdapter.Connection.Open()
        ' The detail grid is refilled for the new voucher number and type, so it shows only lines
        ' stored under that number.
        Me.Invoice_detailsTableAdapter.FillByVoucherType(Me.DataSet_invoice.invoice_details, tx_voucherNo.Text, Class_vouchers.VoucherType_invoice)
        Me.Invoice_detailsTableAdapter.Connection.Close()

        Try
            ' Non-numeric text makes the comparison with 0 throw. The Catch gives the same default
            ' salesperson 1 as an empty id.
            If tx_salesperson_id.Text = 0 Then
                tx_salesperson_id.Text = 1

            End If
        Catch ex As Exception
            tx_salesperson_id.Text = 1

        End Try


        Tx_deliveryAddress.Text = ""
        Tx_Buyer_address.Text = ""
        Tx_Buyer_phone.Text = ""
        ComboBox_buyers.Text = ""

        'defaults
        tx_buyerID.Text = 0


        Tx_AmountCash.Text = 0
        Tx_AmountPaidCheque.Text = 0
        Tx_ATMAmount.Text = 0

        ' calculate_total runs before cleanpayment, so the payment fields it fills are zeroed
        ' again afterwards.
        Call calculate_total()
        Call cleanpayment()

        Tx_Total_net_to_pay.Text = 0
        Tx_Total_remained.Text = 0
        Tx_subTotal_digit.Text = 0
        Tx_Total_net_to_pay.Refresh()
        '----------------rewrite statues of payments

        Label_payment.Text = "Payments by Customer:"
        Label_payment.Refresh()

        tx_comments.Text = ""
        ' The buyer id set to 0 above is replaced here by the current mode: the fixed cash buyer
        ' for cash, or 0 for credit.
        If RadioButton_cashInvoice.Checked Then
            tx_buyerID.Text = 72001
        Else
            tx_buyerID.Text = 0
        End If

        ' findbuyer runs last, so the buyer fields match the final buyer id.
        Call findbuyer()
        '-------------------------------

#End Region

        ' The print button is hidden for a new unsaved invoice, and focus goes to the date as the
        ' first field to fill.
        BT_Print.Visible = False
        DateTimePicker1.Focus()
    End Sub
End Class
