Public Class Form_inspector
    Private Sub Form_inspector_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Closed first because an ADO.NET connection's connection string cannot be changed while
        ' it is open.
        Invoice_detailsTableAdapter.Connection.Close()
        Invoice_detailsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Invoice_detailsTableAdapter.Connection.Open()
        ' Fill leaves a connection it finds open still open, so the next line closes it.
        Invoice_detailsTableAdapter.Fill(DataSet_invoice.invoice_details)
        Invoice_detailsTableAdapter.Connection.Close()
    End Sub
End Class
