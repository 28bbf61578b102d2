' Posts a purchase voucher entered in this form and manages the list of saved purchases. Posting
' checks the totals and the buyer, creates or updates the buyer's account, and replaces the
' invoice header, rows, serials and price codes. It then raises stock on hand and label counts,
' and writes a voucher header with balanced debit and credit lines for the purchase and for each
' payment method. The list grid's column clicks delete, print, show images, or load a purchase
' back for editing. Editing sets CheckBox_update, which the next post reads to choose between a
' new purchase ID and the existing one. The remaining handlers move focus on Enter, recompute
' totals when an amount box is left, and apply the chosen currency symbol to the thread culture.
Imports System.Drawing.Printing

Partial Public Class Form_purchase_new01
    Inherits System.Windows.Forms.Form

    Private Sub BT_post_Click(sender As Object, e As EventArgs) Handles BT_post.Click

        ' A blank cash amount becomes "0" so that Decimal.Parse and the "> 0" payment test further
        ' down can convert it.
        If String.IsNullOrWhiteSpace(tx_cash_payment.Text) Then
            tx_cash_payment.Text = 0
        End If
        ' The button stays disabled while posting runs, which blocks a second click from posting
        ' twice; every path that returns turns it back on.
        BT_post.Enabled = False
        RemoveBadRows()

        ' Totals are recomputed after RemoveBadRows, so the checks below see the grid as that call
        ' leaves it.
        Calculate_total()
        ' The comparison converts the text to a number, so a subtotal displayed as "0.00" counts
        ' as zero and is rejected like "0".
        If Tx_subTotal.Text = 0 Then
            MsgBox("Minimum one item should be entered in purchase")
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

            ' The user ID is read once and stamped on the voucher header and on every detail line
            ' of this post.
            Dim userid As Integer = Talvovio_userid

            ' A result of -1 means the buyer's name is unknown. A client and an account are then
            ' created under the ID in tx_buyerID, which the name handler filled from
            ' LastIDforAccounts. A known buyer only gets phone and addresses refreshed.
            If NameToIDAccounts(ComboBox_buyers.Text.Trim) = -1 Then
                save_CLient(20000, 1, 0, tx_buyerID.Text, ComboBox_buyers.Text.Trim, "", "", False, False, 0, "", Tx_Buyer_phone.Text, "", "", "", "", "", Tx_Buyer_address.Text, "", "", "", "", Tx_deliveryAddress.Text, "", Nothing, 0, "")
                AddAccounts(tx_buyerID.Text, ComboBox_buyers.Text.Trim, 20000, 2, 1, "", Type_details_account_customer, False)
            Else
                Class_clients.Update_Client_tel_mobile(tx_buyerID.Text, Tx_Buyer_phone.Text, Tx_Buyer_address.Text, Tx_deliveryAddress.Text)
            End If
            'clean old data 

            Dim rndran As New Random
            ' Random.Next excludes its upper bound, so the value is a seven-digit number from
            ' 1000000 to 9999998.
            Dim newrano As Integer = rndran.Next(1000000, 9999999)

            ' The existing header for this voucher number is removed before PostNewInvoice inserts
            ' it again, so an edited purchase is replaced rather than duplicated. The same random
            ' number is kept for Recover_Invoice_header if posting fails.
            DeleteInvoice_header(Integer.Parse(tx_voucherNo.Text), VoucherType_purchase, newrano)


            ' A second, separate random number is drawn and passed only to PostNewInvoice.
            Dim newrano2 As Integer = rndran.Next(1000000, 9999999)
            Dim postedsucess As Boolean = False

            ' Without a selected POS entry the combo text becomes "0", so Integer.Parse in the
            ' call below succeeds.
            If ComboBox_posList.SelectedIndex = -1 Then
                ComboBox_posList.Text = 0
            End If


            ' A cash account ID of 0 falls back to account 10100, which the cash payment lines
            ' later credit.
            If tx_CashID.Text = 0 Then
                tx_CashID.Text = 10100
            End If

            ' Any exception in the parsing or in PostNewInvoice is caught and only clears
            ' postedsucess. For example, a non-numeric tax amount makes Decimal.Parse throw, and
            ' the header recovery branch runs.
            Try
                PostNewInvoice(tx_voucherNo.Text, "", Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), VoucherType_purchase, DateTimePicker1.Value, "", tx_invoiceno.Text.ToString, Tx_purchaseOrderNo.Text.ToString, tx_comments.Text.ToString, Integer.Parse(tx_buyerID.Text), Tx_deliveryAddress.Text, Integer.Parse(tx_salesperson_id.Text), "", "", Decimal.Parse(tx_taxAmount.Text), Decimal.Parse(Tx_extra.Text), Decimal.Parse(tx_discount.Text), Tx_purchaseOrderNo.Text.ToString, Decimal.Parse(tx_cash_payment.Text), Decimal.Parse(tx_cheque_payment.Text), Decimal.Parse(tx_ATM_payment.Text), ComboBox_cardType.Text, Tx_card_name.Text, Integer.Parse(ComboBox_posList.Text), Integer.Parse(tx_CashID.Text), Tx_bankOfCheque.Text, Tx_BankAccountOfCheque.Text, Tx_SNOfCheque.Text, newrano2, Decimal.Parse(Tx_subTotal_digit.Text))
                postedsucess = True

            Catch ex As Exception
                postedsucess = False
            End Try

            If (postedsucess) Then
                ' Old rows and serials for this voucher are deleted before the grid is written
                ' again, so re-posting an edited purchase does not duplicate lines.
                DeleteInvoice_rows(tx_voucherNo.Text, VoucherType_purchase)

                DeleteSerialsofPurchase(tx_invoiceno.Text.Trim)

                ' Every grid row is visited; rows whose item ID converts to 0 or less, including
                ' empty cells, are skipped.
                For i = 0 To (DataGridView1.Rows.Count - 1)
                    Dim currentItem_id As Integer = (DataGridView1.Rows(i).Cells(ItemID_Column.Name).Value)
                    If currentItem_id > 0 Then ' if product selected for entry
                        Dim qty As Decimal = (DataGridView1.Rows(i).Cells(Qty_Column.Name).Value)
                        Dim price As Decimal = (DataGridView1.Rows(i).Cells(Price_Column.Name).Value)
                        ' The line description joins the item's name, brand, model and
                        ' description, separated by single spaces.
                        Dim description As String = Class_center.ItemID_to_name(currentItem_id) + " " + Class_center.ItemID_to_brand(currentItem_id) + " " + Class_center.ItemID_to_model(currentItem_id) + " " + Class_center.ItemID_to_description(currentItem_id)
                        Dim comment As String = DataGridView1.Rows(i).Cells(Serialno_Column.Name).Value.ToString
                        ' A DBNull year is written back into the cell as 0 before it is read into
                        ' an Integer.
                        If IsDBNull(DataGridView1.Rows(i).Cells(itemyear_column_main.Name).Value) Then
                            DataGridView1.Rows(i).Cells(itemyear_column_main.Name).Value = 0
                        End If
                        Dim itemyear As Integer = DataGridView1.Rows(i).Cells(itemyear_column_main.Name).Value

                        Dim pricecode As Integer = 0

                        ' Price codes are handled only when the header form's price-code checkbox
                        ' is ticked; otherwise pricecode stays 0 on the saved row.
                        If Form_invoice_header.CheckBox_activePriceCode.Checked Then

                            If IsNothing(DataGridView1.Rows(i).Cells(pricecode_column.Name).Value) Then
                                DataGridView1.Rows(i).Cells(pricecode_column.Name).Value = 0
                            End If
                            If IsDBNull(DataGridView1.Rows(i).Cells(pricecode_column.Name).Value) Then
                                DataGridView1.Rows(i).Cells(pricecode_column.Name).Value = 0
                            End If

                            If IsDBNull(DataGridView1.Rows(i).Cells(pricecode_column.Name).Value) Then
                                DataGridView1.Rows(i).Cells(pricecode_column.Name).Value = 0

                            End If

                            ' A code below 1 means the row has none yet: a new code is taken from
                            ' LastIDforpricecode and a purchase price-code record is created for
                            ' it. An existing code has its price and quantity updated instead.
                            If DataGridView1.Rows(i).Cells(pricecode_column.Name).Value < 1 Then
                                pricecode = LastIDforpricecode()
                                PostNewpricecode_purchase(pricecode, currentItem_id, qty, tx_voucherNo.Text, 0, price, 0, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), "", True, False, qty)
                            Else
                                pricecode = DataGridView1.Rows(i).Cells(pricecode_column.Name).Value
                                UpdatePricecode_QtyPPrice(pricecode, currentItem_id, price, qty)

                                ' With label printing chosen, printed labels are saved and the
                                ' existing price code is updated again for this item.
                                If CheckBox_pricelabel.Checked Then

                                    Class_barcode.SaveAllprintedLabel()
                                    UpdatePricecode_purchase(pricecode, currentItem_id)

                                End If
                            End If
                        End If

                        ' Nothing and DBNull in the IMEI cell both become an empty string, so
                        ' myimei.Length below can be read and an empty IMEI skips the serial step.
                        If IsNothing(DataGridView1.Rows(i).Cells(imei_Column_main.Index).Value) Then
                            DataGridView1.Rows(i).Cells(imei_Column_main.Index).Value = ""
                        End If
                        If IsDBNull(DataGridView1.Rows(i).Cells(imei_Column_main.Index).Value) Then
                            DataGridView1.Rows(i).Cells(imei_Column_main.Index).Value = ""
                        End If
                        Dim myimei As String = IIf(IsDBNull(DataGridView1.Rows(i).Cells(imei_Column_main.Name).Value), "", DataGridView1.Rows(i).Cells(imei_Column_main.Name).Value)

                        ' The item code stored on the row is taken from the Description column's
                        ' cell.
                        Dim itemcode As String = DataGridView1.Rows(i).Cells(Description_Column.Name).Value.ToString

                        ' A DBNull in the shand cell becomes False before the value is read as the
                        ' row's return flag.
                        If IsDBNull(DataGridView1.Rows(i).Cells(shand.Name).Value) Then
                            DataGridView1.Rows(i).Cells(shand.Name).Value = False
                        End If
                        Dim isretur As Boolean = DataGridView1.Rows(i).Cells(shand.Name).Value

                        Dim storeID As Integer = (DataGridView1.Rows(i).Cells(StoreID_Column.Index).Value)

                        ' The grid index i is passed twice, so each saved row carries its position
                        ' in the grid.
                        Class_invoices.PostNewInvoice_rows(DateTimePicker1.Value.Date, tx_voucherNo.Text, Class_vouchers.VoucherType_purchase, tx_voucherNo.Text, i, currentItem_id, qty, price, description, comment, itemyear, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), myimei, itemcode, pricecode, isretur, i, Now, Now, 0, storeID, Nothing)
                        Dim boxes As Integer = 0
                        ' Labels to print are this quantity plus the labels already pending for
                        ' the item. For example, 5 bought with 3 pending gives 8. The Decimal sum
                        ' is rounded into an Integer, so 2.5 becomes 2 under banker's rounding.
                        boxes = (qty + Class_center.ItemID_to_BLabelToPrint(currentItem_id))


                        Dim total_qty_bought As Decimal
                        ' Stock on hand is read and written back with the bought quantity added:
                        ' 10 on hand plus 4 bought stores 14.
                        total_qty_bought = Class_center.ItemID_to_QtyOnHand(currentItem_id)
                        Class_center.ItemID_UpdateQtyOnHand(currentItem_id, (total_qty_bought + qty))

                        Class_invoices.AddBarcodeLabelToPrint(currentItem_id, boxes)

                        ' For an IMEI, the sales invoice that used it is looked up. soldstatus is
                        ' True when no such invoice exists (ID 0 or less) and False when one does,
                        ' and both invoice numbers are stored with the serial.
                        If myimei.Length > 0 Then
                            Dim soldinvoiceid As Integer = IMEI_SalesInvocieno(myimei)
                            Dim soldinvoicenumber As String = INvID2InvoiceNo(soldinvoiceid)
                            Dim soldstatus As Boolean = False
                            If soldinvoiceid > 0 Then
                                soldstatus = False
                            Else
                                soldstatus = True
                            End If
                            Save_SerialNoforItemID(currentItem_id, "", 1, myimei, "", "", "", currentItem_id, soldstatus, price, 0, 0, soldinvoicenumber, tx_invoiceno.Text.Trim, soldinvoiceid, tx_voucherNo.Text)
                        End If
                        ' The row's price is recorded as the item's latest purchase price.
                        LastPurchaseofItem(currentItem_id, price)
                    End If
                Next

                'insert the accounting entries 

                Dim debitacc As Integer = 0
                Dim creditacc As Integer = 0
                Dim debitaccname As String = ""
                Dim dbamount As Decimal = 0
                Dim facamount As Decimal = 0
                Dim creditpos As Integer = 0
                Dim debitcomment As String = ""
                Dim creditcomment As String = ""
                Dim rowpurchaseID As Integer = 0

                ' CheckBox_update is ticked only by the Edit column of the list. A new post takes
                ' a fresh ID from LastIDforPurchase; an edit reuses the purchase's existing ID.
                If Not CheckBox_update.Checked Then
                    rowpurchaseID = LastIDforPurchase()
                Else
                    rowpurchaseID = PurchaseIDtopurID(tx_voucherNo.Text)
                End If
                ' Detail lines and payments are written only if the voucher header insert succeeds.
                If insertvouchersHeader(tx_voucherNo.Text, tx_voucherNo.Text, tx_invoiceno.Text, False, DateTimePicker1.Value, Today, userid, tx_comments.Text, VoucherType_purchase, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 1, Tx_purchaseOrderNo.Text, 0, 0, rowpurchaseID, 0, 0, 0, 0, 0, 0) Then

                    insertvouchersdetails(tx_voucherNo.Text, 1, 52, "Purchase", tx_comments.Text, Tx_Total.Text, 0, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value, userid, "", VoucherType_purchase, Tx_Total.Text, 0)
                    insertvouchersdetails(tx_voucherNo.Text, 2, tx_buyerID.Text, ComboBox_buyers.Text.Trim, tx_comments.Text, 0, Tx_Total.Text, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value, userid, "", VoucherType_purchase, 0, Tx_Total.Text)
                Else
                    ' If the header fails, the payment lines, printing and form reset are skipped.
                    ' The button is re-enabled here because Exit Sub bypasses the final re-enable.
                    MsgBox("Voucher no:" & tx_voucherNo.Text & " has not been posted !!!")
                    BT_post.Enabled = True
                    Exit Sub
                End If

                ' Each payment method with an amount above zero adds a balanced pair: debit the
                ' buyer, credit the paying account. A cash payment of 100 debits the buyer 100 and
                ' credits the cash account (10100 by default) 100.
                If tx_cash_payment.Text > 0 Then


                    debitacc = tx_buyerID.Text
                    creditacc = tx_CashID.Text

                    dbamount = tx_cash_payment.Text
                    facamount = tx_cash_payment.Text
                    creditpos = VoucherType_purchase
                    debitcomment = "Cash Receipt for Purchase no:" + tx_voucherNo.Text.ToString
                    creditcomment = "Cash payment for Purchase no:" + tx_voucherNo.Text.ToString

                    debitaccname = IDtoaccName(debitacc)

                    insertvouchersdetails(tx_voucherNo.Text, 1, debitacc, debitaccname, debitcomment, dbamount, 0, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, userid, "", creditpos, dbamount, 0)

                    ' debitaccname is reused to hold the credited account's name for the second
                    ' line.
                    debitaccname = IDtoaccName(creditacc)
                    insertvouchersdetails(tx_voucherNo.Text, 2, creditacc, debitaccname, creditcomment, 0, facamount, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, userid, "", creditpos, 0, facamount)
                End If

                ' Cheque payments credit the account typed in Tx_bank_account_debit_cheque. Unlike
                ' cash, a blank cheque amount is not replaced with 0 beforehand.
                If tx_cheque_payment.Text > 0 Then


                    debitacc = tx_buyerID.Text
                    creditacc = (Tx_bank_account_debit_cheque.Text)

                    dbamount = tx_cheque_payment.Text
                    facamount = tx_cheque_payment.Text
                    creditpos = VoucherType_purchase
                    debitcomment = "Cheque Receipt for purchase no:" + tx_voucherNo.Text.ToString
                    creditcomment = "Cheque Payment for purchase no:" + tx_voucherNo.Text.ToString

                    debitaccname = IDtoaccName(debitacc)

                    insertvouchersdetails(tx_voucherNo.Text, 1, debitacc, debitaccname, debitcomment, dbamount, 0, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, userid, "", creditpos, dbamount, 0)

                    debitaccname = IDtoaccName(creditacc)
                    insertvouchersdetails(tx_voucherNo.Text, 2, creditacc, debitaccname, creditcomment, 0, facamount, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, userid, "", creditpos, 0, facamount)

                End If

                ' Card payments credit the account in Tx_bank_account_debit_pos; the entry lines
                ' mirror the cash and cheque pairs.
                If tx_ATM_payment.Text > 0 Then


                    debitacc = tx_buyerID.Text
                    creditacc = (Tx_bank_account_debit_pos.Text)

                    dbamount = tx_ATM_payment.Text
                    facamount = tx_ATM_payment.Text
                    creditpos = VoucherType_purchase
                    debitcomment = "Card Receipt for purchase no:" + tx_voucherNo.Text.ToString
                    creditcomment = "Payment by card for purchase no:" + tx_voucherNo.Text.ToString

                    debitaccname = IDtoaccName(debitacc)

                    insertvouchersdetails(tx_voucherNo.Text, 1, debitacc, debitaccname, debitcomment, dbamount, 0, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, userid, "", creditpos, dbamount, 0)

                    debitaccname = IDtoaccName(creditacc)
                    insertvouchersdetails(tx_voucherNo.Text, 2, creditacc, debitaccname, creditcomment, 0, facamount, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, userid, "", creditpos, 0, facamount)

                End If

                MsgBox("Purchase has been saved")
                If CheckBox_printAfterSave.Checked Then

                    ' The print handler is called directly and does not use its arguments; it
                    ' checks for printers and for the saved voucher itself.
                    BT_Print_Click(e, e)
                End If

                If CheckBox_pricelabel.Checked Then

                    ' The label dialog is modal, so the form is reset only after it closes.
                    Form_labels_priceCodes.ShowDialog()

                End If

                ' The form is reset through the New button's handler, but only after a successful
                ' post.
                Bt_new_Click(sender, e)
            Else ' if invoice header not saved.

                ' The header removed before posting is handed to Recover_Invoice_header with the
                ' same random number that was given to DeleteInvoice_header.
                Recover_Invoice_header(Integer.Parse(tx_voucherNo.Text), VoucherType_purchase, newrano)

                MsgBox("Purchase ID:" + tx_voucherNo.Text.ToString + " has not been updated!, Please contact administrator with CODE:PSAVE01 ")
            End If
        End If

        BT_post.Enabled = True
    End Sub

    ''' <summary>
    ''' Lists all saved purchases. The adapter's connection is closed and reopened with
    ''' ActiveDBConnection so the list reads the currently active database, and it is closed again
    ''' after the fill.
    ''' </summary>
    Private Sub BT_list_Click(sender As Object, e As EventArgs) Handles BT_list.Click

        Me.TX_search_invoice_no.Text = ""
        Me.TX_search_voucher_ID.Text = ""
        BT_post.Enabled = True
        Me.Invoice_headerTableAdapter.Connection.Close()
        Me.Invoice_headerTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Me.Invoice_headerTableAdapter.Connection.Open()

        Me.Invoice_headerTableAdapter.ClearBeforeFill = True

        Me.Invoice_headerTableAdapter.FillOnlyPurchase(Me.DataSet_invoice.Invoice_header)
        Me.Invoice_headerTableAdapter.Connection.Close()

        ' Sorting by date and then ID keeps purchases from the same day in ID order.
        InvoiceheaderBindingSource.Sort = "date, id"
        DataGridView2.Refresh()

        If Me.InvoiceheaderBindingSource.Count > 0 Then
            GroupBox_list.BringToFront()

            GroupBox_list.Left = 0
            GroupBox_list.Top = 0
            GroupBox_list.Visible = True
            DataGridView2.Visible = True
            Dim cid As Integer = 0
            ' Client names are not part of the fill, so each row's account ID is turned into a
            ' name, one lookup per row.
            For i = 0 To DataGridView2.Rows.Count - 1
                cid = DataGridView2.Rows(i).Cells(ClientID_Column_invoice_lists.Name).Value
                DataGridView2.Rows(i).Cells(Column_clientName.Name).Value = IDtoaccName(cid)
            Next

            DataGridView2.Focus()
        Else
            MsgBox("There is no saved purchase !")

        End If
    End Sub

    ''' <summary>
    ''' With no installed printers, print-after-save is unticked so later posts stop trying to
    ''' print. Otherwise the report opens for the current voucher only if it exists, with voucher
    ''' type "1" set here as a literal.
    ''' </summary>
    Private Sub BT_Print_Click(sender As Object, e As EventArgs) Handles BT_Print.Click
        If PrinterSettings.InstalledPrinters.Count = 0 Then
            CheckBox_printAfterSave.Checked = False
            MessageBox.Show("There is no pritner is ready or installed!")
        Else
            If Not invID2Exits(tx_voucherNo.Text) Then
                MessageBox.Show("There is no invoice saved with this voucher number")
            Else
                Form_report_invoice.Tx_invoiceID.Text = tx_voucherNo.Text
                Form_report_invoice.TextBox_voucherTypre.Text = 1

                Form_report_invoice.ShowDialog()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The list's columns, as in Form_sales: Delete (administrators) removes the purchase's header,
    ''' lines and voucher; Print and MD open the report and the images of the purchase; Edit
    ''' (administrators) loads it back into the form, to be saved again as an update.
    ''' </summary>
    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        ' Clicks on the header row (index -1) are ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim purID As Integer = DataGridView2.Rows(e.RowIndex).Cells(Id_Column_invoice_lists.Name).Value
        ' User ID 0 counts as an administrator without a check; Or still calls checkAdminofUser.
        Dim isAdmin As Boolean = Talvovio_userid = 0 Or checkAdminofUser(Talvovio_userid)
        If e.ColumnIndex = Column_delete_list.Index Then
            If Not isAdmin Then
                MsgBox("Only Administrators can delete purchases")
            ElseIf MessageBox.Show("Are you sure to delete purchase no: " & purID.ToString, "Deleting purchase", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                ' The header is deleted with 0 as the third argument, then the rows and the
                ' voucher, and the row is removed from the binding source so the grid updates
                ' without a refill.
                DeleteInvoice_header(purID, VoucherType_purchase, 0)
                DeleteInvoice_rows(purID, VoucherType_purchase)
                Deletevoucher(purID, VoucherType_purchase)
                InvoiceheaderBindingSource.RemoveAt(e.RowIndex)
                DataGridView2.Refresh()
                MessageBox.Show("Purchase no: " & purID.ToString & " has been deleted")
            End If
        End If
        ' Print, images and Edit are separate If blocks tested against the clicked column; only
        ' one column matches a given click.
        If e.ColumnIndex = Column_print.Index Then
            Form_report_invoice.Tx_invoiceID.Text = purID
            Form_report_invoice.TextBox_voucherTypre.Text = VoucherType_purchase
            Form_report_invoice.ShowDialog()
        End If
        If e.ColumnIndex = MD_Column.Index Then
            Form_images.TextBox_invoiceID.Enabled = False
            Form_images.TextBox_vtype.Text = VoucherType_purchase
            Form_images.TextBox_invoiceID.Text = purID
            Form_images.ShowDialog()
        End If
        If e.ColumnIndex = SalesLoad_Column.Index Then
            If Not isAdmin Then
                MsgBox("Only Administrators allowed to edit purchases !")
                Exit Sub
            End If
            ' Ticking CheckBox_update makes the next post reuse this purchase's ID instead of
            ' taking a new one.
            CheckBox_update.Checked = True
            tx_voucherNo.Text = purID
            tx_buyerID.Text = DataGridView2.Rows(e.RowIndex).Cells(ClientID_Column_invoice_lists.Name).Value
            findbuyer()
            tx_comments.Text = DataGridView2.Rows(e.RowIndex).Cells(Description_Column_invoice_lists.Name).Value.ToString
            tx_invoiceno.Text = DataGridView2.Rows(e.RowIndex).Cells(Invno_Column_invoice_lists.Name).Value.ToString
            Tx_extra.Text = invID2ExtraAmount(purID)
            tx_discount.Text = invID2DiscountAmount(purID)
            DateTimePicker1.Value = invID2date(purID)
            Invoice_detailsTableAdapter.ClearBeforeFill = True
            ' The detail grid is refilled from the purchase's saved rows, replacing whatever was
            ' entered.
            Invoice_detailsTableAdapter.FillBypurchaseID(DataSet_invoice.invoice_details, purID)
            GroupBox_list.Visible = False
            BT_Print.Enabled = True
            ' A purchase with no currency is shown in currency 1, which then cannot be changed.
            If IsDBNull(DataGridView2.Rows(e.RowIndex).Cells(CurrencyID_Column_invoice_lists.Name).Value) Then DataGridView2.Rows(e.RowIndex).Cells(CurrencyID_Column_invoice_lists.Name).Value = 1
            ' The currency is locked while editing, so the saved lines keep the currency they were
            ' posted in.
            ComboBox1.Text = id2CurrencySymbol(DataGridView2.Rows(e.RowIndex).Cells(CurrencyID_Column_invoice_lists.Name).Value)
            ComboBox1.Enabled = False
            Label_nochagneCurrency.Visible = True
            ' Totals are recomputed from the reloaded rows, extra and discount.
            calculate_total()
        End If
    End Sub

    ''' <summary>
    ''' Fills buyer details from the name typed. A known name sets the ID, phone, address and
    ''' delivery address. An empty name sets ID 0, which posting rejects. Any other name takes the
    ''' value of LastIDforAccounts, which posting then uses for the new client and account.
    ''' </summary>
    Private Sub Tx_BuyerName_TextChanged(sender As Object, e As EventArgs)

        If (Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim) > -1) Then

            tx_buyerID.Text = Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim)
            Tx_Buyer_phone.Text = AccountID_to_tel(tx_buyerID.Text)
            Tx_Buyer_address.Text = AccountID_to_address(tx_buyerID.Text)
            Tx_deliveryAddress.Text = AccountID_to_DeliveryAddress(tx_buyerID.Text)
        Else
            If ComboBox_buyers.Text.Trim.Trim.Length = 0 Then
                tx_buyerID.Text = 0
            Else
                tx_buyerID.Text = Class_center.LastIDforAccounts
            End If

        End If


    End Sub

    ''' <summary>
    ''' Enter moves focus on to the purchase order number.
    ''' </summary>
    Private Sub DateTimePicker1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DateTimePicker1.KeyPress
        If e.KeyChar = Chr(13) Then
            Tx_purchaseOrderNo.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves into the item grid, adding a first row if the grid is empty so there is a cell
    ''' to type in.
    ''' </summary>
    Private Sub Tx_deliveryAddress_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tx_deliveryAddress.KeyPress
        If e.KeyChar = Chr(13) Then
            If DataGridView1.Rows.Count = 0 Then
                AddRow()

            End If
            DataGridView1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter after the invoice number moves on to the date.
    ''' </summary>
    Private Sub tx_invoiceno_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_invoiceno.KeyPress
        If e.KeyChar = Chr(13) Then
            DateTimePicker1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter after the comments moves on to the buyer selection.
    ''' </summary>
    Private Sub tx_comments_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_comments.KeyPress
        If e.KeyChar = Chr(13) Then
            ComboBox_buyers.Focus()
        End If
    End Sub

    Private Sub Tx_Buyer_phone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tx_Buyer_phone.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Enter moves to the next control in tab order, wrapping around at the end.
            Me.SelectNextControl(sender, True, True, True, True)
        End If
    End Sub

    Private Sub Tx_Buyer_address_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tx_Buyer_address.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.SelectNextControl(sender, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Leaving any amount box recomputes the totals, so the values checked when posting match what
    ''' was typed.
    ''' </summary>
    Private Sub Tx_subTotal_Leave(sender As Object, e As EventArgs) Handles Tx_subTotal.Leave
        Calculate_total()
    End Sub

    Private Sub Tx_extra_Leave(sender As Object, e As EventArgs) Handles Tx_extra.Leave
        Calculate_total()
    End Sub

    Private Sub tx_discount_Leave(sender As Object, e As EventArgs) Handles tx_discount.Leave
        Calculate_total()
    End Sub

    Private Sub tx_taxAmount_Leave(sender As Object, e As EventArgs) Handles tx_taxAmount.Leave
        Calculate_total()
    End Sub

    ''' <summary>
    ''' Hides the purchase list and returns to the entry form.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        GroupBox_list.Visible = False
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Label_selectedCurrency.Text = "Selected currency for this invoice is: " + ComboBox1.SelectedItem.ToString.Trim
        ' CurrentCulture is cloned because the shared instance is read-only. The copy gets the
        ' selected symbol and becomes the thread's format and UI culture, so later currency
        ' formatting on this thread shows that symbol.
        Dim _CurrencyFormat As System.Globalization.CultureInfo = System.Globalization.CultureInfo.CurrentCulture.Clone
        _CurrencyFormat.NumberFormat.CurrencySymbol = ComboBox1.SelectedItem.ToString.Trim
        System.Threading.Thread.CurrentThread.CurrentCulture = _CurrencyFormat
        System.Threading.Thread.CurrentThread.CurrentUICulture = _CurrencyFormat
        Calculate_total()
    End Sub
End Class
