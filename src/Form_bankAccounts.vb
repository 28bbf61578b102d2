''' <summary>
''' Lists and adds bank accounts beneath one group account, whose ID and name are held in two text
''' boxes. Picking a group through the account list dialog fills those boxes, and each change
''' retitles the group box and refills the grid with that group's accounts. New asks for a fresh ID
''' for the current group and clears the entry fields. Post saves the account one level below the
''' group and refills the grid only on success.
''' </summary>
Public Class Form_bankAccounts

    Private Sub Form_bankAccounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An ADO.NET connection's string cannot be changed while it is open, so it is closed
        ' before being pointed at the active database.
        Me.AccountsTableAdapter.Connection.Close()
        Me.AccountsTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Me.AccountsTableAdapter.Connection.Open()

        Me.AccountsTableAdapter.FillByParentID(Me.DataSet_accounts.accounts, Tx_bank_account_debit_pos.Text)
        Me.AccountsTableAdapter.Connection.Close()

    End Sub


    Private Sub Tx_bank_account_debit_pos_TextChanged(sender As Object, e As EventArgs) Handles Tx_bank_account_debit_pos.TextChanged
        GroupBox1.Text = "New Bank Account under group account: " + Tx_bank_account_debit_pos.Text.ToString + " " + Tx_bank_account_debit_pos_name.Text

        Try

            ' Any failure here is swallowed, so editing the group ID never raises an error.
            Me.AccountsTableAdapter.FillByParentID(Me.DataSet_accounts.accounts, Tx_bank_account_debit_pos.Text)
            DataGridView1.Refresh()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        GroupBox1.Text = "New Bank Account under group account: " + Tx_bank_account_debit_pos.Text.ToString + " " + Tx_bank_account_debit_pos_name.Text
        ' The ID is requested for the current group ID, so the group should be set before pressing
        ' New.
        Tx_account_id.Text = LastIDforAccounts_modern(Tx_bank_account_debit_pos.Text)
        Tx_account_nu.Text = ""
        Tx_bank_name.Text = ""
        Tx_description.Text = ""
        Tx_account_nu.Focus()

    End Sub

    Private Sub BT_post_Click(sender As Object, e As EventArgs) Handles BT_post.Click
        ' A group at level 2 gives the new account level 3.
        Dim accLevel As Integer = IDtoacclevel(Tx_bank_account_debit_pos.Text) + 1

        ' The account number is stored inside the description: number 1234 with description
        ' Payroll becomes "(Account Number:1234) Payroll".
        If AddAccounts(Tx_account_id.Text, Tx_bank_name.Text, Tx_bank_account_debit_pos.Text,
                 accLevel, 1, "(Account Number:" + Tx_account_nu.Text + ") " + Tx_description.Text, 0, True) = True Then
            Me.AccountsTableAdapter.FillByParentID(Me.DataSet_accounts.accounts, Tx_bank_account_debit_pos.Text)
            DataGridView1.Refresh()
        End If
    End Sub

    ''' <summary>Picks the group account the bank accounts go under, as the POS form picks its bank account.</summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' The flag is cleared first so that closing the dialog without a selection leaves the
        ' current group unchanged.
        Form_list_accounts.CheckBox_selected.Checked = False
        Form_list_accounts.ShowDialog()
        If Form_list_accounts.CheckBox_selected.Checked = True Then
            Tx_bank_account_debit_pos.Text = Form_list_accounts.TextBox_accountID.Text
            Tx_bank_account_debit_pos_name.Text = Form_list_accounts.TextBox_AccountName.Text
        End If
    End Sub

    Private Sub Tx_bank_account_debit_pos_name_TextChanged(sender As Object, e As EventArgs) Handles Tx_bank_account_debit_pos_name.TextChanged
        GroupBox1.Text = "New Bank Account under group account: " + Tx_bank_account_debit_pos.Text.ToString + " " + Tx_bank_account_debit_pos_name.Text

    End Sub
End Class
