' Records a sales return: the grid of returned items is written as invoice rows of the
' sales-return voucher type, together with price codes and serial numbers, and a journal voucher
' is posted with one debit/credit pair for the return total plus one pair for each nonzero cash,
' cheque or card amount. Bt_new_Click prepares a return by taking the next journal-entry number as
' the voucher number and deriving the "SRTRN-" invoice number from it, and BT_post_Click depends
' on both values. Posting first deletes any header, rows and serials already stored under that
' voucher number, so saving the same number again replaces the earlier data. Choosing a buyer
' fills the buyer id and contact fields, and a typed name with no account gets a client and an
' account created at posting. The currency combo sets the thread culture's currency symbol, and
' calculate_total reruns whenever a total field or the currency changes.
Imports System.Globalization
Imports System.Threading

Partial Public Class Form_salesRetrun
    Inherits System.Windows.Forms.Form

    Private Sub BT_post_Click(sender As Object, e As EventArgs) Handles BT_post.Click
        Dim invoice_type%

        invoice_type = Class_vouchers.VoucherType_SalesReturn

        ' The button stays disabled while posting, which blocks a second click. Every early exit
        ' below, and the end of the method, turns it back on.
        BT_post.Enabled = False
        ' Rows are cleaned and totals recomputed before validating, so the checks below see the
        ' grid as it will be saved.
        RemoveBadRows()
        calculate_total()
        ' The Text is compared with 0 through implicit numeric conversion. Text that is not a
        ' number raises an exception instead of reaching the message.
        If Tx_subTotal.Text = 0 Then
            MsgBox("Minimum one item should be entered in purchase")
            AddRow()
            BT_post.Enabled = True
            Exit Sub
        End If
        ' Or evaluates both sides, so when the buyer and the total are both zero the user gets
        ' both messages. Focus is left on the grid.
        If tx_buyerID.Text = 0 Or Tx_Total.Text = 0 Then
            If tx_buyerID.Text = 0 Then
                MsgBox("Who is the buyer of this invoice?")
                tx_buyerID.SelectAll()
                tx_buyerID.Focus()
            End If
            If Tx_Total.Text = 0 Then
                MsgBox("Minimum one item should be entered in Invoice")
                DataGridView1.Focus()
            End If
            BT_post.Enabled = True
            Exit Sub
        End If


        Dim user_Id = Class_users.Talvovio_userid
        ' A result of -1 means the buyer name has no account. tx_buyerID then holds the new id
        ' that Tx_BuyerName_TextChanged took from LastIDforAccounts, and that id is used for both
        ' the client record and the account. A known buyer only has its phone and addresses
        ' updated.
        If Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim) = -1 Then
            Class_clients.Save_CLient(20000, 1, 0, tx_buyerID.Text, ComboBox_buyers.Text.Trim, "", "", False, False, 0, "", Tx_Buyer_phone.Text, "", "", "", "", "", Tx_Buyer_address.Text, "", "", "", "", Tx_deliveryAddress.Text, "", Nothing, 0, "")
            Class_center.AddAccounts(tx_buyerID.Text, ComboBox_buyers.Text.Trim, 20000, 2, 1, "", Class_vouchers.Type_details_account_customer, False)
        Else
            Class_clients.Update_Client_tel_mobile(tx_buyerID.Text, Tx_Buyer_phone.Text, Tx_Buyer_address.Text, Tx_deliveryAddress.Text)
        End If

        ' The header for this voucher number and type is deleted before PostNewInvoice writes it
        ' again. Re-posting an existing return therefore overwrites it rather than failing on a
        ' duplicate.
        Class_invoices.DeleteInvoice_header(Integer.Parse(tx_voucherNo.Text), Class_vouchers.VoucherType_SalesReturn, 0)
        ' Everything below, including the voucher, is written only when PostNewInvoice returns
        ' True. On False, nothing more is saved and the button is re-enabled at the end.
        If Class_invoices.PostNewInvoice(Integer.Parse(tx_voucherNo.Text), "", Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), invoice_type, DateTimePicker1.Value, "", tx_invoiceno.Text.ToString, "", tx_comments.Text.ToString, Integer.Parse(tx_buyerID.Text), Tx_deliveryAddress.Text, Val(tx_salesperson_id.Text), "", "", Decimal.Parse(tx_taxAmount.Text), Decimal.Parse(Tx_extra.Text), Decimal.Parse(tx_discount.Text), Tx_purchaseOrderNo.Text, tx_cash_payment.Text, tx_cheque_payment.Text, tx_ATM_payment.Text, "", "", 0, 0, "", "", "", 0, 0) Then
            ' Old rows, and old serials keyed by "SRTRN-" plus the voucher number, are cleared so
            ' the loop can write the grid back in full. For voucher 57 the serial key is
            ' "SRTRN-57", the same value Bt_new_Click put into tx_invoiceno.
            Class_invoices.DeleteInvoice_rows(tx_voucherNo.Text, Class_vouchers.VoucherType_SalesReturn)
            Class_vouchers.DeleteSerialsofPurchase("SRTRN-" & tx_voucherNo.Text.ToString.Trim)
            For rr = 0 To DataGridView1.Rows.Count - 1

                ' CInt of an empty cell gives 0. Rows without an item id, including rows whose id
                ' DataGridView1_DataError reset to 0, fail the Item > 0 test and are skipped.
                Dim Item = CInt(DataGridView1.Rows(rr).Cells(ItemID_Column.Name).Value)
                If Item > 0 Then
                    Dim qty_ = CDec(DataGridView1.Rows(rr).Cells(Qty_Column.Name).Value)
                    Dim Price_ = CDec(DataGridView1.Rows(rr).Cells(Price_Column.Name).Value)
                    ' The stored item name joins the item's name, brand, model and description
                    ' with single spaces, for example "Phone X 12 Black".
                    Dim ItemName_ = Class_center.ItemID_to_name(Item) & " " & Class_center.ItemID_to_brand(Item) & " " & Class_center.ItemID_to_model(Item) & " " & Class_center.ItemID_to_description(Item)
                    Dim SerialNo_ = DataGridView1.Rows(rr).Cells(Serialno_Column.Name).Value.ToString
                    ' A DBNull year is written back into the grid as 0 before CInt, because CInt
                    ' cannot convert DBNull.
                    If IsDBNull(DataGridView1.Rows(rr).Cells(itemyear_column_main.Name).Value) Then DataGridView1.Rows(rr).Cells(itemyear_column_main.Name).Value = 0
                    Dim ItemYear_ = CInt(DataGridView1.Rows(rr).Cells(itemyear_column_main.Name).Value)

                    Dim PriceCode_ = 0
                    Dim Item_Description = DataGridView1.Rows(rr).Cells(Description_Column.Name).Value.ToString


                    ' Price codes are handled only when the checkbox on Form_invoice_header is
                    ' ticked; otherwise PriceCode_ stays 0 for the row. An empty or DBNull code is
                    ' first set to 0.
                    If (Form_invoice_header.CheckBox_activePriceCode.Checked = True) Then

                        If IsNothing(DataGridView1.Rows(rr).Cells(pricecode_column.Name).Value) Then DataGridView1.Rows(rr).Cells(pricecode_column.Name).Value = 0
                        If IsDBNull(DataGridView1.Rows(rr).Cells(pricecode_column.Name).Value) Then DataGridView1.Rows(rr).Cells(pricecode_column.Name).Value = 0
                        If IsDBNull(DataGridView1.Rows(rr).Cells(pricecode_column.Name).Value) Then DataGridView1.Rows(rr).Cells(pricecode_column.Name).Value = 0
                        ' A code below 1 means the row has none yet. A new code comes from
                        ' LastIDforpricecode and is posted with the row's quantity and price. An
                        ' existing code has its price and quantity updated, and is updated again
                        ' when the price-label box is ticked.
                        If DataGridView1.Rows(rr).Cells(pricecode_column.Name).Value < 1 Then
                            PriceCode_ = Class_invoices.LastIDforpricecode()
                            Class_invoices.PostNewpricecode_purchase(PriceCode_, Item, qty_, CInt(tx_voucherNo.Text), 0, Price_, Nothing, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), Item_Description, True, False, qty_)
                        Else
                            PriceCode_ = DataGridView1.Rows(rr).Cells(pricecode_column.Name).Value

                            Class_invoices.UpdatePricecode_QtyPPrice(PriceCode_, Item, Price_, qty_)
                            If CheckBox_pricelabel.Checked = True Then
                                Class_invoices.UpdatePricecode_purchase(PriceCode_, Item)
                            End If
                        End If
                    End If
                    ' Nothing and DBNull are both replaced by "" so that imn is always a string
                    ' and imn.Length below cannot fail.
                    If IsNothing(DataGridView1.Rows(rr).Cells(imei_Column_main.Index).Value) Then DataGridView1.Rows(rr).Cells(imei_Column_main.Index).Value = ""

                    If IsDBNull(DataGridView1.Rows(rr).Cells(imei_Column_main.Index).Value) Then DataGridView1.Rows(rr).Cells(imei_Column_main.Index).Value = ""

                    Dim imn = CType(DataGridView1.Rows(rr).Cells(imei_Column_main.Index).Value, String)

                    ' A DBNull flag in the shand column is stored as False before CBool converts
                    ' it.
                    If IsDBNull(DataGridView1.Rows(rr).Cells(shand.Name).Value) Then DataGridView1.Rows(rr).Cells(shand.Name).Value = False
                    Dim shand__ = CBool(DataGridView1.Rows(rr).Cells(shand.Name).Value)
                    Dim storeid = CInt(DataGridView1.Rows(rr).Cells(StoreID_Column.Index).Value)
                    ' Each row is stored with its grid index rr and the currency of ComboBox1. The
                    ' voucher number fills both the voucher and invoice-id arguments.
                    Class_invoices.PostNewInvoice_rows(DateTimePicker1.Value.Date, tx_voucherNo.Text, invoice_type, tx_voucherNo.Text, rr, Item, qty_, Price_, ItemName_, SerialNo_, ItemYear_, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), imn, Item_Description, PriceCode_, shand__, rr, Now, Now, 0, storeid, Nothing)

                    ' A serial record is saved only when the row has a non-empty value, with
                    ' tx_invoiceno as its reference. DeleteSerialsofPurchase above clears serials
                    ' by that same "SRTRN-" key.
                    If imn.Length > 0 Then
                        Class_center.Save_SerialNoforItemID(Item, "", 1, imn, "", "", "", Item, True, Price_, 0, 0, "", tx_invoiceno.Text.Trim, 0, 0)
                    End If


                    ' Each returned item's price is passed to LastPurchaseofItem.
                    Class_invoices.LastPurchaseofItem(Item, Price_)
                End If
            Next

            'save voucher


            Dim idaccName As Integer = 0
            Dim idaccName2 As Integer = 0
            Dim accName As String = ""
            Dim dbvl As Decimal = 0
            Dim crvl As Decimal = 0
            Dim detailsTybe As Integer = 0
            Dim dtlsDebit As String = ""
            Dim dtlsCredit As String = ""
            ' The voucher header uses the same number and type as the invoice. If it fails, the
            ' user is told and the method exits before any voucher lines or payment lines are
            ' written.
            If Not Class_vouchers.insertvouchersHeader(tx_voucherNo.Text, Integer.Parse(tx_voucherNo.Text), tx_invoiceno.Text, False, DateTimePicker1.Value.Date, Now.Date, user_Id, tx_comments.Text, invoice_type, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 1, "", 0, 0, 0, 0, 0, 0, 0, 0, 0) Then
                MsgBox("Voucher no:" & tx_voucherNo.Text & " has not been posted !!!")
                BT_post.Enabled = True
                Exit Sub
            Else

                Class_vouchers.insertvouchersdetails(tx_voucherNo.Text, 1, 52, "Sales Return", tx_comments.Text, Tx_Total.Text, 0, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, user_Id, "", invoice_type, Tx_Total.Text, 0)

                Class_vouchers.insertvouchersdetails(tx_voucherNo.Text, 2, tx_buyerID.Text, ComboBox_buyers.Text.Trim, tx_comments.Text, 0, Tx_Total.Text, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, user_Id, "", invoice_type, 0, Tx_Total.Text)

            End If

            'cash recipte
            If tx_cash_payment.Text > 0 Then
                ' Each payment kind adds its own balanced pair under the same voucher number: the
                ' buyer is debited and the paying account is credited for the amount. Cash 100
                ' gives a debit of 100 on the buyer and a credit of 100 on tx_CashID, which
                ' Bt_new_Click sets to 10100. A zero amount adds no lines.
                idaccName = tx_buyerID.Text
                idaccName2 = tx_CashID.Text
                dbvl = tx_cash_payment.Text
                crvl = tx_cash_payment.Text
                detailsTybe = Class_vouchers.VoucherType_SalesReturn
                dtlsDebit = "Cash Receipt for Sales Return no:" & tx_voucherNo.Text.ToString
                dtlsCredit = "Cash payment for Sales Return no:" & tx_voucherNo.Text.ToString

                ' The ids come from text boxes and are turned back into account names for the
                ' detail lines.
                accName = Class_center.IDtoaccName(idaccName)
                Class_vouchers.insertvouchersdetails(tx_voucherNo.Text, 1, idaccName, accName, dtlsDebit, dbvl, 0, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, user_Id, "", detailsTybe, dbvl, 0)

                accName = Class_center.IDtoaccName(idaccName2)
                Class_vouchers.insertvouchersdetails(tx_voucherNo.Text, 2, idaccName2, accName, dtlsCredit, 0, crvl, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, user_Id, "", detailsTybe, 0, crvl)

            End If


            If tx_cheque_payment.Text > 0 Then
                'cheque

                idaccName = tx_buyerID.Text
                ' The credit account for a cheque is read from Tx_bank_account_debit_cheque.
                idaccName2 = Tx_bank_account_debit_cheque.Text
                dbvl = tx_cheque_payment.Text
                crvl = tx_cheque_payment.Text
                detailsTybe = Class_vouchers.VoucherType_SalesReturn
                dtlsDebit = "Cheque Receipt for Sales Return no:" & tx_voucherNo.Text.ToString
                dtlsCredit = "Cheque Payment for Sales Return no:" & tx_voucherNo.Text.ToString
                accName = Class_center.IDtoaccName(idaccName)
                Class_vouchers.insertvouchersdetails(tx_voucherNo.Text, 1, idaccName, accName, dtlsDebit, dbvl, 0, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, user_Id, "", detailsTybe, dbvl, 0)

                accName = Class_center.IDtoaccName(idaccName2)
                Class_vouchers.insertvouchersdetails(tx_voucherNo.Text, 2, idaccName2, accName, dtlsCredit, 0, crvl, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, user_Id, "", detailsTybe, 0, crvl)

            End If

            If tx_ATM_payment.Text > 0 Then
                'pos


                idaccName = tx_buyerID.Text
                ' The credit account for a card payment is read from Tx_bank_account_debit_pos.
                idaccName2 = Tx_bank_account_debit_pos.Text
                dbvl = tx_ATM_payment.Text
                crvl = tx_ATM_payment.Text
                detailsTybe = Class_vouchers.VoucherType_SalesReturn
                dtlsDebit = "Card Receipt for Return of Sales no:" & tx_voucherNo.Text.ToString
                dtlsCredit = "Payment by card for Sales Return no:" & tx_voucherNo.Text.ToString
                accName = Class_center.IDtoaccName(idaccName)
                Class_vouchers.insertvouchersdetails(tx_voucherNo.Text, 1, idaccName, accName, dtlsDebit, dbvl, 0, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, user_Id, "", detailsTybe, dbvl, 0)

                accName = Class_center.IDtoaccName(idaccName2)
                Class_vouchers.insertvouchersdetails(tx_voucherNo.Text, 2, idaccName2, accName, dtlsCredit, 0, crvl, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 0, ComboBox1.SelectedItem, tx_voucherNo.Text, DateTimePicker1.Value.Date, user_Id, "", detailsTybe, 0, crvl)

            End If

            ' Both branches confirm the save and then call Bt_new_Click, so the form moves to a
            ' new voucher number. Printing happens first, while tx_voucherNo still holds the
            ' number just saved.
            If CheckBox_printAfterSave.Checked = True Then
                BT_Print_Click(e, e)
                MsgBox("Purchase has been saved")
                Bt_new_Click(sender, e)
            Else
                MsgBox("Purchase has been saved")
                Bt_new_Click(sender, e)
            End If

        End If
        BT_post.Enabled = True
    End Sub

    ''' <summary>As the quotation's Load: the customers and the currencies (base currency selected), then a new return.</summary>
    Private Sub Form_salesRetrun_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Buyers are loaded before Bt_new_Click runs, which clears the buyer text.
        Dim buyers As List(Of String) = Class_center.listofBuyers
        ComboBox_buyers.Items.Clear()
        For i As Integer = 0 To buyers.Count - 1
            ComboBox_buyers.Items.Add(buyers(i))
        Next
        Dim currencies As List(Of String) = Class_center.listofCurrencies
        Dim basecurrency As String = Class_center.BaseCurrencySymbol
        ' If no currency matches the base symbol, baseindex stays 0 and the first currency is
        ' selected. An empty currency list makes the SelectedIndex assignment throw.
        Dim baseindex As Integer = 0
        ComboBox1.Items.Clear()
        For i As Integer = 0 To currencies.Count - 1
            ComboBox1.Items.Add(currencies(i))
            If currencies(i) = basecurrency Then baseindex = i
        Next
        ' Changing the selection raises ComboBox1_SelectedIndexChanged, which applies the currency
        ' symbol to the thread culture.
        ComboBox1.SelectedIndex = baseindex
        Bt_new_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Starts a new return under the next voucher number, "SRTRN-" + that number being the key its
    ''' serials are saved under. An unregistered copy past 10 sales invoices gets the trial prompt.
    ''' </summary>
    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        ' With no printer installed, print-after-save is cleared so that posting does not try to
        ' print.
        If Printing.PrinterSettings.InstalledPrinters.Count = 0 Then CheckBox_printAfterSave.Checked = False
        ' The check runs before any field is reset, so when it exits, the form keeps whatever it
        ' held.
        If Not MDIParent1.ispad And Class_center.LastIDforSalesInvoice > 10 Then
            MsgBox("Your trial version has been expired, Please register it to use it unlimited")
            Form_buy.ShowDialog()
            Exit Sub
        End If
        ' Default values for a new return: salesperson 1, cash account 10100, zero payments, tax,
        ' discount and extra, today's date, and the profile's sales tax rate.
        tx_salesperson_id.Text = 1
        tx_CashID.Text = 10100
        tx_cash_payment.Text = 0
        tx_ATM_payment.Text = 0
        tx_cheque_payment.Text = 0
        DateTimePicker1.Value = Today.Date
        tx_taxAmountPercent.Text = Class_center.ActiveProfile_to_SalesTaxAmount
        tx_taxAmount.Text = 0
        tx_discount.Text = 0
        Tx_extra.Text = 0
        ComboBox1.Enabled = True
        Label_nochagneCurrency.Visible = False
        ' The voucher number becomes the key for everything BT_post_Click writes. The invoice
        ' number repeats it with the "SRTRN-" prefix that serials are stored under.
        tx_voucherNo.Text = Class_center.LastIDforJournalEntry
        tx_invoiceno.Text = "SRTRN-" & tx_voucherNo.Text
        ' The connection string is set to the active database before each fill, and the connection
        ' is closed again afterwards. The grid is loaded with any rows already stored under this
        ' number and the sales-return type.
        Invoice_detailsTableAdapter.Connection.Close()
        Invoice_detailsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Invoice_detailsTableAdapter.Connection.Open()
        Invoice_detailsTableAdapter.FillByVoucherType(Me.DataSet_invoice.invoice_details, tx_voucherNo.Text, Class_vouchers.VoucherType_SalesReturn)
        Invoice_detailsTableAdapter.Connection.Close()
        Tx_deliveryAddress.Text = ""
        Tx_Buyer_address.Text = ""
        Tx_Buyer_phone.Text = ""
        ComboBox_buyers.Text = ""
        ' A buyer id of 0 is what BT_post_Click rejects as "no buyer".
        tx_buyerID.Text = 0
        tx_comments.Text = ""
        calculate_total()
        DateTimePicker1.Focus()
    End Sub

    ''' <summary>
    ''' Saved sales-return headers are reloaded from the active database and sorted by date and then
    ''' id, and the list panel is moved to the form's top-left corner. Because the client name
    ''' column is filled by looking up each row's client id, it shows the current account names.
    ''' </summary>
    Private Sub BT_list_Click(sender As Object, e As EventArgs) Handles BT_list.Click
        BT_post.Enabled = True
        Me.Invoice_headerTableAdapter.Connection.Close()
        Me.Invoice_headerTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection
        Me.Invoice_headerTableAdapter.Connection.Open()
        Me.Invoice_headerTableAdapter.ClearBeforeFill = True
        Me.Invoice_headerTableAdapter.FillByVoucherType(Me.DataSet_invoice.Invoice_header, Class_vouchers.VoucherType_SalesReturn)
        Me.Invoice_headerTableAdapter.Connection.Close()
        Me.InvoiceheaderBindingSource.Sort = "date, id"

        Me.DataGridView2.Refresh()

        If Me.InvoiceheaderBindingSource.Count > 0 Then
            Me.GroupBox_list.BringToFront()
            GroupBox_list.Left = 0
            GroupBox_list.Top = 0
            Me.GroupBox_list.Visible = True
            Me.DataGridView2.Visible = True

            Dim idclient = 0
            For rr = 0 To Me.DataGridView2.Rows.Count - 1
                idclient = DataGridView2.Rows(rr).Cells(ClientID_Column_invoice_lists.Name).Value
                DataGridView2.Rows(rr).Cells(Column_clientName.Name).Value = Class_center.IDtoaccName(idclient)
            Next
            DataGridView2.Focus()
        Else
            ' With no saved returns, the panel is not shown.
            MsgBox("There is no saved purchase !")
        End If

    End Sub
    Private Sub BT_Print_Click(sender As Object, e As EventArgs) Handles BT_Print.Click
        ' Printing needs at least one installed printer and a saved invoice with this voucher
        ' number. Either failure also applies during print-after-save, because BT_post_Click calls
        ' this method.
        If Printing.PrinterSettings.InstalledPrinters.Count = 0 Then
            CheckBox_printAfterSave.Checked = False
            MessageBox.Show("There is no pritner is ready or installed!")
            Return
        End If
        If Not Class_center.invID2Exits(tx_voucherNo.Text) Then
            MessageBox.Show("There is no invoice saved with this voucher number")
            Return
        End If

        ' The report form receives the voucher number and the sales-return type in its text boxes,
        ' which select the invoice to show.
        Form_report_invoice.Tx_invoiceID.Text = tx_voucherNo.Text
        Form_report_invoice.TextBox_voucherTypre.Text = Class_vouchers.VoucherType_SalesReturn
        Form_report_invoice.ShowDialog()

    End Sub
    ''' <summary>
    ''' There are three cases for the typed name. A known account fills the id, phone and addresses;
    ''' a blank name sets the id to 0; any other name reserves LastIDforAccounts as the id, which
    ''' BT_post_Click then uses to create the client and account.
    ''' </summary>
    Private Sub Tx_BuyerName_TextChanged(sender As Object, e As EventArgs)

        If Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim) > -1 Then
            tx_buyerID.Text = Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim)
            Tx_Buyer_phone.Text = Class_clients.AccountID_to_tel(tx_buyerID.Text)
            Tx_Buyer_address.Text = Class_clients.AccountID_to_address(tx_buyerID.Text)
            Tx_deliveryAddress.Text = Class_clients.AccountID_to_DeliveryAddress(tx_buyerID.Text)

        ElseIf ComboBox_buyers.Text.Trim.Trim.Length = 0 Then
            tx_buyerID.Text = 0
        Else
            tx_buyerID.Text = Class_center.LastIDforAccounts
        End If

    End Sub
    ''' <summary>
    ''' Pressing Enter (character 13) moves focus through a fixed chain: invoice number to date,
    ''' date to purchase order number, comments to buyer, and delivery address to the grid.
    ''' </summary>
    Private Sub DateTimePicker1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DateTimePicker1.KeyPress
        If e.KeyChar = ChrW(13) Then
            Tx_purchaseOrderNo.Focus()
        End If
    End Sub
    Private Sub Tx_deliveryAddress_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tx_deliveryAddress.KeyPress
        If e.KeyChar = ChrW(13) Then
            ' An empty grid gets a row first, so the user has a row to type into.
            If DataGridView1.Rows.Count = 0 Then AddRow()
            DataGridView1.Focus()
        End If
    End Sub
    Private Sub tx_invoiceno_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_invoiceno.KeyPress
        If e.KeyChar = ChrW(13) Then
            DateTimePicker1.Focus()
        End If
    End Sub
    Private Sub tx_comments_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_comments.KeyPress
        If e.KeyChar = ChrW(13) Then
            ComboBox_buyers.Focus()
        End If
    End Sub
    Private Sub Tx_Buyer_phone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tx_Buyer_phone.KeyPress
        If e.KeyChar = ChrW(13) Then
            ' For the phone and address fields, Enter moves to the next control in tab order,
            ' including children and wrapping around.
            Me.SelectNextControl(sender, True, True, True, True)
        End If
    End Sub
    Private Sub Tx_Buyer_address_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tx_Buyer_address.KeyPress
        If e.KeyChar = ChrW(13) Then
            Me.SelectNextControl(sender, True, True, True, True)
        End If
    End Sub
    ''' <summary>
    ''' Leaving any of these amount fields recalculates the totals, so a changed value is reflected
    ''' before posting.
    ''' </summary>
    Private Sub Tx_subTotal_Leave(sender As Object, e As EventArgs) Handles Tx_subTotal.Leave
        calculate_total()
    End Sub
    Private Sub Tx_extra_Leave(sender As Object, e As EventArgs) Handles Tx_extra.Leave
        calculate_total()
    End Sub
    Private Sub tx_discount_Leave(sender As Object, e As EventArgs) Handles tx_discount.Leave
        calculate_total()
    End Sub
    Private Sub tx_taxAmount_Leave(sender As Object, e As EventArgs) Handles tx_taxAmount.Leave
        calculate_total()
    End Sub
    ''' <summary>
    ''' Hides the list panel opened by BT_list_Click.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        GroupBox_list.Visible = False
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Label_selectedCurrency.Text = "Selected currency for this invoice is: " & ComboBox1.SelectedItem.ToString.Trim

        ' CurrentCulture may be read-only, so a clone is edited instead. Only the currency symbol
        ' changes; number separators remain those of the current culture.
        Dim format As System.Globalization.CultureInfo = DirectCast(CultureInfo.CurrentCulture.Clone(), CultureInfo)


        format.NumberFormat.CurrencySymbol = ComboBox1.SelectedItem.ToString.Trim
        ' Both cultures of the UI thread are replaced, so currency formatting done later on this
        ' thread, including in calculate_total, shows the selected symbol.
        Thread.CurrentThread.CurrentCulture = format
        Thread.CurrentThread.CurrentUICulture = format
        calculate_total()

    End Sub
    ''' <summary>
    ''' A new row is added only when the grid is empty, or when the last row has a total, an item
    ''' id, a price and a quantity. A quantity of 0 or an empty item adds nothing.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If DataGridView1.Rows.Count > 0 Then
            Dim row As Integer = DataGridView1.Rows.Count - 1
            If Not IsDBNull(DataGridView1.Rows(row).Cells(Total_Column.Name).Value) And Not IsDBNull(DataGridView1.Rows(row).Cells(ItemID_Column.Index).Value) Then
                Try
                    ' Any exception from these late-bound comparisons is discarded, and no row is
                    ' added.
                    If DataGridView1.Rows(row).Cells(ItemID_Column.Index).Value > 0 And DataGridView1.Rows(row).Cells(Price_Column.Index).Value > 0 And DataGridView1.Rows(row).Cells(Qty_Column.Index).Value > 0 Then
                        AddRow()
                    End If
                Catch ex As Exception

                End Try
            Else

                ' The prompt appears only when the sender's ToString contains "tx_buyerID".
                ' Otherwise only focus moves to the grid.
                If sender.ToString.Contains("tx_buyerID") Then MsgBox("To add new row, Please complete last row")
                DataGridView1.Focus()

            End If
        Else
            AddRow()
        End If
    End Sub
    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Only errors in the item id column are handled here. The bad value becomes 0, so
        ' BT_post_Click skips the row.
        If e.ColumnIndex = ItemID_Column.Index Then
            DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 0
            e.ThrowException = False
        End If
    End Sub
    Private Sub ComboBox_buyers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_buyers.SelectedIndexChanged
        ' A buyer with an existing account fills the id, phone and addresses, and focus jumps to
        ' the first row's item id. The Try discards the error raised when the grid has no rows.
        If Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim) > -1 Then
            tx_buyerID.Text = Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim)
            Tx_Buyer_phone.Text = Class_clients.AccountID_to_phone_(tx_buyerID.Text)
            Tx_Buyer_address.Text = Class_clients.AccountID_to_address(tx_buyerID.Text)
            Tx_deliveryAddress.Text = Class_clients.AccountID_to_DeliveryAddress(tx_buyerID.Text)
            Try
                Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(0).Cells(ItemID_Column.Name)
            Catch ex As Exception

            End Try

            DataGridView1.Focus()
        End If

    End Sub

End Class
