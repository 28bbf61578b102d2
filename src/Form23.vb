''' <summary>
''' Shows an account statement by loading voucher detail lines for one account ID into
''' DataSet_journal.voucher_dtls and refreshing ReportViewer1. The account ID is placed in tx_CashID
''' in one of three ways: from the buyer combo box, from the buyer list dialog, or from the chart of
''' accounts dialog. The dialog paths then call showstatement. The table adapter's connection is
''' pointed at ActiveDBConnection() and opened on load, then closed when the form closes.
''' </summary>
Public Class Form23

    Private Sub Form23_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Closed first because a connection string cannot be changed while the connection is open.
        Me.voucher_dtlsTableAdapter.Connection.Close()
        Me.voucher_dtlsTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Me.voucher_dtlsTableAdapter.Connection.Open()

        Dim clientList As List(Of String) = Listofclients()

        ComboBox_buyers.Items.Clear()

        For i = 0 To clientList.Count - 1
            ComboBox_buyers.Items.Add(clientList(i))
        Next

    End Sub


    Private Sub Form23_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Me.voucher_dtlsTableAdapter.Connection.Close()
    End Sub

    Private Sub ComboBox_buyers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_buyers.SelectedIndexChanged

        ' Only a result above -1 counts as a matched account; otherwise nothing is reloaded.
        If NameToIDAccounts(ComboBox_buyers.Text.Trim) > -1 Then

            tx_CashID.Text = NameToIDAccounts(ComboBox_buyers.Text.Trim)
            ' Clears any earlier binding-source filter so every filled row shows.
            Me.voucher_dtlsBindingSource.Filter = ""
            Me.voucher_dtlsTableAdapter.FillByAccountID(Me.DataSet_journal.voucher_dtls, CInt(tx_CashID.Text))

            Dim my_account_id = CInt(tx_CashID.Text)
            ' Overwrites row fields in the dataset after the fill: the first row gets sortno "1"
            ' and description "TE: 0", the second gets "2" and "TE: 1".
            For i = 0 To Me.DataSet_journal.voucher_dtls.Count - 1
                Me.DataSet_journal.voucher_dtls.Rows(i)("sortno") = (i + 1).ToString
                Me.DataSet_journal.voucher_dtls.Rows(i)("description") = "TE: " & i.ToString
            Next

            Me.ReportViewer1.RefreshReport()

        End If

    End Sub


    ''' <summary>The lines of the account in tx_CashID, in the report.</summary>
    Sub showstatement()
        ' Val turns a blank or non-numeric ID into 0 instead of throwing. Unlike the selection
        ' handler, this does not renumber rows.
        Me.voucher_dtlsTableAdapter.FillByAccountID(Me.DataSet_journal.voucher_dtls, CInt(Val(tx_CashID.Text)))
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button_statement_Click(sender As Object, e As EventArgs) Handles Button_statement.Click
        showstatement()
    End Sub

    ''' <summary>List and Select from chart of accounts pick the account as the statement of accounts form does.</summary>
    Private Sub Button_S_Client_Click(sender As Object, e As EventArgs) Handles Button_S_Client.Click
        ' Reset before showing the dialog so a stale check from an earlier pick is not read as a
        ' new selection.
        Form_buyer_list.CheckBox_selected.Checked = False
        Form_buyer_list.ShowDialog()
        If Form_buyer_list.CheckBox_selected.Checked Then
            tx_CashID.Text = Form_buyer_list.tx_customerCode.Text
            ComboBox_buyers.Text = Form_buyer_list.tx_customerName.Text
            showstatement()
        End If
    End Sub

    Private Sub Button_S_chartofAccounts_Click(sender As Object, e As EventArgs) Handles Button_S_chartofAccounts.Click
        ' Same reset-then-check pattern as the buyer list.
        Form_list_accounts.CheckBox_selected.Checked = False
        Form_list_accounts.ShowDialog()
        If Form_list_accounts.CheckBox_selected.Checked Then
            tx_CashID.Text = Form_list_accounts.TextBox_accountID.Text
            ComboBox_buyers.Text = Form_list_accounts.TextBox_AccountName.Text
            showstatement()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ReportViewer1.PrintDialog()
    End Sub
End Class
