' Handles part of the sales form's grid and its side dialogs. When a grid line is entered or the
' current cell moves, it looks up whether that line's item has a fixed price and locks the whole
' Price column unless the logged-in user is an admin, so the lock follows whichever row last ran
' the check. Other handlers open the images dialog for a numbered voucher, copy the net total into
' the cash amount, swap columns for service invoices, chain the two service-date pickers into the
' quantity cell, and fill the current line from the purchased-items dialog.
Partial Public Class Form_sales
    Inherits System.Windows.Forms.Form


    Private Sub Button_groupbox_close_Click(sender As Object, e As EventArgs) Handles Button_groupbox_close.Click
        GroupBox_purchase_info.Visible = False
        GroupBox_purchase_info.Refresh()
        DataGridView1.Focus()
    End Sub

    Private Sub DataGridView1_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        ' As in CellLeave: nothing while a line is being removed.
        If DataGridView1.Rows.Count <> InvoicedetailsBindingSource.Count Then Exit Sub
        If DataGridView1.RowCount > 0 Then
            ' A DBNull item ID means the line has no item yet, so the Price column keeps whatever
            ' lock the previous row left.
            If IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value) Then
                Exit Sub
            End If
            ' The lookup result is also stored in the row's fixed-price cell, so the flag travels
            ' with the line.
            Dim itmID As Integer = DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value
            Dim fixedprc As Boolean = Class_center.ItemID_to_fixedprc(itmID)
            DataGridView1.Rows(e.RowIndex).Cells(fixedprcitem_column.Name).Value = fixedprc
            ' ReadOnly is set on the column, not the cell, because only the row being edited
            ' matters; the non-short-circuit And calls the admin check even for items without a
            ' fixed price.
            If fixedprc And Not Class_users.checkAdminofUser(Class_users.Talvovio_userid) Then
                DataGridView1.Columns(Price_Column.Name).ReadOnly = True
            Else
                DataGridView1.Columns(Price_Column.Name).ReadOnly = False
            End If
        End If


    End Sub

    ''' <summary>
    ''' Repeats the RowEnter check through CurrentRow, which covers cell moves inside the same row.
    ''' CurrentRow can be Nothing while the grid is changing, and the empty Catch drops any such
    ''' exception so a focus change never raises an error.
    ''' </summary>
    Private Sub DataGridView1_CurrentCellChanged(sender As Object, e As EventArgs) Handles DataGridView1.CurrentCellChanged
        If DataGridView1.RowCount > 0 Then
            Try
                Dim i As Integer = DataGridView1.CurrentRow.Index
                If IsDBNull(DataGridView1.Rows(i).Cells(ItemID_Column.Name).Value) Then
                    Exit Sub
                End If
                Dim itmID As Integer = DataGridView1.Rows(i).Cells(ItemID_Column.Name).Value
                Dim fixedprc As Boolean = Class_center.ItemID_to_fixedprc(itmID)
                DataGridView1.Rows(i).Cells(fixedprcitem_column.Name).Value = fixedprc
                If fixedprc And Not Class_users.checkAdminofUser(Class_users.Talvovio_userid) Then
                    DataGridView1.Columns(Price_Column.Name).ReadOnly = True
                Else
                    DataGridView1.Columns(Price_Column.Name).ReadOnly = False
                End If
            Catch ex As Exception

            End Try
        End If


    End Sub



    Private Sub Button_MD_Click(sender As Object, e As EventArgs) Handles Button_MD.Click
        ' The images dialog opens only once the invoice has a voucher number above zero; the ID
        ' box is disabled so the dialog stays tied to this invoice.
        If CDbl(Me.tx_voucherNo.Text) > 0 Then
            Form_images.TextBox_invoiceID.Enabled = False

            Form_images.TextBox_vtype.Text = Class_vouchers.VoucherType_invoice
            Form_images.TextBox_invoiceID.Text = Me.tx_voucherNo.Text
            Form_images.ShowDialog()
        End If

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Tx_AmountCash.Text = Decimal.Parse(Tx_Total_net_to_pay2.Text)
        ' Setting Text raises TextChanged only if the text actually changes, so the direct call
        ' makes sure the cash recalculation runs even when the amount was already equal to the net
        ' total.
        Tx_AmountCash_TextChanged(sender, e)

    End Sub

    Private Sub CheckBox_ServiceInvoice_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_ServiceInvoice.CheckedChanged
        ' Service lines take a from/to date range instead of serial number, fixed-price flag and
        ' item-ID text, and unchecking restores the item-sale layout.
        If Me.CheckBox_ServiceInvoice.Checked Then
            DataGridView1.Columns(SerialnoDataGridViewTextBoxColumn.Name).Visible = False
            DataGridView1.Columns(fixedprcitem_column.Name).Visible = False
            DataGridView1.Columns(itemIDtxt_Column.Name).Visible = False
            DataGridView1.Columns(SFromDate.Name).Visible = True
            DataGridView1.Columns(SToDate.Name).Visible = True

        Else
            DataGridView1.Columns(SFromDate.Name).Visible = False
            DataGridView1.Columns(SToDate.Name).Visible = False
            DataGridView1.Columns(SerialnoDataGridViewTextBoxColumn.Name).Visible = True
            DataGridView1.Columns(fixedprcitem_column.Name).Visible = True

            DataGridView1.Columns(itemIDtxt_Column.Name).Visible = True


        End If
        DataGridView1.Refresh()
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        ' Stores the picked date as a short date string, hides the picker and moves to the
        ' end-date cell, so the user enters the range in order.
        DataGridView1.CurrentRow.Cells(SFromDate.Name).Value = DateTimePicker2.Value.ToShortDateString
        DateTimePicker2.Visible = False
        DateTimePicker2.Refresh()
        DataGridView1.CurrentCell() = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(SToDate.Index)
        DataGridView1.Focus()

    End Sub

    Private Sub DateTimePicker3_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker3.ValueChanged
        ' After the end date, focus moves on to quantity, the next field of a service line.
        DataGridView1.CurrentRow.Cells(SToDate.Name).Value = DateTimePicker3.Value.ToShortDateString

        DateTimePicker3.Visible = False
        DateTimePicker3.Refresh()
        DataGridView1.CurrentCell() = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(Qty_Column.Index)
        DataGridView1.Focus()

    End Sub


    Private Sub DataGridView1_CellErrorTextNeeded(sender As Object, e As DataGridViewCellErrorTextNeededEventArgs) Handles DataGridView1.CellErrorTextNeeded

    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' A row is added first so CurrentRow is not Nothing when its index is taken.
        If DataGridView1.Rows.Count = 0 Then
            AddRow()
        End If
        ' The selected flag is cleared before showing, so only a pick made in this dialog session
        ' fills the line.
        Form_purchasedItems.CheckBox_purchasedItem_selected.Checked = False

        Dim i As Integer = DataGridView1.CurrentRow.Index

        Form_purchasedItems.ShowDialog()
        If Form_purchasedItems.CheckBox_purchasedItem_selected.Checked Then
            DataGridView1.Rows(i).Cells(ItemID_Column.Index).Value = Form_purchasedItems.TextBox_itemID.Text

            DataGridView1.Rows(i).Cells(uid_columns.Index).Value = Form_purchasedItems.TextBox_uid.Text
            DataGridView1.Rows(i).Cells(ItemDescrption_Column.Index).Value = Form_purchasedItems.TextBox_item_description.Text
            DataGridView1.Rows(i).Cells(Qty_Column.Index).Value = Form_purchasedItems.TextBox_QTy.Text
            DataGridView1.Rows(i).Cells(Price_Column.Index).Value = Form_purchasedItems.TextBox_Price.Text
            ' The total is computed from the dialog's own quantity and price texts, e.g. 3 and
            ' 2.50 give 7.5.
            DataGridView1.Rows(i).Cells(Total_Column.Index).Value = CDbl(Form_purchasedItems.TextBox_QTy.Text) * CDbl(Form_purchasedItems.TextBox_Price.Text)



            DataGridView1.CurrentCell() = DataGridView1.Rows(i).Cells(Qty_Column.Index)
        End If
        Form_purchasedItems.CheckBox_purchasedItem_selected.Checked = False

    End Sub

    Private Sub GroupBox3_Enter(sender As Object, e As EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub Tx_deliveryAddress_TextChanged(sender As Object, e As EventArgs) Handles Tx_deliveryAddress.TextChanged

    End Sub

    Private Sub tx_taxAmount_text_TextChanged(sender As Object, e As EventArgs) Handles tx_taxAmount_text.TextChanged
        If Not IsNumeric(tx_taxAmount_text.Text) Then
            ' Non-numeric tax text is replaced by 0. That assignment raises TextChanged again, but
            ' "0" is numeric, so the second pass changes nothing.
            tx_taxAmount_text.Text = 0
        End If
    End Sub
End Class
