' Lists invoice detail rows returned by FillByNotSold and lets the user pick one. The list is
' filled on load, and refilled each time the form is activated or Button1 is clicked, after
' Class_center.UpdateUIDforpurchasediTems runs. Clicking a row's select cell copies that row's
' fields into the text boxes, ticks the selection checkbox, then closes the form.
Imports System.Data.SqlClient

Public Class Form_purchasedItems
    Private Sub Form_purchasedItems_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The connection is closed first because its connection string can only be reassigned
        ' while it is closed.
        Invoice_detailsTableAdapter.Connection.Close()
        Invoice_detailsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Invoice_detailsTableAdapter.Connection.Open()
        Me.Invoice_detailsTableAdapter.FillByNotSold(Me.DataSet_invoice.invoice_details)
        Invoice_detailsTableAdapter.Connection.Close()
    End Sub
    ''' <summary>
    ''' Gives each grid row whose uid cell is DBNull the value of
    ''' Class_center.LastUIDforpurchasediTems, and moves the binding source forward once per row.
    ''' </summary>
    Sub uideir()
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If IsDBNull(DataGridView1.Rows(i).Cells(uid_Column.Index).Value) Then
                DataGridView1.Rows(i).Cells(uid_Column.Index).Value = Class_center.LastUIDforpurchasediTems()
            End If

            Me.InvoicedetailsBindingSource.MoveNext()
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Class_center.UpdateUIDforpurchasediTems()
        Me.Invoice_detailsTableAdapter.FillByNotSold(Me.DataSet_invoice.invoice_details)
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim RowIndex = e.RowIndex
        ' Row index -1 is the header row, so only data cells in the select column act.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex = Column_select.Index Then
            CheckBox_purchasedItem_selected.Checked = True
            TextBox_uid.Text = Convert.ToString(DataGridView1.Rows(RowIndex).Cells(uid_Column.Index).Value)
            TextBox_itemID.Text = Convert.ToString(DataGridView1.Rows(RowIndex).Cells(ItemID_Column.Index).Value)
            TextBox_Price.Text = Convert.ToString(DataGridView1.Rows(RowIndex).Cells(Price_Column.Index).Value)
            TextBox_QTy.Text = Convert.ToString(DataGridView1.Rows(RowIndex).Cells(Qty_Column.Index).Value)
            TextBox_item_description.Text = Convert.ToString(DataGridView1.Rows(RowIndex).Cells(Item_Descrption_Column.Index).Value)
            Me.Close()
        End If
    End Sub

    Private Sub Form_purchasedItems_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated fires every time the form regains focus, so this refresh runs more often than
        ' Load.
        Class_center.UpdateUIDforpurchasediTems()
        Me.Invoice_detailsTableAdapter.FillByNotSold(Me.DataSet_invoice.invoice_details)
    End Sub
End Class
