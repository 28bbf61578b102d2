Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Public Class Form_warehouse_report
    Inherits System.Windows.Forms.Form

    Private Sub Form_warehouse_report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection is closed before its string changes and opened for the first listing,
        ' then closed again once Load ends.
        WarehouseTableAdapter.Connection.Close()
        WarehouseTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection
        WarehouseTableAdapter.Connection.Open()
        Dim clientList As List(Of String) = Class_center.Listofclients()
        ComboBox_buyers.Items.Clear()
        For i = 0 To clientList.Count - 1
            ComboBox_buyers.Items.Add(clientList(i))
        Next
        ComboBox_printerList.Items.Clear()
        For Each sPrinter As String In PrinterSettings.InstalledPrinters
            ComboBox_printerList.Items.Add(sPrinter)
        Next
        DateTimePicker1.Value = Today
        ' Lists the cargo still in the warehouse, with rent worked out to today.
        Button1_Click(sender, e)
        WarehouseTableAdapter.Connection.Close()
    End Sub

    ' Days, rent and running total of every listed cargo row up to the date of DateTimePicker1,
    ' as Form_warehouse_change works them out (size x daily rate x days, both end days counted).
    Sub calculate_rows()
        Dim total As Decimal = 0
        Tx_rent_total2.Text = 0
        ProgressBar1.Visible = True
        ' This is the last row index, so the loop never runs on an empty grid.
        Dim count As Integer = DataGridView1.Rows.Count - 1
        For j As Integer = 0 To count
            ' For example, with 5 rows (count 4), row 2 shows 50. A single row shows 100, which
            ' also avoids dividing by 0.
            ProgressBar1.Value = IIf(count > 0, j / count * 100, 100)
            With DataGridView1.Rows(j)
                Dim dt1 As Date = .Cells(_Column_Enterdate.Index).Value
                Dim dt2 As Date = DateTimePicker1.Value.Date
                ' The exit date replaces the chosen date only for rows marked as output that have
                ' an exit date; the others run to DateTimePicker1.
                If Not IsDBNull(.Cells(column_exit_date.Index).Value) AndAlso .Cells(_column_output.Index).Value = True Then dt2 = .Cells(column_exit_date.Index).Value
                ' Both end days are counted: entry on the 1st with a date of the 10th gives 10
                ' days. A date before entry gives 0.
                .Cells(Column_Days.Index).Value = IIf(dt2 >= dt1, dt2.Subtract(dt1).Days + 1, 0)
                ' Size × rate × days. For example, 40 sqft at 2 a day for 10 days gives 800.
                Dim amount As Decimal = Val(.Cells(Column_Locationsizesq.Index).Value.ToString) * Val(.Cells(_Column_Rateday.Index).Value.ToString) * .Cells(Column_Days.Index).Value
                .Cells(Column_amount.Index).Value = amount
                ' Settled rows keep their amount but add 0 to the balance and the running total.
                .Cells(_Column_balance.Index).Value = IIf(.Cells(_column_settled.Index).Value = True, 0, amount)
                total += .Cells(_Column_balance.Index).Value
                ' Each row shows the balance summed from the first row down to itself.
                .Cells(_Column_balance_total.Index).Value = total
            End With
        Next
        Tx_rent_total2.Text = total
        ProgressBar1.Visible = False
    End Sub

    ' Cargo still in the warehouse.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The old rows are replaced rather than added to.
        WarehouseTableAdapter.ClearBeforeFill = True
        WarehouseTableAdapter.Fill_Input_Nodeleted(DataSet_warehouse.warehouse)
        calculate_rows()
    End Sub

    ' Every warehouse voucher that is not deleted.
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        WarehouseTableAdapter.ClearBeforeFill = True
        WarehouseTableAdapter.FillBy_Nodeleted_All(DataSet_warehouse.warehouse)
        calculate_rows()
    End Sub

    Private Sub ComboBox_buyers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_buyers.SelectedIndexChanged
        ' Only a name that resolves sets the id, and that setting raises tx_buyerID_TextChanged,
        ' which lists the customer's cargo.
        If Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim) > -1 Then
            tx_buyerID.Text = Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim)
        End If
    End Sub

    ' The cargo of one customer, all or only the rows not settled.
    Private Sub tx_buyerID_TextChanged(sender As Object, e As EventArgs) Handles tx_buyerID.TextChanged
        Label_customer_balance.Text = ""
        ' Text that is not a number, or an id of 0 or below, leaves the grid as it was and the
        ' balance label empty.
        If Not (IsNumeric(tx_buyerID.Text) AndAlso CDbl(tx_buyerID.Text) > 0) Then Exit Sub
        WarehouseTableAdapter.ClearBeforeFill = True
        If CheckBox_NotSettled.Checked Then
            ' The check box picks either the unsettled rows or all undeleted rows of the customer.
            WarehouseTableAdapter.FillBynotDeleted_NotSettle_cusid(DataSet_warehouse.warehouse, tx_buyerID.Text)
        Else
            WarehouseTableAdapter.FillBynotDeleted_all_cusid(DataSet_warehouse.warehouse, tx_buyerID.Text)
        End If
        ' The label shows the account balance from Class_vouchers.AccountinID2Balance, below the
        ' customer's contact details.
        Label_customer_balance.Text = "مانده حساب: " & Class_vouchers.AccountinID2Balance(tx_buyerID.Text).ToString
        Tx_Buyer_phone.Text = Class_clients.AccountID_to_phone_(tx_buyerID.Text)
        Tx_Buyer_mobile.Text = Class_clients.AccountID_to_mobile(tx_buyerID.Text)
        Tx_Buyer_address.Text = Class_clients.AccountID_to_address(tx_buyerID.Text)
        Tx_deliveryAddress.Text = Class_clients.AccountID_to_DeliveryAddress(tx_buyerID.Text)
        calculate_rows()
    End Sub

    Private Sub CheckBox_NotSettled_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_NotSettled.CheckedChanged
        ' Re-runs the customer listing with the new filter.
        tx_buyerID_TextChanged(sender, e)
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        ' Days and rent depend on this date, so every row is worked out again.
        calculate_rows()
    End Sub

    ' The "...." cell opens the settlement of the row.
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Only clicks on the "...." column of a data row open the panel; the header row has index
        ' -1.
        If e.RowIndex < 0 Or e.ColumnIndex <> Column_prepayment.Index Then Exit Sub
        With DataGridView1.Rows(e.RowIndex)
            _gTx_recno.Text = .Cells(_Column_ID.Index).Value.ToString
            _gTx_CustomerID.Text = .Cells(_Column_Cusid.Index).Value.ToString
            _gTx_customerName.Text = Class_clients.AccountID_to_name(Val(_gTx_CustomerID.Text))
            _gTx_amount.Text = .Cells(Column_amount.Index).Value.ToString
            _gTx_voucherID.Text = .Cells(_column_voucherID.Index).Value.ToString
            ' Setting the box may raise its CheckedChanged handler, which enables Button6. The
            ' next line disables it again, so Button6 is enabled only after the user changes the
            ' box.
            CheckBox_IsSettled.Checked = .Cells(_column_settled.Index).Value = True
        End With
        Button6.Enabled = False
        GroupBox_settlement.Visible = True
        GroupBox_settlement.BringToFront()
    End Sub

    Private Sub CheckBox_IsSettled_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_IsSettled.CheckedChanged
        Button6.Enabled = True
    End Sub

    ' Records whether the cargo row is settled (the warehouse adapter has no update command).
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Finds the row with the chosen id, then updates both the loaded row and the database row,
        ' and stops at the first match.
        For Each r As DataRow In DataSet_warehouse.warehouse.Rows
            If r.Item("id").ToString = _gTx_recno.Text Then
                r.Item("settled") = CheckBox_IsSettled.Checked
                r.Item("last_settle_date") = Today
                Dim _conn22 As New SqlConnection()
                _conn22.ConnectionString = Class_center.ActiveDBConnection()
                _conn22.Open()
                ' A deleted row is not changed in the database even though the loaded row was.
                Dim _command As New SqlCommand("update warehouse set settled = @settled, last_settle_date = @date where id = @id and deleted = 0", _conn22)
                _command.Parameters.AddWithValue("@settled", CheckBox_IsSettled.Checked)
                _command.Parameters.AddWithValue("@date", Today)
                _command.Parameters.AddWithValue("@id", CInt(_gTx_recno.Text))
                _command.ExecuteNonQuery()
                _conn22.Close()
                MsgBox("وضعیت تسویه بارنامه " & _gTx_recno.Text & " ثبت شد")
                Exit For
            End If
        Next
        Button6.Enabled = False
        GroupBox_settlement.Visible = False
        ' Recalculated so the settled state shows in the balances and the running total.
        calculate_rows()
    End Sub

    ' Payment received from this customer.
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form_cash_receipt.ShowDialog()
        ' After the receipt closes, the customer is listed again so the balance is read anew.
        tx_buyerID_TextChanged(sender, e)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        GroupBox_settlement.Visible = False
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        GroupBox_report.Visible = False
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        Dim ps As New PageSettings()
        ' The second entry selects landscape; any other entry selects portrait.
        ps.Landscape = ComboBox3.SelectedIndex = 1
        ReportViewer1.SetPageSettings(ps)
    End Sub

    Sub showReport()
        GroupBox_report.Visible = True
        GroupBox_report.BringToFront()
        ' The report is refreshed every time the panel is shown, before printing or exporting.
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub BT_Print_Click(sender As Object, e As EventArgs) Handles BT_Print.Click
        showReport()
        ReportViewer1.PrintDialog()
    End Sub

    Private Sub BT_PDF_Click(sender As Object, e As EventArgs) Handles BT_PDF.Click
        showReport()
        ReportViewer1.ExportDialog(ReportViewer1.LocalReport.ListRenderingExtensions(3)) ' 3 = PDF
    End Sub
End Class
