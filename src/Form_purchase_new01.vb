' Purchase-invoice entry form: on load it fills the supplier, store and currency lists, then
' either starts a blank voucher through Bt_new_Click or only recomputes the totals. Invoice lines
' live in DataSet_invoice.invoice_details, shown in DataGridView1 through
' InvoicedetailsBindingSource. The grid's cell and key events resolve item codes, IMEI numbers and
' the supplier, and move focus along a line. calculate_total rebuilds line numbers, line totals
' and invoice totals after almost every edit, and its results are written back into the text boxes
' as text. AddRow, sortRow and RemoveBadRows change lines only through the binding source, so the
' grid rows and list lines stay index-aligned; the cell events depend on this.
Partial Public Class Form_purchase_new01
    Inherits System.Windows.Forms.Form

    Private Sub Form_purchase_n_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each supplier object is added to the combo as it is, so the combo shows whatever text
        ' the object's ToString gives.
        Dim tl = Class_center.listofSuppliers

        ComboBox_buyers.Items.Clear()
        For i = 0 To tl.Count - 1
            ComboBox_buyers.Items.Add(tl(i))
        Next i

        Dim ts = Class_center.listofStores
        ' With no stores on file, the default warehouse Form_sales creates is created here too.
        If ts.Count = 0 Then
            Class_center.AddNewStores(1, "General Warehouse", "", "", "", "", "", "")
            ts = Class_center.listofStores
        End If
        ComboBox_stores.Items.Clear()
        For i = 0 To ts.Count - 1
            ComboBox_stores.Items.Add(ts(i))
        Next i
        ' Index 0 always exists here, because the block above creates a store when the list is
        ' empty.
        ComboBox_stores.SelectedIndex = 0



        ComboBox1.Items.Clear()
        Dim tc = Class_center.listofCurrencies
        Dim BaseCode = Class_center.BaseCurrencySymbol
        ' This stays 0 when no currency matches the base symbol, so the first currency is then
        ' selected.
        Dim posiBase As Integer = 0
        For i = 0 To tc.Count - 1
            ComboBox1.Items.Add(tc(i))
            If tc(i) = BaseCode Then posiBase = i
        Next

        ' With the buttons group shown, the form opens as a new voucher. Otherwise the grid keeps
        ' whatever lines it holds, and only their totals are recomputed.
        If GroupBox_buttons.Visible Then
            Tx_subTotal.Text = 0
            Tx_extra.Text = 0
            tx_discount.Text = 0
            tx_taxAmount.Text = 0
            Tx_Total.Text = 0
            Tx_Total_paid.Text = 0
            tx_buyerID.Text = 0
            Tx_Total_net_to_pay.Text = 0

            ComboBox1.SelectedIndex = posiBase
            Bt_new_Click(sender, e)
        Else
            calculate_total()
        End If

    End Sub

    Private Sub Bt_new_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bt_new.Click
        CheckBox_update.Checked = False
        ' Optional columns follow the purchase options set on Form_invoice_header. A hidden IMEI
        ' column also changes where CellEndEdit sends focus after an item is entered.
        imei_Column_main.Visible = Form_invoice_header.CheckBox_IMEI_purchase_option.Checked
        itemyear_column_main.Visible = Form_invoice_header.CheckBox_option_purchase_year.Checked
        StoreID_Column.Visible = Form_invoice_header.CheckBox_option_purchase_store.Checked
        Serialno_Column.Visible = Form_invoice_header.CheckBox_option_purchase_serialno_rows.Checked
        DataGridView1.Refresh()

        ' Printing after save is switched off when the machine has no printer installed.
        If Drawing.Printing.PrinterSettings.InstalledPrinters.Count = 0 Then
            CheckBox_printAfterSave.Checked = False
        End If

        ' When this holds, the message and the Form_buy dialog are shown and the handler returns
        ' before any field is reset, so the previous voucher's fields stay on screen.
        If Not MDIParent1.ispad And Class_center.LastIDforSalesInvoice > 10 Then
            MsgBox("Your trial version has been expired, Please register it to use it unlimited")

            Form_buy.ShowDialog()
            Exit Sub
        End If
        tx_salesperson_id.Text = 0
        tx_CashID.Text = 10100
        tx_cash_payment.Text = 0
        tx_ATM_payment.Text = 0
        tx_cheque_payment.Text = 0
        DateTimePicker1.Value = Today.Date
        tx_taxAmount.Text = 0
        Tx_Total_net_to_pay.Text = 0
        tx_taxAmountPercent.Text = Class_center.ActiveProfile_to_SalesTaxAmount
        ComboBox1.Enabled = True
        Label_nochagneCurrency.Visible = False


        ' The new voucher takes the next journal-entry ID. The invoice number is the next purchase
        ' ID prefixed with "PUR-", so a purchase ID of 57 gives "PUR-57".
        tx_voucherNo.Text = Class_center.LastIDforJournalEntry
        tx_invoiceno.Text = "PUR-" & Class_center.LastIDforPurchase.ToString
        ' The adapter is reconnected to the active database each time, so a change of active
        ' company or database takes effect on the next new voucher.
        Invoice_detailsTableAdapter.Connection.Close()
        Invoice_detailsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Invoice_detailsTableAdapter.Connection.Open()

        ' Loads the purchase lines already stored under this voucher number, which for an unused
        ' number leaves the grid with no lines.
        Invoice_detailsTableAdapter.FillByVoucherType(Me.DataSet_invoice.invoice_details, tx_voucherNo.Text, Class_vouchers.VoucherType_purchase)
        Invoice_detailsTableAdapter.Connection.Close()
        Try
            ' The field was set to 0 above, so it becomes 1. The Catch covers text that cannot be
            ' compared to 0.
            If tx_salesperson_id.Text = 0 Then tx_salesperson_id.Text = 1
        Catch ex As Exception
            tx_salesperson_id.Text = 1
        End Try

        Tx_deliveryAddress.Text = ""
        Tx_Buyer_address.Text = ""
        Tx_Buyer_phone.Text = ""
        ComboBox_buyers.Text = ""
        tx_buyerID.Text = 0
        ' Recomputes the totals for the freshly loaded lines before the supplier fields are
        ' settled.
        calculate_total()
        tx_comments.Text = ""
        tx_buyerID.Text = 0
        ' Looks up account 0 and writes whatever name, phone and address the lookups return for
        ' it.
        findbuyer()


        DateTimePicker1.Focus()
    End Sub

    Private Sub tx_buyerID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx_buyerID.KeyPress
        If tx_buyerID.Text.Trim.Length = 0 Then tx_buyerID.Text = 0
        ' Blank is treated as 0. Enter on 0 opens the supplier list limited to vendors, and
        ' CheckBox_selected tells whether the user picked one.
        If e.KeyChar = ChrW(Keys.Enter) And IsNumeric(tx_buyerID.Text) AndAlso tx_buyerID.Text = 0 Then
            Form_supplier_list2.CheckBox_selected.Checked = False
            Form_supplier_list2.CheckBox_Customers.Checked = False
            Form_supplier_list2.CheckBox_Vendors.Checked = True
            Form_supplier_list2.ShowDialog()
            If Form_supplier_list2.CheckBox_selected.Checked Then
                tx_buyerID.Text = Form_supplier_list2.tx_customerCode.Text
                ComboBox_buyers.Text = Form_supplier_list2.tx_customerName.Text
                ' Button2_Click is called as if the button were pressed, after the picked code and
                ' name are copied in.
                Button2_Click(sender, e)
                Me.SelectNextControl(sender, True, True, True, True)
            Else
                MessageBox.Show("Please select a vendor or supplier", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
                tx_buyerID.Focus()
            End If
        End If

        ' This is tested after the block above, so a supplier just picked there (ID above 0) is
        ' also looked up here by findbuyer. Text that is numeric but not a whole number, such as
        ' "1.5", fails TryParse and clears the name, phone and address.
        If e.KeyChar = ChrW(Keys.Enter) And (Not IsNumeric(tx_buyerID.Text) OrElse tx_buyerID.Text > 0) Then
            Dim s = tx_buyerID.Text
            Dim C As Integer = 7
            If Integer.TryParse(s, C) Then
                If Integer.Parse(tx_buyerID.Text) > 0 Then
                    findbuyer()
                    DataGridView1.Focus()
                End If
            Else
                ComboBox_buyers.Text = ""
                Tx_Buyer_phone.Text = ""
                Tx_Buyer_address.Text = ""

            End If
        End If
    End Sub
    Public Sub findbuyer()

        ' CInt fails on text that is not a number. Every caller shown sets or checks the ID as
        ' numeric first.
        ComboBox_buyers.Text = Class_center.IDtoaccName(CInt(tx_buyerID.Text))
        Tx_Buyer_phone.Text = Class_clients.AccountID_to_tel(CInt(tx_buyerID.Text))
        Tx_Buyer_address.Text = Class_clients.AccountID_to_address(CInt(tx_buyerID.Text))
        Me.Refresh()
    End Sub
    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        ' As in CellLeave: nothing while a line is being removed.
        If DataGridView1.Rows.Count <> InvoicedetailsBindingSource.Count Then Exit Sub
        If e.ColumnIndex = ItemID_Column.Index Then
            If IsNothing(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value) Then
                MsgBox("i3")
                DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value = 0
            End If
            If IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value) Then
                MsgBox("i4")
                DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value = 0
            End If
        End If

        ' The line-number and line-total cells are skipped with Tab, since calculate_total
        ' overwrites them anyway.
        If e.ColumnIndex = Sortno_Column.Index Or e.ColumnIndex = Total_Column.Index Then
            SendKeys.Send("{TAB}")
        End If

        If e.ColumnIndex = Qty_Column.Index Then
            ' A line with an IMEI or serial number holds exactly one unit, so its quantity is
            ' forced to 1 and the cell is skipped.
            If DataGridView1.Rows(e.RowIndex).Cells(imei_Column_main.Name).Value.ToString.Trim.Length > 0 Then
                DataGridView1.Rows(e.RowIndex).Cells(Qty_Column.Name).Value = 1
                SendKeys.Send("{TAB}")
            End If
        End If


        If e.ColumnIndex = imei_Column_main.Index Then
            If IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value) Then
                MsgBox("i5")
                DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value = 0
            End If
            ' Entering the IMEI cell before an item is chosen sends focus back to the item cell.
            ' Setting CurrentCell inside a cell event can throw, and that failure is ignored,
            ' leaving focus where it is.
            If DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value = 0 Then
                Try
                    DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name)
                Catch ex As Exception

                End Try
            End If
        End If
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

        ' An unparseable item ID becomes 0 instead of raising the grid's error dialog. Errors in
        ' other columns keep the default handling.
        If e.ColumnIndex = ItemID_Column.Index Then
            DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 0
            e.ThrowException = False
        End If

    End Sub


    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit

        If e.ColumnIndex = ItemIDtxt_Column.Index Then
            If IsNothing(DataGridView1.Rows(e.RowIndex).Cells(ItemIDtxt_Column.Index).Value) Or IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemIDtxt_Column.Index).Value) Then DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value = ""
            Dim newitemId As Integer = 0
            Dim s As String = DataGridView1.Rows(e.RowIndex).Cells(ItemIDtxt_Column.Name).Value.ToString.Trim
            ' The typed code is resolved as a barcode to an item ID. The result is written to the
            ' item column whether or not that item exists.
            Dim N As Integer = Class_center.barcode1_to_itemID(DataGridView1.Rows(e.RowIndex).Cells(ItemIDtxt_Column.Name).Value.ToString.Trim)
            newitemId = N
            DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value = newitemId

            If Class_center.ItemID_exists(newitemId) Then
                DataGridView1.Rows(e.RowIndex).Cells(ItemDescrption_Column.Index).Value = Class_center.ItemID_to_FullNameProduct(newitemId)
                DataGridView1.Rows(e.RowIndex).Cells(Qty_Column.Index).Value = 1
                DataGridView1.Rows(e.RowIndex).Cells(Price_Column.Index).Value = Class_center.ItemID_to_LastPurchasePrice(newitemId)

                ' Focus goes to the first cell still needing input: IMEI, then price code, then a
                ' zero price. When none of these needs input, the line is complete and a new line
                ' is started.
                If imei_Column_main.Visible Then
                    DataGridView1.CurrentCell = DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(imei_Column_main.Index)
                ElseIf DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(pricecode_column.Index).Visible Then
                    DataGridView1.CurrentCell = DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(pricecode_column.Index)
                ElseIf DataGridView1.Rows(e.RowIndex).Cells(Price_Column.Index).Value = 0 Then
                    DataGridView1.CurrentCell = DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Price_Column.Index)
                Else
                    AddRow()
                End If

            Else
                ' An unknown code falls back to picking the item from the goods list.
                SELECTITEM(e.RowIndex)

            End If
        End If


        If e.ColumnIndex = imei_Column_main.Index Then
            ' The value is read once. After a clash with another line clears the cell, the
            ' stored-purchase check below still runs on the value that was typed.
            Dim E1 As String = DataGridView1.Rows(e.RowIndex).Cells(imei_Column_main.Name).Value.ToString.Trim
            For A = 0 To DataGridView1.Rows.Count - 1
                If (E1 = DataGridView1.Rows(A).Cells(imei_Column_main.Name).Value.ToString.Trim And A <> e.RowIndex) Then
                    MsgBox("IMEI / Serial No: " & E1 & " has been entered in this invoice !")
                    DataGridView1.Rows(e.RowIndex).Cells(imei_Column_main.Name).Value = ""
                End If

            Next
            ' IMEIExist returns "none" when no stored purchase has this number, and otherwise the
            ' purchase number that has it.
            Dim s = Class_center.IMEIExist(E1)
            If s <> "none" Then
                MsgBox("IMEI / Serial No: " & E1 & " has been purchased in Purchase #: " & s)
                DataGridView1.Rows(e.RowIndex).Cells(imei_Column_main.Name).Value = ""

            End If

        End If

        If e.ColumnIndex = ItemID_Column.Index Then

            If IsNothing(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value) Then
                DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value = 0
            End If
            If IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value) Then
                DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value = 0
            End If

            Dim d As Integer = DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value

            ' A zero or unnamed item opens the goods list. Focus then moves to the IMEI cell when
            ' that column is shown, and to quantity otherwise.
            If d = 0 Or Class_center.ItemID_to_name(d).Trim.Length = 0 Then SELECTITEM(e.RowIndex)
            If imei_Column_main.Visible Then
                DataGridView1.CurrentCell = DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(imei_Column_main.Index)
            Else
                DataGridView1.CurrentCell = DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Qty_Column.Index)
            End If

        End If

        ' Runs after every edit, so line totals and invoice totals follow each changed cell.
        calculate_total()
    End Sub

    Public Function SELECTITEM(ByVal RECNO As Integer) As Integer
        ' The message box is shown before the goods list every time an item is picked.
        MsgBox("select item")
        Dim itemID As Integer = 0

        Form_list_goods.TextBox_filter_name.Text = ""
        Form_list_goods.TextBox_filter_name.Refresh()
        Form_list_goods.ShowDialog()

        DataGridView1.Rows(RECNO).Cells(pricecode_column.Name).Value = 0
        ' Whatever code the goods list leaves in Tx_code is taken as the item. Reading it back
        ' converts it to an Integer for the price lookup.
        DataGridView1.Rows(RECNO).Cells(ItemID_Column.Name).Value = Form_list_goods.Tx_code.Text
        itemID = DataGridView1.Rows(RECNO).Cells(ItemID_Column.Index).Value
        DataGridView1.Rows(RECNO).Cells(Qty_Column.Index).Value = 1
        ' A new line's price defaults to the item's last purchase price, with quantity 1 and price
        ' code 0.
        DataGridView1.Rows(RECNO).Cells(Price_Column.Index).Value = Class_center.ItemID_to_LastPurchasePrice(itemID)

        Return itemID
    End Function

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on an empty item cell (0) opens the goods list before focus moves on.
            If DataGridView1.CurrentCell.OwningColumn.Name = ItemID_Column.Name Then
                If Not IsDBNull(DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(ItemID_Column.Index).Value) Then
                    If DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(ItemID_Column.Index).Value = 0 Then
                        SELECTITEM(DataGridView1.CurrentRow.Index)
                    End If
                End If
            End If

            ' Enter on the serial-number cell returns to the item cell of the same row. In any
            ' other cell the key is swallowed and turned into Tab, so Enter moves right instead of
            ' down.
            If DataGridView1.CurrentCell.OwningColumn.Name = Serialno_Column.Name Then
                DataGridView1.CurrentCell = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(ItemID_Column.Index)
            Else
                e.SuppressKeyPress = True
                SendKeys.Send("{TAB}")
            End If
        End If
        If e.KeyCode = Keys.Delete Then
            ' Deleting goes through the binding source, so the line leaves the table as well as
            ' the grid. sortRow then renumbers the lines, or adds a blank line when one line or
            ' none remains.
            InvoicedetailsBindingSource.RemoveCurrent()
            sortRow()
        End If


    End Sub

    Private Sub DataGridView1_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        ' Mono leaves and enters cells while a line is being removed or the table cleared, after the list has dropped
        ' the line and before the grid drops its row; the rows then do not match the lines, so nothing is done.
        If DataGridView1.Rows.Count <> InvoicedetailsBindingSource.Count Then Exit Sub
        ' Leaving the item cell shows the item's full name; every cell left recomputes the totals.
        If e.ColumnIndex = ItemID_Column.Index Then
            Dim itemID As Integer = IIf(IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value), 0, DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value)
            DataGridView1.Rows(e.RowIndex).Cells(ItemDescrption_Column.Index).Value = Class_center.ItemID_to_FullNameProduct(itemID)
        End If
        calculate_total()
    End Sub

    ''' <summary>
    ''' Line total = qty x price - discount (an amount); subtotal, tax (percent of the subtotal, the
    ''' sales VAT when 0) and total = subtotal + extra + tax - discount, as Form_salesRetrun does.
    ''' A cash purchase is paid in full by cash.
    ''' </summary>
    Sub calculate_total()
        Tx_subTotal.Text = 0
        Tx_subTotal_digit.Text = 0
        Tx_Total.Text = 0
        For i = 0 To DataGridView1.Rows.Count - 1
            ' Line numbers are rewritten on every pass, so they always run 1..n in grid order.
            DataGridView1.Rows(i).Cells(Sortno_Column.Name).Value = i + 1
            If Not IsDBNull(DataGridView1.Rows(i).Cells(Qty_Column.Name).Value) And Not IsDBNull(DataGridView1.Rows(i).Cells(Price_Column.Name).Value) Then
                ' For example, qty 3 at price 10 with discount 2 gives a line total of 28. A line
                ' with a null quantity or price counts as 0.
                DataGridView1.Rows(i).Cells(Total_Column.Name).Value = (DataGridView1.Rows(i).Cells(Qty_Column.Name).Value * DataGridView1.Rows(i).Cells(Price_Column.Name).Value) - IIf(IsDBNull(DataGridView1.Rows(i).Cells(Discount_Column.Name).Value), 0, DataGridView1.Rows(i).Cells(Discount_Column.Name).Value)
            Else
                DataGridView1.Rows(i).Cells(Total_Column.Name).Value = 0
            End If
            Tx_subTotal.Text = Decimal.Parse(Tx_subTotal.Text) + Decimal.Parse(DataGridView1.Rows(i).Cells(Total_Column.Name).Value)
        Next
        Tx_subTotal_digit.Text = Tx_subTotal.Text
        tx_taxAmount.Text = 0
        If tx_taxAmountPercent.Text = "" Then tx_taxAmountPercent.Text = 0
        ' A tax percent of 0 or blank is replaced by the sales VAT percent from
        ' Form_invoice_header, so a purchase cannot be saved with a 0 rate when the VAT setting is
        ' nonzero.
        If tx_taxAmountPercent.Text = 0 Then tx_taxAmountPercent.Text = Decimal.Parse(Form_invoice_header.TextBox_sales_VAT_Amount.Text)
        tx_taxAmountPercent.Text = Decimal.Parse(tx_taxAmountPercent.Text)
        ' With a subtotal of 28 and a rate of 5, the tax is 5 * 28 / 100 = 1.4.
        If tx_taxAmountPercent.Text > 0 Then tx_taxAmount.Text = tx_taxAmountPercent.Text * Tx_subTotal_digit.Text / 100
        Tx_Total.Text = 0
        ' With a subtotal of 0 or less, Total stays 0 and the net, paid and remaining fields keep
        ' their previous values.
        If Tx_subTotal.Text > 0 Then
            Try
                ' For example, 28 + 0 extra + 1.4 tax - 0 discount = 29.4. If a box does not
                ' parse, Total stays 0.
                Tx_Total.Text = Decimal.Parse(Tx_subTotal.Text) + Decimal.Parse(Tx_extra.Text) + Decimal.Parse(tx_taxAmount.Text) - Decimal.Parse(tx_discount.Text)
            Catch ex As Exception
            End Try
            Tx_Total_net_to_pay.Text = Tx_Total.Text
            If CheckBox_cashPurchase.Checked = True Then
                tx_cash_payment.Text = Tx_Total_net_to_pay.Text
                Tx_Total_paid.Text = Tx_Total_net_to_pay.Text
            End If
            ' The remaining amount is computed before the totals are formatted as currency, while
            ' the texts are still plain numbers.
            Tx_Total_remained.Text = Tx_Total.Text - Tx_Total_paid.Text
            Tx_Total_net_to_pay.Text = FormatCurrency(Tx_Total_net_to_pay.Text)
            Tx_Total.Text = FormatCurrency(Tx_Total.Text)
            Tx_subTotal.Text = FormatCurrency(Tx_subTotal.Text)
        End If
    End Sub

    ''' <summary>Adds a blank line (item, price and quantity 0) and moves to its item cell.</summary>
    Sub AddRow()
        InvoicedetailsBindingSource.AddNew()
        InvoicedetailsBindingSource.MoveLast()
        Dim r As DataGridViewRow = DataGridView1.Rows(InvoicedetailsBindingSource.Position)
        r.Cells(pricecode_column.Name).Value = 0
        ' The line's Id is the voucher number, which ties the line to this voucher as
        ' FillByVoucherType expects.
        r.Cells(Id_Column.Index).Value = tx_voucherNo.Text
        r.Cells(ItemID_Column.Index).Value = 0
        ' This number is provisional, since calculate_total renumbers every line.
        r.Cells(Sortno_Column.Index).Value = DataGridView1.Rows.Count + 1
        r.Cells(ItemDescrption_Column.Index).Value = ""
        ' New lines go to store 1, which can be changed in the store column when that column is
        ' shown.
        r.Cells(StoreID_Column.Index).Value = 1
        r.Cells(Price_Column.Index).Value = 0
        r.Cells(Qty_Column.Index).Value = 0
        ' Mono's grid shows a new line twice when it is committed with list events on, so it is committed quietly.
        InvoicedetailsBindingSource.RaiseListChangedEvents = False
        InvoicedetailsBindingSource.EndEdit()
        InvoicedetailsBindingSource.RaiseListChangedEvents = True
        CheckBox1.Checked = True
        ' Moves to the item cell of the last row, the line just added.
        DataGridView1.CurrentCell = DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(ItemID_Column.Index)
    End Sub

    ''' <summary>Renumbers the lines from 1; with one line or none a blank line is added instead.</summary>
    Sub sortRow()
        If InvoicedetailsBindingSource.Count > 1 Then
            For i = 0 To InvoicedetailsBindingSource.Count - 1
                ' Grid row i is list line i, which is why the grid rows can be indexed by the
                ' binding source's count.
                DataGridView1.Rows(i).Cells(Sortno_Column.Index).Value = i + 1
            Next
        Else
            AddRow()
        End If
    End Sub

    ''' <summary>Drops the lines whose item, price or quantity is 0 (walking backwards so RemoveAt shifts nothing unchecked),
    ''' through the binding source: Mono's Rows.RemoveAt on the bound grid drops the row alone and leaves its line.</summary>
    Sub RemoveBadRows()
        ' An exception, such as a cell that cannot be compared to 0, ends the sweep, and the lines
        ' removed up to that point stay removed.
        Try
            For i = DataGridView1.Rows.Count - 1 To 0 Step -1
                ' OrElse stops at the first test that holds, so a DBNull item ID is never compared
                ' to 0.
                If IsDBNull(DataGridView1.Rows(i).Cells(ItemID_Column.Index).Value) OrElse DataGridView1.Rows(i).Cells(ItemID_Column.Index).Value = 0 OrElse DataGridView1.Rows(i).Cells(Price_Column.Index).Value = 0 OrElse DataGridView1.Rows(i).Cells(Qty_Column.Index).Value = 0 Then
                    InvoicedetailsBindingSource.RemoveAt(i)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

End Class
