Public Class Form_list_accounts

    ''' <summary>
    ''' Each opening reloads the list, so accounts added since show, and clears CheckBox_selected, so
    ''' the caller sees it checked only after an account was picked.
    ''' </summary>
    Private Sub Form_list_accounts_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        CheckBox_selected.Checked = False
        ' Closed first so the connection string can be replaced before Fill.
        Me.AccountsTableAdapter.Connection.Close()
        Me.AccountsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.AccountsTableAdapter.Connection.Open()
        fillAccounts()
        Me.AccountsTableAdapter.Connection.Close()
        ' Sorted once the rows are in: Mono refuses a sort set while the form is being built.
        Me.AccountsBindingSource.Sort = "id"
        TextBox_filter.Focus()
    End Sub

    ''' <summary>All accounts; Form_list_accounts_Assets fills its own.</summary>
    Protected Overridable Sub fillAccounts()
        Me.AccountsTableAdapter.Fill(Me.DataSet_accounts.accounts)
    End Sub

    ''' <summary>Shows the accounts whose name or number contains the typed text.</summary>
    Private Sub TextBox_filter_TextChanged(sender As Object, e As EventArgs) Handles TextBox_filter.TextChanged
        Dim s As String = TextBox_filter.Text.Trim.Replace("'", "''")
        If s.Length = 0 Then
            AccountsBindingSource.Filter = ""
        Else
            AccountsBindingSource.Filter = "accname like '%" & s & "%' or Convert(id, 'System.String') like '%" & s & "%'"
        End If
    End Sub

    ''' <summary>These text boxes mirror the current row for the caller to read.</summary>
    Private Sub DataGridView1_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        TextBox_accountID.Text = CStr(DataGridView1.Rows.Item(e.RowIndex).Cells(_Column_id.Name).Value)
        TextBox_AccountName.Text = CStr(DataGridView1.Rows.Item(e.RowIndex).Cells(_Column_accname.Name).Value)
    End Sub

    Private Sub pickAccount()
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        TextBox_accountID.Text = CStr(DataGridView1.CurrentRow.Cells(_Column_id.Name).Value)
        TextBox_AccountName.Text = CStr(DataGridView1.CurrentRow.Cells(_Column_accname.Name).Value)
        CheckBox_selected.Checked = True
        Me.Close()
    End Sub

    Private Sub Button_select_Click(sender As Object, e As EventArgs) Handles Button_select.Click
        pickAccount()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex >= 0 Then pickAccount()
    End Sub

    Private Sub TextBox_filter_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox_filter.KeyDown
        ' Down moves from the search box into the list.
        If e.KeyCode = Keys.Down Then DataGridView1.Focus()
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Without this the grid moves to the next row on Enter before the pick.
            e.SuppressKeyPress = True
            pickAccount()
        End If
    End Sub
End Class
