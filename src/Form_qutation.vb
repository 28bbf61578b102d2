' Runs a quotation entry screen with a header (buyer, date, currency, totals), a line grid bound
' to invoice_details, and a second grid of saved entries that can be deleted, printed or reloaded.
' Load fills the buyer and currency lists, then runs the New routine, which resets the header,
' refills the line table and looks up a fixed buyer. Buyer entry goes through the ID box into
' findbuyer. Item entry goes through the line grid's cell events, which open the goods picker,
' fill description, quantity and price, recompute totals and append rows. Reloading a saved entry
' locks the currency combo.
Imports System.Drawing.Printing
Partial Public Class Form_qutation
    Inherits System.Windows.Forms.Form

    Private Sub Form_qutation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Money and buyer-ID boxes start out holding zero.
        Tx_subTotal.Text = CDbl(0)
        Tx_extra.Text = CDbl(0)
        tx_discount.Text = CDbl(0)
        tx_taxAmount.Text = CDbl(0)
        Tx_Total.Text = CDbl(0)
        tx_buyerID.Text = CDbl(0)
        Dim ListOfbaccounts As List(Of String) = Class_center.listofBuyers
        ComboBox_buyers.Items.Clear()
        For i As Integer = 0 To ListOfbaccounts.Count - 1
            ComboBox_buyers.Items.Add(ListOfbaccounts(i))
        Next

        ComboBox1.Items.Clear()
        Dim list_of_currencies As List(Of String) = Class_center.listofCurrencies
        Dim basecurrency As String = Class_center.BaseCurrencySymbol
        ' Stays 0 when no currency matches the base symbol, so the first entry is selected then;
        ' with duplicate matches the last one wins.
        Dim indexofbasecurrency As Integer = 0
        For i As Integer = 0 To list_of_currencies.Count - 1
            ComboBox1.Items.Add(list_of_currencies(i))
            If list_of_currencies(i) = basecurrency Then
                indexofbasecurrency = i
            End If
        Next
        ComboBox1.SelectedIndex = indexofbasecurrency

        ' Opens on a blank quotation by running the same reset as the New button.
        Bt_new_Click(sender, e)
    End Sub

    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        ' Print-after-save is unticked when no printer is installed; nothing here ticks it again.
        If PrinterSettings.InstalledPrinters.Count = 0 Then CheckBox_printAfterSave.Checked = False
        ' Example: unregistered (ispad False) with last sales invoice ID 11 shows the message and
        ' purchase dialog and leaves every field untouched; with ID 10 or less, or when
        ' registered, the form is reset.
        If MDIParent1.ispad = False And Class_center.LastIDforSalesInvoice() > 10 Then
            MsgBox("Your trial version has been expired, Please register it to use it unlimited")
            Form_buy.ShowDialog()
        Else
            DateTimePicker1.Value = Today.Date
            tx_discount.Text = CDbl(0)
            tx_taxAmount.Text = CDbl(0)
            ' VAT percent is copied from the invoice header form; Decimal.Parse throws if that box
            ' is not a number.
            tx_taxAmountPercent.Text = Decimal.Parse(Form_invoice_header.TextBox_sales_VAT_Amount.Text)
            ComboBox1.Enabled = True
            Label_nochagneCurrency.Visible = False
            tx_voucherNo.Text = Class_center.LastIDforJournalEntry
            ' The displayed number is the quotation ID with a prefix, e.g. 15 becomes "QTN-15",
            ' while the voucher box holds the journal entry ID.
            tx_invoiceno.Text = "QTN-" & Class_center.LastIDforQuotation.ToString
            ' The connection is closed before its string is switched to the active database,
            ' opened only for the fill, then closed again.
            Invoice_detailsTableAdapter.Connection.Close()
            Invoice_detailsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection
            Invoice_detailsTableAdapter.Connection.Open()
            ' Loads whatever detail rows carry the new voucher number into the line grid.
            Invoice_detailsTableAdapter.FillByInvoiceID(Me.DataSet_invoice.invoice_details, CInt(tx_voucherNo.Text))
            Invoice_detailsTableAdapter.Connection.Close()
            tx_salesperson_id.Text = CInt(1)
            Tx_deliveryAddress.Text = ""
            Tx_Buyer_address.Text = ""
            Tx_Buyer_phone.Text = ""

            ComboBox_buyers.Text = ""
            ' Buyer ID is zeroed while totals are recalculated, then set to the fixed account
            ' 72001, whose name, phone and address findbuyer fills in.
            tx_buyerID.Text = CDbl(0)
            calculate_total()
            tx_comments.Text = ""
            tx_buyerID.Text = 72001
            findbuyer()
            DateTimePicker1.Focus()
        End If
    End Sub




    Private Sub tx_buyerID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_buyerID.KeyPress
        ' A blank ID becomes 0 so Enter takes the picker path below.
        If tx_buyerID.Text.Trim.Length = 0 Then tx_buyerID.Text = CDbl(0)
        ' CheckBox_selected serves as the buyer list's result flag: cleared before the dialog
        ' opens and read after it closes.
        If e.KeyChar = ChrW(Keys.Enter) AndAlso IsNumeric(tx_buyerID.Text) AndAlso tx_buyerID.Text = 0 Then
            Form_buyer_list.CheckBox_selected.Checked = False
            Form_buyer_list.CheckBox_Customers.Checked = True
            Form_buyer_list.ShowDialog()
            If Form_buyer_list.CheckBox_selected.Checked = True Then
                tx_buyerID.Text = Form_buyer_list.tx_customerCode.Text
                ComboBox_buyers.Text = Form_buyer_list.tx_customerName.Text
                SelectNextControl(sender, True, True, True, True)
            Else
                MessageBox.Show("Please select a client", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
                tx_buyerID.Focus()
            End If

        End If

        ' Runs after the picker block on the same Enter press, so a code just picked from the list
        ' (positive) is looked up at once. A non-numeric or fractional ID such as "5.5" fails
        ' TryParse and clears the name, phone and address.
        If e.KeyChar = ChrW(Keys.Enter) AndAlso (Not IsNumeric(tx_buyerID.Text) OrElse tx_buyerID.Text > 0) Then
            If Integer.TryParse(tx_buyerID.Text, 7) Then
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

    ''' <summary>
    ''' Converts the ID box with CInt, so callers must leave a whole number there; Refresh repaints
    ''' so the new details appear at once.
    ''' </summary>
    Sub findbuyer()
        ComboBox_buyers.Text = Class_center.IDtoaccName(CInt(tx_buyerID.Text))
        Tx_Buyer_phone.Text = Class_clients.AccountID_to_tel(CInt(tx_buyerID.Text))
        Tx_Buyer_address.Text = Class_clients.AccountID_to_address(CInt(tx_buyerID.Text))
        Refresh()
    End Sub

    Private Sub DataGridView1_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentDoubleClick
    End Sub

    Private Sub DataGridView1_GotFocus(sender As Object, e As EventArgs) Handles DataGridView1.GotFocus
        ' Entering an empty grid adds a first row so typing can begin.
        If DataGridView1.Rows.Count = 0 Then
            AddRow()
        End If
    End Sub

    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        ' Sort-number and total cells are skipped by sending Tab, so keyboard entry never stops on
        ' them.
        If e.ColumnIndex = Sortno_Column.Index Or e.ColumnIndex = Total_Column.Index Then
            SendKeys.Send("{TAB}")
        End If

    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        If e.ColumnIndex = ItemID_Column.Index Then
            ' A DBNull item ID is treated as 0.
            Dim currentitem As Integer = If(IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value), 0, DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value)
            If CInt(currentitem) = 0 Then
            Else


            End If
            ' A zero ID, or one whose item name is blank, opens the goods picker; the picked code
            ' gets quantity 1 and the item's last sales price.
            If currentitem = 0 Or Class_center.ItemID_to_name(currentitem).Trim.Length = 0 Then
                Form_list_goods.ShowDialog()
                DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value = Form_list_goods.Tx_code.Text
                currentitem = DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value
                DataGridView1.Rows(e.RowIndex).Cells(Qty_Column.Index).Value = CInt(1)
                DataGridView1.Rows(e.RowIndex).Cells(Price_Column.Index).Value = Class_center.ItemID_to_LastSalesPrice(currentitem)
            End If
            ' The cursor moves to the quantity cell of the row at the binding source position, not
            ' necessarily e.RowIndex.
            DataGridView1.CurrentCell = DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Qty_Column.Index)
        End If
        ' Totals are recalculated after every cell edit, whatever the column.
        calculate_total()
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter is suppressed and replaced by Tab, so it moves across the row instead of down.
            e.SuppressKeyPress = True
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.Delete Then
            ' Delete removes the bound line at the current position before sortRow is called on
            ' what remains.
            InvoicedetailsBindingSource.RemoveCurrent()
            sortRow()
        End If
    End Sub


    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        ' The clicked column chooses the action: delete, print or load into the editor.
        If e.ColumnIndex = Column_delete_list.Index Then
            Dim Invoiceid As Integer = Integer.Parse(CStr(DataGridView2.Rows(e.RowIndex).Cells(Id_Column_invoice_lists.Name).Value))
            Dim rowofgridtodelete As Integer = DataGridView2.Rows(e.RowIndex).Index
            MsgBox("RowOfGridToDelete: " & rowofgridtodelete.ToString)
            Dim dr = MessageBox.Show("Are you sure to delete invoice no: " & Invoiceid.ToString, "Deleting invoice", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            ' On Yes, the header, its rows and its voucher are deleted as type 3, then the grid
            ' row index is used to remove the entry from the header binding source.
            If dr = DialogResult.Yes Then
                Class_invoices.DeleteInvoice_header(Invoiceid, 3, 0)
                Class_invoices.DeleteInvoice_rows(Invoiceid, 3)
                Class_vouchers.Deletevoucher(Invoiceid, 3)
                InvoiceheaderBindingSource.RemoveAt(rowofgridtodelete)
                DataGridView2.Refresh()
                MessageBox.Show("Invoice no: " & Invoiceid.ToString & " has been deleted")
            End If
        End If

        ' The print group box shows while the modal report dialog runs with this entry's ID and
        ' type 3; both group boxes are hidden after it closes.
        If e.ColumnIndex = Column_print.Index Then
            GroupBox_print.Visible = True
            GroupBox_print.Refresh()
            GroupBox_list.Refresh()
            Form_report_invoice.Tx_invoiceID.Text = DataGridView2.Rows(e.RowIndex).Cells(Id_Column_invoice_lists.Name).Value
            Form_report_invoice.TextBox_voucherTypre.Text = CInt(3)
            Form_report_invoice.ShowDialog()
            GroupBox_print.Visible = False
            GroupBox_list.SendToBack()
            GroupBox_list.Visible = False
        End If


        ' Copies the list row's header fields into the editor and looks up the buyer's details,
        ' plus extra amount, discount and date, by voucher ID.
        If e.ColumnIndex = SalesLoad_Column.Index Then
            tx_voucherNo.Text = DataGridView2.Rows(e.RowIndex).Cells(Id_Column_invoice_lists.Name).Value
            tx_buyerID.Text = DataGridView2.Rows(e.RowIndex).Cells(ClientID_Column_invoice_lists.Name).Value
            tx_comments.Text = DataGridView2.Rows(e.RowIndex).Cells(Description_Column_invoice_lists.Name).Value.ToString
            Dim currentinvoicedate As String = DataGridView2.Rows(e.RowIndex).Cells(Fdate_Column_invoice_lists.Name).Value.ToString
            ComboBox_buyers.Text = Class_center.IDtoaccName(tx_buyerID.Text)
            Tx_Buyer_address.Text = Class_center.ClientAccountID2address(tx_buyerID.Text)
            Tx_Buyer_phone.Text = Class_center.ClientAccountID2tel(tx_buyerID.Text)
            Tx_deliveryAddress.Text = Class_center.ClientAccountID2DeliveryAddress(tx_buyerID.Text)
            tx_invoiceno.Text = DataGridView2.Rows(e.RowIndex).Cells(Invno_Column_invoice_lists.Name).Value.ToString
            Tx_extra.Text = Class_center.invID2ExtraAmount(CInt(tx_voucherNo.Text))
            tx_discount.Text = Class_center.invID2DiscountAmount(CInt(tx_voucherNo.Text))
            DateTimePicker1.Value = Class_center.invID2date(tx_voucherNo.Text)

            ' ClearBeforeFill drops the previous lines before the saved quotation's lines are
            ' loaded.
            Invoice_detailsTableAdapter.ClearBeforeFill = True
            Invoice_detailsTableAdapter.FillByQuot(Me.DataSet_invoice.invoice_details, CInt(tx_voucherNo.Text))
            DataGridView1.Refresh()
            For subrows As Integer = 0 To DataGridView1.Rows.Count - 1
                ' Each description is rebuilt from the item ID by joining name, model, brand, part
                ' number and country with spaces, e.g. "Pump X2 Acme P-7 Italy".
                Dim itemid As Integer = DataGridView1.Rows(subrows).Cells(ItemID_Column.Index).Value
                DataGridView1.Rows(subrows).Cells(ItemDescrption_Column.Index).Value = Class_center.ItemID_to_name(itemid) & " " & Class_center.ItemID_to_model(itemid) & " " & Class_center.ItemID_to_brand(itemid) & " " & Class_center.ItemID_to_Partno(itemid) & " " & Class_center.ItemID_to_country(itemid)
            Next subrows
            ' Tax percent is zeroed before the totals are recalculated.
            tx_taxAmountPercent.Text = CDbl(0)

            calculate_total()
            DataGridView1.Refresh()
            GroupBox_list.Visible = False
            BT_Print.Enabled = True
            calculate_total()
            ' A missing currency ID is written back as 1 before its symbol is looked up; the combo
            ' shows that symbol and is disabled with a notice.
            If IsDBNull(DataGridView2.Rows(e.RowIndex).Cells(CurrencyID_Column_invoice_lists.Name).Value) Then
                DataGridView2.Rows(e.RowIndex).Cells(CurrencyID_Column_invoice_lists.Name).Value = 1
            End If
            Dim selectedcurrency As String = Class_center.id2CurrencySymbol(DataGridView2.Rows(e.RowIndex).Cells(CurrencyID_Column_invoice_lists.Name).Value)
            ComboBox1.Text = selectedcurrency
            ComboBox1.Enabled = False
            Label_nochagneCurrency.Visible = True
            tx_invoiceno.Focus()
        End If


    End Sub

    Private Sub DataGridView1_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        ' Mono leaves the cell while a line is being removed or the table cleared, when the grid still has rows the list has dropped.
        If DataGridView1.Rows.Count <> InvoicedetailsBindingSource.Count Then Exit Sub
        If e.ColumnIndex = ItemID_Column.Index Then
            ' Leaving an empty or zero item cell opens the goods picker and fills the code,
            ' quantity 1 and last sales price.
            If IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value) OrElse DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value = 0 Then
                Form_list_goods.ShowDialog()
                DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value = Form_list_goods.Tx_code.Text
                DataGridView1.Rows(e.RowIndex).Cells(Qty_Column.Index).Value = 1
                DataGridView1.Rows(e.RowIndex).Cells(Price_Column.Index).Value = Class_center.ItemID_to_LastSalesPrice(Form_list_goods.Tx_code.Text)
            End If
            ' For any positive ID, including one just picked, the description is rebuilt and
            ' quantity and price are reset to 1 and the last sales price, so leaving the cell
            ' overwrites edited values.
            If Not IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value) Then
                If DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value > 0 Then
                    Dim id As Integer = DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value
                    DataGridView1.Rows(e.RowIndex).Cells(ItemDescrption_Column.Index).Value = Class_center.ItemID_to_name(id) & " " & Class_center.ItemID_to_model(id) & " " & Class_center.ItemID_to_brand(id) & " " & Class_center.ItemID_to_Partno(id) & " " & Class_center.ItemID_to_country(id)
                    DataGridView1.Rows(e.RowIndex).Cells(Qty_Column.Index).Value = 1
                    DataGridView1.Rows(e.RowIndex).Cells(Price_Column.Index).Value = Class_center.ItemID_to_LastSalesPrice(id)
                    calculate_total()
                End If
            End If
        End If


        ' Example: leaving the price cell of the last row with item 5 and total 20 appends a new
        ' row; a zero total or item adds nothing.
        If Not IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Total_Column.Name).Value) And Not IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value) Then
            If e.RowIndex = DataGridView1.Rows.Count - 1 And e.ColumnIndex = Price_Column.Index And DataGridView1.Rows(e.RowIndex).Cells(Total_Column.Name).Value > 0 And DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value > 0 Then
                AddRow()
            End If
        End If
    End Sub

End Class
