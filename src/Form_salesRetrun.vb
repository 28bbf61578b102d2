' Runs the line grid of a sales return form, where each line is bound to the invoice details
' binding source. Grid events fill in item defaults, skip computed columns, delete and renumber
' lines, and recompute totals after every edit or cell change. calculate_total rebuilds the line
' totals, subtotal, tax, grand total and paid and remaining amounts from the grid. Sort numbers
' and line totals are rewritten on each pass, so they should be treated as derived values. AddRow,
' sortRow and RemoveBadRows keep the list usable: there is always a blank line to type into, and
' half-filled lines can be dropped.
Imports System.Data.OleDb
Partial Public Class Form_salesRetrun
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        ' The sort number and total are filled by code, so Tab moves past them.
        If e.ColumnIndex = Sortno_Column.Index Or e.ColumnIndex = Total_Column.Index Then SendKeys.Send("{TAB}")
    End Sub

    ''' <summary>
    ''' An item id of 0, or one with no name, opens the goods list. A line still at quantity or price 0
    ''' gets quantity 1 and the item's last sales price; then the quantity is asked for.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        If e.ColumnIndex = ItemID_Column.Index Then
            Dim r As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
            ' Val of an empty or null cell gives 0, so a blank item ID takes the same path as ID 0
            ' and opens the goods list.
            Dim currentitem As Integer = Val(Convert.ToString(r.Cells(ItemID_Column.Index).Value))
            ' Or evaluates both sides, so ItemID_to_name is called even when the ID is 0.
            If currentitem = 0 Or Class_center.ItemID_to_name(currentitem).Trim.Length = 0 Then
                Form_list_goods.ShowDialog()
                ' The item cell takes the code text from the goods list dialog as is, and
                ' currentitem is then read back from that same text.
                r.Cells(ItemID_Column.Name).Value = Form_list_goods.Tx_code.Text
                currentitem = Val(Form_list_goods.Tx_code.Text)
            End If
            If Val(Convert.ToString(r.Cells(Qty_Column.Index).Value)) = 0 Then r.Cells(Qty_Column.Index).Value = 1
            ' The price is only filled when it is 0, so a price the user typed in is kept.
            If Val(Convert.ToString(r.Cells(Price_Column.Index).Value)) = 0 Then r.Cells(Price_Column.Index).Value = Class_center.ItemID_to_LastSalesPrice(currentitem)
            ' The cell is found by the binding source position rather than e.RowIndex, so focus
            ' goes to the quantity column of the current list item.
            DataGridView1.CurrentCell = DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Qty_Column.Index)
        End If
        calculate_total()
    End Sub

    Private Sub DataGridView1_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        ' Mono leaves the cell while a line is being removed or the table cleared, when the grid still has rows the list has dropped.
        If DataGridView1.Rows.Count <> InvoicedetailsBindingSource.Count Then Exit Sub
        ' Leaving the item cell shows the item's full name; every cell left recomputes the totals.
        If e.ColumnIndex = ItemID_Column.Index Then
            ' The description is looked up from the numeric value of the item cell, so an item ID
            ' of 0 or a blank one is passed as 0.
            DataGridView1.Rows(e.RowIndex).Cells(ItemDescrption_Column.Index).Value = ItemID_to_FullNameProduct(Val(Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value)))
        End If
        calculate_total()
    End Sub

    Private Sub DataGridView1_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentDoubleClick
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        ' Enter moves across the line as Tab does; Delete removes the line and renumbers the rest.
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key press stops the grid's own Enter handling, which would move down
            ' a row, so only the sent Tab moves the focus.
            e.SuppressKeyPress = True
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.Delete Then
            InvoicedetailsBindingSource.RemoveCurrent()
            ' sortRow also adds a blank line when at most one line is left, so deleting the last
            ' lines never leaves the grid empty.
            sortRow()
        End If
    End Sub

    ''' <summary>
    ''' Resets the totals to 0, then renumbers every row and sums the line totals. It adds tax from
    ''' the percentage box (or the header VAT when that box is 0), and finally derives the net, paid
    ''' and remaining amounts.
    ''' </summary>
    Sub calculate_total()
        Me.Tx_subTotal.Text = (0)
        Me.Tx_subTotal_digit.Text = (0)
        Me.Tx_Total.Text = (0)
        For i = 0 To Me.DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(Me.Sortno_Column.Name).Value = i + 1
            If Not IsDBNull(Me.DataGridView1.Rows(i).Cells(Me.Qty_Column.Name).Value) And Not IsDBNull(Me.DataGridView1.Rows(i).Cells(Me.Price_Column.Name).Value) Then
                Dim res As Decimal = Nothing
                ' Line total is quantity times price minus discount, with a null discount counted
                ' as 0. For example, quantity 3, price 10 and discount 5 give 25.
                res = (Me.DataGridView1.Rows(i).Cells(Me.Qty_Column.Name).Value * Me.DataGridView1.Rows(i).Cells(Me.Price_Column.Name).Value) - IIf(IsDBNull(Me.DataGridView1.Rows(i).Cells(Me.Discount_Column.Name).Value), 0, Me.DataGridView1.Rows(i).Cells(Me.Discount_Column.Name).Value)
                Me.DataGridView1.Rows(i).Cells(Me.Total_Column.Name).Value = res
            Else
                Me.DataGridView1.Rows(i).Cells(Me.Total_Column.Name).Value = 0
            End If
            ' The subtotal is kept as plain text and parsed back on each row. This works because
            ' it was reset to 0 above rather than left in currency format.
            Me.Tx_subTotal.Text = Decimal.Parse(Me.Tx_subTotal.Text) + Decimal.Parse(Me.DataGridView1.Rows(i).Cells(Me.Total_Column.Name).Value)
        Next
        ' The unformatted subtotal is copied here because Tx_subTotal is currency-formatted at the
        ' end, while the tax step below needs a plain number.
        Me.Tx_subTotal_digit.Text = Me.Tx_subTotal.Text
        ''''''''''' taxAmount
        Me.tx_taxAmount.Text = (0)
        If Me.tx_taxAmountPercent.Text = "" Then
            Me.tx_taxAmountPercent.Text = 0
        End If
        ' A percentage of 0 is always replaced by the header VAT rate, so a rate of 0 cannot be
        ' kept here.
        If Me.tx_taxAmountPercent.Text = 0 Then
            Me.tx_taxAmountPercent.Text = Decimal.Parse(Form_invoice_header.TextBox_sales_VAT_Amount.Text)
        End If
        Me.tx_taxAmountPercent.Text = Decimal.Parse(Me.tx_taxAmountPercent.Text)
        Me.tx_taxAmountPercent.Refresh()
        If Me.tx_taxAmountPercent.Text > 0 Then
            ' Tax is the percentage of the unformatted subtotal. For example, a rate of 9 on a
            ' subtotal of 200 gives 18.
            Me.tx_taxAmount.Text = Me.tx_taxAmountPercent.Text * Me.Tx_subTotal_digit.Text / 100
        Else : Me.tx_taxAmount.Text = (0)
        End If
        Me.Tx_Total.Text = (0)
        If Me.Tx_subTotal.Text > 0 Then
            Try
                ' If any of the four boxes does not parse, the exception is swallowed and Tx_Total
                ' stays 0.
                Me.Tx_Total.Text = Decimal.Parse(Me.Tx_subTotal.Text) + Decimal.Parse(Me.Tx_extra.Text) + Decimal.Parse(Me.tx_taxAmount.Text) - Decimal.Parse(Me.tx_discount.Text)
            Catch ex As Exception
            End Try
            If Me.tx_buyerID.Text = 72001 Then Me.Tx_Total_paid.Text = Me.Tx_Total.Text
            Me.Tx_Total_net_to_pay.Text = Me.Tx_Total.Text
            ' For a cash purchase, both the cash payment and the paid amount follow the net total,
            ' so the remainder works out to 0.
            If Me.CheckBox_cashPurchase.Checked = True Then
                Me.tx_cash_payment.Text = Me.Tx_Total_net_to_pay.Text
                Me.Tx_Total_paid.Text = Me.Tx_Total_net_to_pay.Text
            End If
            Me.Tx_Total_remained.Text = Me.Tx_Total.Text - Me.Tx_Total_paid.Text

            ' Only these three boxes are formatted as currency. When the subtotal is not above 0,
            ' this block is skipped and they keep the plain 0 set above.
            Me.Tx_Total_net_to_pay.Text = FormatCurrency(Me.Tx_Total_net_to_pay.Text)
            Me.Tx_Total.Text = FormatCurrency(Me.Tx_Total.Text)
            Me.Tx_subTotal.Text = FormatCurrency(Me.Tx_subTotal.Text)

        End If

    End Sub
    ''' <summary>
    ''' Works like calculate_total with three differences. A nonzero tax amount is kept, and tax is
    ''' recomputed from the percentage only when the amount is 0. The header VAT is used only when
    ''' the percentage box is empty. The cash purchase box is not applied.
    ''' </summary>
    Sub calculate_total01()
        Me.Tx_subTotal.Text = (0)
        Me.Tx_subTotal_digit.Text = (0)
        Me.Tx_Total.Text = (0)
        For i = 0 To Me.DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(Me.Sortno_Column.Name).Value = i + 1
            If Not IsDBNull(Me.DataGridView1.Rows(i).Cells(Me.Qty_Column.Name).Value) And Not IsDBNull(Me.DataGridView1.Rows(i).Cells(Me.Price_Column.Name).Value) Then
                Dim res As Decimal = Nothing
                res = (Me.DataGridView1.Rows(i).Cells(Me.Qty_Column.Name).Value * Me.DataGridView1.Rows(i).Cells(Me.Price_Column.Name).Value) - IIf(IsDBNull(Me.DataGridView1.Rows(i).Cells(Me.Discount_Column.Name).Value), 0, Me.DataGridView1.Rows(i).Cells(Me.Discount_Column.Name).Value)
                Me.DataGridView1.Rows(i).Cells(Me.Total_Column.Name).Value = res
            Else
                Me.DataGridView1.Rows(i).Cells(Me.Total_Column.Name).Value = 0
            End If
            Me.Tx_subTotal.Text = Decimal.Parse(Me.Tx_subTotal.Text) + Decimal.Parse(Me.DataGridView1.Rows(i).Cells(Me.Total_Column.Name).Value)
        Next
        Me.Tx_subTotal_digit.Text = Me.Tx_subTotal.Text
        If Me.tx_taxAmount.Text = "" Then
            Me.tx_taxAmount.Text = 0
        End If
        If Me.tx_taxAmountPercent.Text = "" Then
            Me.tx_taxAmountPercent.Text = Decimal.Parse(Form_invoice_header.TextBox_sales_VAT_Amount.Text)
        End If
        If Me.tx_taxAmount.Text = 0 Then
            Me.tx_taxAmount.Text = (Me.tx_taxAmountPercent.Text / 100) * Me.Tx_subTotal_digit.Text
        End If
        Me.Tx_Total.Text = (0)
        If Me.Tx_subTotal.Text > 0 Then
            Try
                Me.Tx_Total.Text = Decimal.Parse(Me.Tx_subTotal.Text) + Decimal.Parse(Me.Tx_extra.Text) + Decimal.Parse(Me.tx_taxAmount.Text) - Decimal.Parse(Me.tx_discount.Text)
            Catch ex As Exception
            End Try
            If Me.tx_buyerID.Text = 72001 Then Me.Tx_Total_paid.Text = Me.Tx_Total.Text
            Me.Tx_Total_net_to_pay.Text = Me.Tx_Total.Text
            Me.Tx_Total_remained.Text = Me.Tx_Total.Text - Me.Tx_Total_paid.Text

            Me.Tx_Total_net_to_pay.Text = FormatCurrency(Me.Tx_Total_net_to_pay.Text)
            Me.Tx_Total.Text = FormatCurrency(Me.Tx_Total.Text)
            Me.Tx_subTotal.Text = FormatCurrency(Me.Tx_subTotal.Text)

        End If

    End Sub
    Sub AddRow()
        ' AddNew followed by MoveLast puts Position on the new item, and every write below goes to
        ' that row through Position.
        InvoicedetailsBindingSource.AddNew()
        InvoicedetailsBindingSource.MoveLast()
        Me.DataGridView1.Rows(Me.InvoicedetailsBindingSource.Position).Cells(Me.pricecode_column.Name).Value = 0
        Me.DataGridView1.Rows(Me.InvoicedetailsBindingSource.Position).Cells(Me.Id_Column.Index).Value = tx_voucherNo.Text
        Me.DataGridView1.Rows(Me.InvoicedetailsBindingSource.Position).Cells(Me.ItemID_Column.Index).Value = 0
        ' This number is provisional: calculate_total and sortRow rewrite every sort number from
        ' the row order.
        Me.DataGridView1.Rows(Me.InvoicedetailsBindingSource.Position).Cells(Me.Sortno_Column.Index).Value = Me.DataGridView1.Rows.Count + 1
        Me.DataGridView1.Rows(Me.InvoicedetailsBindingSource.Position).Cells(Me.ItemDescrption_Column.Index).Value = ""
        Me.DataGridView1.Rows(Me.InvoicedetailsBindingSource.Position).Cells(Me.StoreID_Column.Index).Value = 1
        Me.DataGridView1.Rows(Me.InvoicedetailsBindingSource.Position).Cells(Me.Price_Column.Index).Value = 0
        Me.DataGridView1.Rows(Me.InvoicedetailsBindingSource.Position).Cells(Me.Qty_Column.Index).Value = 0
        ' Mono's grid shows a new line twice when it is committed with list events on, so it is committed quietly.
        Me.InvoicedetailsBindingSource.RaiseListChangedEvents = False
        Me.InvoicedetailsBindingSource.EndEdit()
        Me.InvoicedetailsBindingSource.RaiseListChangedEvents = True
        Me.CheckBox1.Checked = True
        ' Focus goes to the item cell of the last row so that typing starts with the item ID.
        Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(Me.DataGridView1.Rows.Count - 1).Cells(Me.ItemID_Column.Index)
    End Sub
    ''' <summary>
    ''' Shifts every character that IsNumeric accepts by 1728 code points and leaves all other
    ''' characters unchanged. For example, '7' (55) becomes code point 1783, U+06F7, an extended
    ''' Arabic-Indic digit. An empty string comes back empty.
    ''' </summary>
    Public Function FarsiNumber(ByVal str As String) As String

        Dim intIndex As Integer
        Dim FaNumber As String = ""

        For intIndex = 0 To str.Length - 1
            If IsNumeric(str.Chars(intIndex)) Then
                FaNumber += ChrW(AscW(str.Chars(intIndex)) + 1728)
            Else
                FaNumber += str.Chars(intIndex)
            End If
        Next

        Return FaNumber
    End Function
    Sub sortRow()
        ' With one line or none, the line is not renumbered; a blank line is appended instead.
        If Me.InvoicedetailsBindingSource.Count > 1 Then
            For i = 0 To Me.InvoicedetailsBindingSource.Count - 1
                Me.DataGridView1.Rows(i).Cells(Me.Sortno_Column.Index).Value = i + 1
            Next i
        Else
            AddRow()
        End If
    End Sub
    ''' <summary>
    ''' Any exception ends the pass silently, and lines removed before the error stay removed.
    ''' </summary>
    Sub RemoveBadRows()
        Try
            If Me.DataGridView1.Rows.Count > 0 Then
                For i = Me.DataGridView1.Rows.Count - 1 To 0 Step -1
                    ' Rows are walked from last to first so that RemoveAt does not shift the rows
                    ' still to be checked. The uncommitted new row is skipped. A line is removed
                    ' when its item ID, price or quantity is 0, or its item ID or price is null.
                    If Not Me.DataGridView1.Rows(i).IsNewRow AndAlso (IsDBNull(Me.DataGridView1.Rows(i).Cells(Me.ItemID_Column.Index).Value) OrElse Me.DataGridView1.Rows(i).Cells(Me.ItemID_Column.Index).Value = 0 OrElse IsDBNull(Me.DataGridView1.Rows(i).Cells(Me.Price_Column.Index).Value) OrElse Me.DataGridView1.Rows(i).Cells(Me.Price_Column.Index).Value = 0 OrElse Me.DataGridView1.Rows(i).Cells(Me.Qty_Column.Index).Value = 0) Then
                        ' The grid row index is used as the list index, so this relies on the grid
                        ' showing the list in its own order.
                        Me.InvoicedetailsBindingSource.RemoveAt(i)
                    End If
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
