''' <summary>
''' Shows the items inventory report: on load it points the items table adapter at
''' Class_center.ActiveDBConnection and opens it, and once shown it displays a wait label, fills the
''' items table, closes the connection, applies the sort from TextBox_sort and refreshes the report
''' viewer.
''' </summary>
Public Class Form_report_items_inventory

    '---------------------------------------------------------------------------
    Private Sub Form_report_items_inventory_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Closed first because a connection string can't be changed while the connection is open.
        Me.itemsTableAdapter.Connection.Close()
        Me.itemsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.itemsTableAdapter.Connection.Open()
    End Sub
    '---------------------------------------------------------------------------
    Private Sub Form_report_items_inventory_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Label1.Visible = True
        ' Repaint now, since the Fill below blocks the UI thread and the label would otherwise not
        ' appear.
        Label1.Refresh()
        Me.Refresh()
        Me.itemsTableAdapter.Fill(Me.DataSet_items.items)
        Me.itemsTableAdapter.Connection.Close()
        '-----------------------------------------------------------------------
        Try
            Me.itemsBindingSource.Sort = TextBox_sort.Text
        Catch ex As Exception
            ' An invalid sort expression throws, so sort by the name column instead.
            Me.itemsBindingSource.Sort = "name"
        End Try
        Label1.Visible = False
        Label1.Refresh()
        ReportViewer1.RefreshReport()
    End Sub
    '---------------------------------------------------------------------------
End Class
