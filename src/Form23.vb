Public Class Form23

    Private Sub Form23_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ConnectionString can only be set while the connection is closed, so it is closed first.
        Me.voucher_dtlsTableAdapter.Connection.Close()
        Me.voucher_dtlsTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Me.voucher_dtlsTableAdapter.Connection.Open()

        Dim clientList As List(Of String) = Listofclients()

        ComboBox_buyers.Items.Clear()

        For i = 0 To clientList.Count - 1
            ComboBox_buyers.Items.Add(clientList(i))
        Next

    End Sub


    Private Sub ComboBox_buyers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_buyers.SelectedIndexChanged

        ' A result of -1 or lower means no matching account; the previous statement then stays
        ' shown.
        If NameToIDAccounts(ComboBox_buyers.Text.Trim) > -1 Then

            tx_CashID.Text = NameToIDAccounts(ComboBox_buyers.Text.Trim)
            Me.voucher_dtlsBindingSource.Filter = ""
            ' ClearBeforeFill is set, so this replaces the previous account's rows.
            Me.voucher_dtlsTableAdapter.FillByAccountID(Me.DataSet_journal.voucher_dtls, CInt(tx_CashID.Text))

            Dim my_account_id = CInt(tx_CashID.Text)
            For i = 0 To Me.DataSet_journal.voucher_dtls.Count - 1
                ' Numbering follows fill order; the first row gets sortno "1" and description "TE:
                ' 0".
                Me.DataSet_journal.voucher_dtls.Rows(i)("sortno") = (i + 1).ToString
                Me.DataSet_journal.voucher_dtls.Rows(i)("description") = "TE: " & i.ToString
            Next

            Me.ReportViewer1.RefreshReport()

        End If

    End Sub


    Sub showstatement()

    End Sub

    Private Sub Button_statement_Click(sender As Object, e As EventArgs) Handles Button_statement.Click

    End Sub
End Class
