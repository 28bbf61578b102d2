''' <summary>
''' Shows invoice headers for one salesperson through a table adapter that is pointed at
''' ActiveDBConnection() on load and closed when the form closes. Typing a numeric ID looks up the
''' salesperson's name and refills the rows only when a non-blank name comes back, while the toolbar
''' button refills from its own text box.
''' </summary>
Public Class Form_report_salesperson2
    Private Sub Form_report_salesperson_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection is closed first because its connection string cannot be changed while it
        ' is open.
        Invoice_headerTableAdapter.Connection.Close()
        Invoice_headerTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Invoice_headerTableAdapter.Connection.Open()
    End Sub

    Private Sub Form_report_salesperson2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Invoice_headerTableAdapter.Connection.Close()
    End Sub

    Private Sub tx_salesperson_id_TextChanged(sender As Object, e As EventArgs) Handles tx_salesperson_id.TextChanged
        If IsNumeric(tx_salesperson_id.Text) Then
            Tx_SalesPersonName.Text = ID2Salesperson(tx_salesperson_id.Text)
            ' A blank name counts as an unknown ID, so the rows already loaded are kept.
            If ((Tx_SalesPersonName.Text).Trim.Length > 0) Then
                Invoice_headerTableAdapter.FillByOnlyInvoice_SalesPersonID(DataSet_invoice.Invoice_header, tx_salesperson_id.Text)
            End If
        Else
            ' Non-numeric input only clears the name, and the rows stay as they were.
            Tx_SalesPersonName.Text = ""
        End If
    End Sub

    Private Sub FillByOnlyInvoice_SalesPersonIDToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByOnlyInvoice_SalesPersonIDToolStripButton.Click
        Try
            Me.Invoice_headerTableAdapter.FillByOnlyInvoice_SalesPersonID(Me.DataSet_invoice.Invoice_header, SalesPersonIDToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByOnlyInvoice_SalesPersonIDToolStrip_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles FillByOnlyInvoice_SalesPersonIDToolStrip.ItemClicked

    End Sub
End Class
