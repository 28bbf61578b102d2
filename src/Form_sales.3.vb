' Drives the sales invoice form's two grids and its totals. Clicks on the invoice list grid
' (DataGridView2) branch by column: delete an invoice, print it, open its images, or load it into
' the editor. Leaving a cell in the detail grid (DataGridView1) refreshes that line and then
' recalculates. calculate_total is the shared step that turns the detail lines, tax percent,
' extra, discount and payment boxes into line totals, subtotal, tax, total, paid and remaining
' amounts, and decides whether posting is enabled. Every load path fills those text boxes before
' calling it, because it reads them as its only inputs.
Imports System.Data.OleDb
Partial Public Class Form_sales
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A row can trigger several branches, because each block below tests e.ColumnIndex on its own
    ''' against one grid column.
    ''' </summary>
    Private Sub DataGridView2_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        ' Header clicks report RowIndex -1, and the Rows() lookups below would fail on that index.
        If e.RowIndex < 0 Then
            Exit Sub
        End If

        If e.ColumnIndex = Me.Column_delete_list.Index Then
            ' Or does not short-circuit, so checkAdminofUser runs even when the user id is 0.
            ' Either condition grants delete rights.
            If Talvovio_userid = 0 Or checkAdminofUser(Talvovio_userid) Then
                ' The id cell's value is converted to text and parsed. A non-numeric id throws
                ' here, before any prompt is shown.
                Dim invoiceIdDelete As Integer = Integer.Parse(DataGridView2.Rows(e.RowIndex).Cells(Me.Id_Column_invoice_lists.Name).Value)
                Dim RowOfGridToDelete As Integer = DataGridView2.Rows(e.RowIndex).Index
                MsgBox("RowOfGridToDelete: " & RowOfGridToDelete.ToString())
                ' Nothing is removed unless the user answers Yes. The header, the rows and the
                ' vouchers are then deleted in that order, each with the same invoice id and the
                ' value 2.
                If MessageBox.Show("Are you sure to delete invoice no: " & invoiceIdDelete.ToString(), "Deleting invoice", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                    'Delete Invoice header 
                    DeleteInvoice_header(invoiceIdDelete, 2, 0)
                    'Delete Invoice rows
                    DeleteInvoice_rows(invoiceIdDelete, 2)
                    'Delete Vouchers rows
                    Deletevoucher(invoiceIdDelete, 2)
                    ' The database deletes above have already run, so dropping the entry from the
                    ' binding source only brings the list grid into line without a reload.
                    InvoiceheaderBindingSource.RemoveAt(RowOfGridToDelete)
                    DataGridView2.Refresh()
                    MessageBox.Show("Invoice no: " & invoiceIdDelete.ToString() & " has been deleted")
                End If
            Else
                MsgBox("Only Administrators can delete invoices")
            End If
        End If

        If e.ColumnIndex = Me.Column_print.Index Then
            GroupBox_print.Visible = True
            ' These repaints happen before ShowDialog, because the modal report blocks the form
            ' until it closes.
            GroupBox_print.Refresh()
            GroupBox_list.Refresh()
            ' The report form is the default instance. It receives the invoice id and
            ' VoucherType_invoice through its text boxes before it is shown.
            Form_report_invoice.Tx_invoiceID.Text = DataGridView2.Rows(e.RowIndex).Cells(Me.Id_Column_invoice_lists.Name).Value
            Form_report_invoice.TextBox_voucherTypre.Text = VoucherType_invoice
            Form_report_invoice.ShowDialog()
            ' Once the report closes, both group boxes are hidden and the user is back in the
            ' editor.
            GroupBox_print.Visible = False
            GroupBox_list.SendToBack()
            GroupBox_list.Visible = False
        End If

        If e.ColumnIndex = Me.MD_Column.Index Then
            ' The id box on the images form is locked so that it stays on the clicked invoice.
            Form_images.TextBox_invoiceID.Enabled = False
            Form_images.TextBox_vtype.Text = VoucherType_invoice
            Form_images.TextBox_invoiceID.Text = DataGridView2.Rows(e.RowIndex).Cells(Me.Id_Column_invoice_lists.Name).Value
            Form_images.ShowDialog()
        End If

        If e.ColumnIndex = Me.SalesLoad_Column.Index Then
            If Talvovio_userid = 0 Or checkAdminofUser(Talvovio_userid) Then
                ' The payment boxes are zeroed first so nothing from a previously loaded invoice
                ' survives. They are refilled from the row further down.
                Tx_ATMAmount.Text = 0
                Tx_AmountCash.Text = 0
                Tx_AmountPaidCheque.Text = 0

                ' Header fields are copied straight from the list grid's row. The buyer id copied
                ' here drives the name, address, phone and delivery lookups that follow.
                tx_voucherNo.Text = DataGridView2.Rows(e.RowIndex).Cells(Me.Id_Column_invoice_lists.Name).Value
                tx_buyerID.Text = DataGridView2.Rows(e.RowIndex).Cells(Me.ClientID_Column_invoice_lists.Name).Value
                tx_salesperson_id.Text = DataGridView2.Rows(e.RowIndex).Cells(Me.SalesPersonID_Column_invoice_lists.Name).Value

                tx_comments.Text = DataGridView2.Rows(e.RowIndex).Cells(Me.Description_Column_invoice_lists.Name).Value.ToString
                Dim fdate As String = DataGridView2.Rows(e.RowIndex).Cells(Me.Fdate_Column_invoice_lists.Name).Value.ToString

                ComboBox_buyers.Text = Class_center.IDtoaccName(tx_buyerID.Text)
                Tx_Buyer_address.Text = Class_center.ClientAccountID2address(tx_buyerID.Text)
                Tx_Buyer_phone.Text = Class_center.ClientAccountID2tel(tx_buyerID.Text)
                Tx_deliveryAddress.Text = Class_center.ClientAccountID2DeliveryAddress(tx_buyerID.Text)

                tx_invoiceno.Text = DataGridView2.Rows(e.RowIndex).Cells(Me.Invno_Column_invoice_lists.Name).Value.ToString

                'Check payment info 
                Tx_ATMAmount.Text = IIf(IsDBNull(DataGridView2.Rows(e.RowIndex).Cells(Me.ATMAmountt.Name).Value), 0, (DataGridView2.Rows(e.RowIndex).Cells(Me.ATMAmountt.Name).Value))
                ' IIf evaluates both branches. A DBNull payment cell becomes 0 for amounts or an
                ' empty string for card and cheque text.
                Tx_AmountCash.Text = IIf(IsDBNull(DataGridView2.Rows(e.RowIndex).Cells(Me.CashAmountt.Name).Value), 0, (DataGridView2.Rows(e.RowIndex).Cells(Me.CashAmountt.Name).Value))
                Tx_AmountPaidCheque.Text = IIf(IsDBNull(DataGridView2.Rows(e.RowIndex).Cells(Me.CheckAmountt.Name).Value), 0, (DataGridView2.Rows(e.RowIndex).Cells(Me.CheckAmountt.Name).Value))
                Tx_card_name.Text = IIf(IsDBNull(DataGridView2.Rows(e.RowIndex).Cells(Me.POSCardName.Name).Value), "", (DataGridView2.Rows(e.RowIndex).Cells(Me.POSCardName.Name).Value))
                Tx_SNOfCheque.Text = IIf(IsDBNull(DataGridView2.Rows(e.RowIndex).Cells(Me.SnOFCheque.Name).Value), "", (DataGridView2.Rows(e.RowIndex).Cells(Me.SnOFCheque.Name).Value))
                Tx_bankOfCheque.Text = IIf(IsDBNull(DataGridView2.Rows(e.RowIndex).Cells(Me.BankOfCheque.Name).Value), "", (DataGridView2.Rows(e.RowIndex).Cells(Me.BankOfCheque.Name).Value))
                Tx_BankAccountOfCheque.Text = IIf(IsDBNull(DataGridView2.Rows(e.RowIndex).Cells(Me.Check_bank_acc.Name).Value), "", (DataGridView2.Rows(e.RowIndex).Cells(Me.Check_bank_acc.Name).Value))

                ' Extra and discount come from helper lookups by invoice id rather than from the
                ' list grid.
                Tx_extra.Text = invID2ExtraAmount(tx_voucherNo.Text)
                tx_discount.Text = invID2DiscountAmount(tx_voucherNo.Text)

                Me.DateTimePicker1.Value = invID2date(tx_voucherNo.Text)
                ' ClearBeforeFill makes the fill replace the detail lines of any invoice already
                ' shown instead of appending to them.
                Me.Invoice_detailsTableAdapter.ClearBeforeFill = True
                Me.Invoice_detailsTableAdapter.FillByInvoiceID(Me.DataSet_invoice.invoice_details, tx_voucherNo.Text)

                ' fetching sales tax account
                tx_taxAmountPercent.Text = ActiveProfile_to_SalesTaxAmount()

                Me.DataGridView1.Refresh()
                GroupBox_list.Visible = False

                BT_Print.Enabled = True


                ' This first pass works out totals from the lines, tax percent and payment boxes
                ' filled above.
                calculate_total()
                ' A row with no currency is given id 1. The value is written back into the cell so
                ' the symbol lookup below always gets a value.
                If IsDBNull(DataGridView2.Rows(e.RowIndex).Cells(Me.CurrencyID_Column_invoice_lists.Name).Value) Then
                    DataGridView2.Rows(e.RowIndex).Cells(Me.CurrencyID_Column_invoice_lists.Name).Value = 1
                End If


                Dim currefcysign As String = id2CurrencySymbol(DataGridView2.Rows(e.RowIndex).Cells(Me.CurrencyID_Column_invoice_lists.Name).Value)
                ComboBox1.Text = currefcysign
                ' The currency of a loaded invoice is locked, and the label tells the user so.
                ComboBox1.Enabled = False
                Label_nochagneCurrency.Visible = True
                BT_Print.Visible = True
                BT_post.Enabled = True
                ' This runs after BT_post is enabled, so the post button ends up in whatever state
                ' calculate_total sets. For example, a cash invoice with a balance left is
                ' disabled again.
                calculate_total()


                tx_invoiceno.Focus()
            Else
                MsgBox("Only Administrators allowed to edit invoices !")
            End If
        End If


    End Sub


    ''' <summary>
    ''' Shared, so it works on the default Form_sales instance rather than Me. It takes an invoice
    ''' id and fills the whole editor from stored data.
    ''' </summary>
    Public Shared Function Load_Saved_sales(ByVal _invid As Integer)

        Form_sales.tx_voucherNo.Text = _invid
        Dim currID As Integer
        ' The text boxes are passed ByRef. VB copies each property in and writes the helper's
        ' result back after the call. currID is filled the same way and used for the currency
        ' symbol below.
        invID2informationByRef(_invid, 0, Form_sales.tx_invoiceno.Text, Form_sales.tx_comments.Text, Form_sales.Tx_extra.Text, Form_sales.tx_taxAmount.Text, Form_sales.tx_discount.Text, Form_sales.DateTimePicker1.Value, Form_sales.tx_buyerID.Text, Form_sales.tx_salesperson_id.Text, Form_sales.Tx_purchaseOrderNo.Text, Form_sales.Tx_AmountCash.Text, Form_sales.Tx_AmountPaidCheque.Text, Form_sales.Tx_ATMAmount.Text, "", currID)

        Form_sales.ComboBox_buyers.Text = IDtoaccName(Form_sales.tx_buyerID.Text)
        Form_sales.Tx_Buyer_address.Text = ClientAccountID2address(Form_sales.tx_buyerID.Text)
        Form_sales.Tx_Buyer_phone.Text = ClientAccountID2tel(Form_sales.tx_buyerID.Text)
        Form_sales.Tx_deliveryAddress.Text = ClientAccountID2DeliveryAddress(Form_sales.tx_buyerID.Text)

        Form_sales.Invoice_detailsTableAdapter.ClearBeforeFill = True
        ' The detail lines are reloaded for _invid and replace any lines already bound.
        Form_sales.Invoice_detailsTableAdapter.FillByInvoiceID(Form_sales.DataSet_invoice.invoice_details, _invid)

        ' fetching sales tax account
        Form_sales.tx_taxAmountPercent.Text = ActiveProfile_to_SalesTaxAmount()

        Form_sales.DataGridView1.Refresh()
        Form_sales.GroupBox_list.Visible = False

        Form_sales.BT_Print.Enabled = True


        ' Runs after the lines, tax percent, extra, discount and payment boxes are in place,
        ' because calculate_total reads every one of them.
        Form_sales.calculate_total()

        Dim currefcysign As String = id2CurrencySymbol(currID)
        Form_sales.ComboBox1.Text = currefcysign

        ' A reopened invoice keeps its currency; the combo is locked and the label explains why.
        Form_sales.ComboBox1.Enabled = False
        Form_sales.Label_nochagneCurrency.Visible = True

        Form_sales.tx_invoiceno.Focus()
    End Function

    Private Sub DataGridView1_CellLeave(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        ' Mono leaves and enters cells while a line is being removed or the table cleared, after the list has dropped
        ' the line and before the grid drops its row; the rows then do not match the lines, so nothing is done.
        If DataGridView1.Rows.Count <> InvoicedetailsBindingSource.Count Then Exit Sub
        ' Leaving the item id cell fills the description from that id. An empty id is looked up as
        ' 0.
        If e.ColumnIndex = Me.ItemID_Column.Index Then
            Dim itemID As Integer = IIf(IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Name).Value), 0, DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index).Value)
            DataGridView1.Rows(e.RowIndex).Cells(Me.ItemDescrption_Column.Name).Value = ItemID_to_FullNameProduct(itemID)
        End If


        ' When both service dates are set and the start is earlier, Qty becomes the whole days
        ' between them. For example, a start three days and some hours before the end gives Qty 3,
        ' because TimeSpan.Days drops partial days.
        If Not IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Me.SFromDate.Name).Value) And Not IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Me.SToDate.Name).Value) Then
            If (DataGridView1.Rows(e.RowIndex).Cells(Me.SFromDate.Name).Value) < (DataGridView1.Rows(e.RowIndex).Cells(Me.SToDate.Name).Value) Then
                Dim sdate1 As Date = (DataGridView1.Rows(e.RowIndex).Cells(Me.SFromDate.Name).Value)
                Dim sdate2 As Date = (DataGridView1.Rows(e.RowIndex).Cells(Me.SToDate.Name).Value)
                Dim difference As TimeSpan = sdate2.Subtract(sdate1)
                DataGridView1.Rows(e.RowIndex).Cells(Me.Qty_Column.Name).Value = difference.Days
            End If
        End If

        ' Totals are recalculated on every cell leave, so any edit to qty, price or discount shows
        ' up at once.
        calculate_total()
    End Sub


    ''' <summary>
    ''' Recomputes every line and the invoice totals from scratch. It is called after loads, edits
    ''' and row changes.
    ''' </summary>
    Public Sub calculate_total()


        ' Totals restart at zero so that repeated calls never accumulate.
        Me.Tx_subTotal.Text = 0
        Me.Tx_subTotal_digit.Text = 0
        Me.Tx_Total.Text = 0
        For i = 0 To DataGridView1.Rows.Count - 1

            ' Sortno is renumbered 1..n on every pass, so deleted or added lines never leave gaps.
            DataGridView1.Rows(i).Cells(Sortno_Column.Name).Value = i + 1
            If Not IsDBNull(DataGridView1.Rows(i).Cells(Me.Qty_Column.Name).Value) And Not IsDBNull(DataGridView1.Rows(i).Cells(Me.Price_Column.Name).Value) Then

                Dim ttpplrow As Decimal
                ttpplrow = 0
                ' The line total is qty × price − discount, with a missing discount counted as 0.
                ' For example, qty 3, price 10 and discount 5 give 25.
                ttpplrow = (DataGridView1.Rows(i).Cells(Me.Qty_Column.Name).Value * DataGridView1.Rows(i).Cells(Me.Price_Column.Name).Value) - IIf(IsDBNull(DataGridView1.Rows(i).Cells(Me.Discount_Column.Name).Value), 0, DataGridView1.Rows(i).Cells(Me.Discount_Column.Name).Value)
                DataGridView1.Rows(i).Cells(Me.Total_Column.Name).Value = ttpplrow

            Else
                DataGridView1.Rows(i).Cells(Me.Total_Column.Name).Value = 0

            End If
            ' tx_taxAmountPercent must already hold a number here, since the empty-text fallback
            ' further down runs only after this loop.
            Dim _taxpercent As Decimal = tx_taxAmountPercent.Text
            Dim _taxamount As Decimal = DataGridView1.Rows(i).Cells(Me.Total_Column.Index).Value
            ' The tax-inclusive line amount is the line total plus its percentage. For example, 25
            ' at 9 percent gives 25 + 0.25 × 9 = 27.25.
            DataGridView1.Rows(i).Cells(Me.Total_amount_main_column.Index).Value = _taxamount + ((_taxamount / 100) * _taxpercent)
            ' The subtotal sums only pre-tax line totals. Tax is added once for the whole invoice
            ' below.
            Me.Tx_subTotal.Text = Decimal.Parse(Me.Tx_subTotal.Text) + Decimal.Parse(DataGridView1.Rows(i).Cells(Me.Total_Column.Name).Value)

        Next

        ' The digit box keeps the plain subtotal, because Tx_subTotal is currency-formatted at the
        ' end. Tax is computed from this copy.
        Me.Tx_subTotal_digit.Text = Me.Tx_subTotal.Text
        If 1 = 1 Then
            tx_taxAmount.Text = 0
            If tx_taxAmountPercent.Text = "" Then
                tx_taxAmountPercent.Text = ActiveProfile_to_SalesTaxAmount()
            End If
            If tx_taxAmountPercent.Text = 0 Then
            End If
            ' Parsing and writing the percent back leaves the box holding a normalized decimal.
            tx_taxAmountPercent.Text = Decimal.Parse(tx_taxAmountPercent.Text)
            tx_taxAmountPercent.Refresh()
            If tx_taxAmountPercent.Text > 0 Then


                ' Tax is percent × subtotal / 100. For example, 9 percent of 100 gives 9.
                tx_taxAmount.Text = tx_taxAmountPercent.Text * Tx_subTotal_digit.Text / 100
            Else
                tx_taxAmount.Text = 0
            End If


        End If

        Me.Tx_Total.Text = 0
        ' Everything below runs only for a positive subtotal. With no priced lines, the paid,
        ' remaining and post-button state stay as they were.
        If Tx_subTotal.Text > 0 Then
            Try

                ' Total = subtotal + extra + tax − discount. For example, 100 + 5 + 9 − 4 gives
                ' 110. If any box fails to parse, the total stays at the 0 set just above.
                Tx_Total.Text = Decimal.Parse(Tx_subTotal.Text) + Decimal.Parse(Tx_extra.Text) + Decimal.Parse(tx_taxAmount.Text) - Decimal.Parse(tx_discount.Text)
            Catch ex As Exception
            End Try
            Tx_Total_net_to_pay.Text = Tx_Total.Text
            Tx_Total_paid.Text = 0

            ' Val treats text that does not start with a number as 0, so a blank payment box adds
            ' nothing.
            Tx_Total_paid.Text = Val(Tx_AmountCash.Text) + Val(Tx_AmountPaidCheque.Text) + Val(Tx_ATMAmount.Text)
            Tx_Total_paid.Text = Decimal.Round(Decimal.Parse(Tx_Total_paid.Text), 2)
            ' A cash invoice (payment tabs hidden) counts as paid in full, so it can be posted.
            If tx_buyerID.Text = 72001 And RadioButton_cashInvoice.Checked = True Then
                ' Tx_Total is still plain here, because currency formatting happens further down.
                Tx_Total_paid.Text = Math.Round(System.Convert.ToDecimal(Tx_Total.Text), 2)
            End If

            Try
                ' Remaining is total minus paid, rounded to 2 places. For example, 110 − 55 gives
                ' 55. A parse failure shows 0.
                Tx_Total_remained.Text = Decimal.Parse(Tx_Total.Text) - Decimal.Parse(Tx_Total_paid.Text)
                Tx_Total_remained.Text = Decimal.Round(Decimal.Parse(Tx_Total_remained.Text), 2)
            Catch ex As Exception
                Tx_Total_remained.Text = 0
            End Try

            If Tx_Total_net_to_pay.Text > 0 Then

                ' Tx_Total_net_to_pay2 keeps the plain decimal, while the visible net-to-pay box
                ' is turned into formatted currency text.
                Tx_Total_net_to_pay2.Text = Decimal.Parse(Tx_Total_net_to_pay.Text)
                Tx_Total_net_to_pay.Text = FormatCurrency(Tx_Total_net_to_pay.Text)
            End If
            Tx_Total_net_to_pay.Refresh()
            ' Formatting comes last, after every calculation that needs the plain numbers.
            Tx_Total.Text = FormatCurrency(Me.Tx_Total.Text)
            Me.Tx_subTotal.Text = FormatCurrency(Me.Tx_subTotal.Text)
            If Tx_Total_net_to_pay.Text <> 0 Then
                ' Paid percent is paid × 100 / net. For example, 55 of 110 gives 50. A zero net
                ' shows 0 and avoids dividing by zero.
                Tx_Total_paid_percent.Text = Decimal.Parse(Tx_Total_paid.Text * 100 / Tx_Total_net_to_pay.Text)
            Else
                Tx_Total_paid_percent.Text = 0
            End If


            ' A cash invoice can be posted only when nothing remains to pay. Any other invoice can
            ' always be posted.
            If RadioButton_cashInvoice.Checked = True Then
                If Tx_Total_remained.Text = 0 Then
                    BT_post.Enabled = True
                Else
                    BT_post.Enabled = False

                End If
            Else
                BT_post.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Appends a detail line with default values, commits it, and puts the cursor on its item id
    ''' cell.
    ''' </summary>
    Public Sub AddRow()
        BT_post.Enabled = True

        ' MoveLast makes Position point at the new entry, and Position is then used as the grid
        ' row index for the defaults.
        Me.InvoicedetailsBindingSource.AddNew()
        Me.InvoicedetailsBindingSource.MoveLast()

        ' (Default row values assignment)
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Me.Id_Column.Index).Value = tx_voucherNo.Text
        ' The store id is the first character of the selected store text, so "3…" gives 3. A store
        ' must be selected and its text must begin with a digit.
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Me.StoreID_Column.Index).Value = Convert.ToDecimal(ComboBox_stores.SelectedItem.ToString.Substring(0, 1))
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Me.ItemID_Column.Index).Value = 0
        ' This Sortno is provisional; calculate_total and sortRow renumber the lines afterwards.
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Me.Sortno_Column.Index).Value = DataGridView1.Rows.Count + 1
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Me.ItemDescrption_Column.Index).Value = ""
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Me.Price_Column.Index).Value = 0
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Me.Qty_Column.Index).Value = 0
        ' Mono's grid shows a new line twice when it is committed with list events on, so it is committed quietly.
        Me.InvoicedetailsBindingSource.RaiseListChangedEvents = False
        Me.InvoicedetailsBindingSource.EndEdit()
        Me.InvoicedetailsBindingSource.RaiseListChangedEvents = True
        CheckBox1.Checked = True

        ' The cursor lands on the item id text column of the new line, ready for entry.
        DataGridView1.CurrentCell = DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Me.itemIDtxt_Column.Index)
        DataGridView1.Focus()
    End Sub

    ''' <summary>
    ''' Returns the string with each digit's character code raised by 1728; every other character is
    ''' copied unchanged. For example, '5' (code 53) becomes code 1781.
    ''' </summary>
    Public Function FarsiNumber(ByVal str As String) As String
        Dim sFarsiNum As String = ""
        Dim chars() As Char = str.ToCharArray
        For Each c As Char In chars
            If IsNumeric(c) = True Then
                sFarsiNum &= ChrW(1728 + AscW(c))
            Else
                sFarsiNum &= c.ToString
            End If
        Next
        Return sFarsiNum
    End Function

    ''' <summary>
    ''' Renumbers Sortno 1..n by position. With one line or none it does nothing, so a single line
    ''' keeps the Sortno it already has.
    ''' </summary>
    Public Sub sortRow()
        If InvoicedetailsBindingSource.Count > 1 Then
            For i = 0 To InvoicedetailsBindingSource.Count - 1
                ' Grid row i is addressed by the binding source count, which relies on grid rows
                ' matching binding source entries one to one.
                Me.DataGridView1.Rows(i).Cells(Me.Sortno_Column.Index).Value = i + 1
            Next
        End If
    End Sub

End Class
