' Shows one account's voucher details in a report viewer: loading opens the adapter's connection
' on the active database, the button fills the table by account id and redraws, and closing the
' form closes the connection.
Imports Microsoft.Reporting.WinForms
Public Class Form_Account_Statement_Report

    Private Sub Form_Account_Statement_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Closed first, since a connection string can only be changed while the connection is
        ' closed.
        voucher_dtlsTableAdapter.Connection.Close()
        voucher_dtlsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection
        voucher_dtlsTableAdapter.Connection.Open()

    End Sub

    Private Sub Form_Account_Statement_Report_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        voucher_dtlsTableAdapter.Connection.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim accountId As Integer
        ' Blank, non-numeric or out-of-range text stops here, before any query runs.
        If Not Integer.TryParse(TextBox1.Text, accountId) Then
            MessageBox.Show("Please enter a numeric account id.")
            Return
        End If
        Me.voucher_dtlsTableAdapter.FillByAccountID(Me.DataSet_journal.voucher_dtls, accountId)
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
