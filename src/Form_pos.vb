''' <summary>
''' Form for listing and adding POS devices. On load it points the table adapter at the active
''' database connection and fills the grid. A new entry gets a fresh ID, a name and a bank account
''' picked from the accounts dialog, and posting saves it and refills the list.
''' </summary>
Public Class Form_pos

    Private Sub Form_pos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PoslistTableAdapter.ClearBeforeFill = True
        Me.PoslistTableAdapter.Connection.Close()
        ' The connection is closed first because a connection string cannot be changed while the
        ' connection is open.
        PoslistTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection
        Me.PoslistTableAdapter.Connection.Open()
        Me.PoslistTableAdapter.Fill(Me.DataSet_poslist.poslist)
        Me.PoslistTableAdapter.Connection.Close()

    End Sub

    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        Tx_pos_id.Text = LastIDforPOSList()
        Tx_pos_name.Text = ""
        Tx_pos_name.Focus()
    End Sub

    Private Sub BT_post_Click(sender As Object, e As EventArgs) Handles BT_post.Click
        ' AndAlso short-circuits, so the account text is only compared numerically after IsNumeric
        ' passes. For example, "0" is rejected and "12" is accepted.
        If Tx_pos_name.Text.Trim.Length > 0 AndAlso IsNumeric(Tx_pos_id.Text) AndAlso IsNumeric(Tx_bank_account_debit_pos.Text) AndAlso Tx_bank_account_debit_pos.Text > 0 Then

            If AddNewPOSDEVICE(Tx_pos_id.Text, Tx_pos_name.Text, Tx_bank_account_debit_pos.Text, Tx_bank_account_debit_pos_name.Text) = True Then
                MsgBox("NEW POS device: " & Tx_pos_name.Text & " has been added")
                ' ClearBeforeFill, set at load, keeps this refill from duplicating the existing
                ' rows.
                Me.PoslistTableAdapter.Fill(Me.DataSet_poslist.poslist)
                DataGridView1.Refresh()
            End If
        Else
            MsgBox("POS Name and select a bank account is need !")
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Resetting the checkbox first means only a selection made during this dialog counts.
        Form_list_accounts.CheckBox_selected.Checked = False
        Form_list_accounts.ShowDialog()
        If Form_list_accounts.CheckBox_selected.Checked = True Then
            Tx_bank_account_debit_pos.Text = Form_list_accounts.TextBox_accountID.Text
            Tx_bank_account_debit_pos_name.Text = Form_list_accounts.TextBox_AccountName.Text
        Else
            MsgBox("You did'nt select an account")
        End If
    End Sub
End Class
