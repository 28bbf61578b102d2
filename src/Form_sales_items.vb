Imports System.Data.SqlClient

Public Class Form_sales_items

    Private Sub Form_sales_items_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The first day of the current month to today.
        DateTimePicker_from.Value = New Date(Today.Year, Today.Month, 1)
        DateTimePicker_to.Value = Today
        showSales()
    End Sub

    Private Sub Button_show_Click(sender As Object, e As EventArgs) Handles Button_show.Click
        ' Only the dates are compared, so the same day in both pickers is allowed.
        If DateTimePicker_from.Value.Date > DateTimePicker_to.Value.Date Then
            MsgBox("FROM Date should be before To Date !")
            Exit Sub
        End If
        showSales()
    End Sub

    ''' <summary>
    ''' Quantity and amount sold of each item over the dates, from the undeleted rows of the sales
    ''' invoices (invoice_details.vtype = VoucherType_invoice).
    ''' </summary>
    Sub showSales()
        Dim _table As New DataTable
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        Dim _command As New SqlCommand
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' The left join keeps sold item ids that have no items row, whose name is then NULL.
            ' Because rows are grouped by itemID, max(i.name) gives the item's one name.
            .CommandText = "select d.itemID as [Item ID], max(i.name) as [Item], sum(d.qty) as [Qty Sold], sum(d.Total) as [Amount] " _
                & "from invoice_details d left join items i on i.id = d.itemID " _
                & "where d.vtype = @vtype and (d.deleted = 0 or d.deleted is null) and d.eDate >= @fromdate and d.eDate <= @todate " _
                & "group by d.itemID order by d.itemID"
            .Parameters.AddWithValue("@vtype", Class_vouchers.VoucherType_invoice)
            ' Typed as Date, so the time of day is dropped and both end days are included by the
            ' >= and <= tests.
            .Parameters.Add("@fromdate", SqlDbType.Date).Value = DateTimePicker_from.Value.Date
            .Parameters.Add("@todate", SqlDbType.Date).Value = DateTimePicker_to.Value.Date
        End With
        Dim _adapter As New SqlDataAdapter(_command)
        _adapter.Fill(_table)
        _conn22.Close()
        DataGridView1.DataSource = _table

        Dim qty As Decimal = 0
        Dim amount As Decimal = 0
        ' The grid's totals are summed here rather than in SQL. NULL sums are skipped, so rows 3 +
        ' 5 give a total of 8.
        For Each r As DataRow In _table.Rows
            If Not IsDBNull(r("Qty Sold")) Then qty = qty + r("Qty Sold")
            If Not IsDBNull(r("Amount")) Then amount = amount + r("Amount")
        Next
        Tx_total_qty.Text = qty.ToString
        Tx_total_amount.Text = amount.ToString
    End Sub
End Class
