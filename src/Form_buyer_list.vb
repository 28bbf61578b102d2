Public Class Form_buyer_list

    ''' <summary>
    ''' Each opening reloads the clients, so those added since show, and clears CheckBox_selected, so
    ''' the caller sees it checked only after a client was picked.
    ''' </summary>
    Private Sub Form_buyer_list_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        CheckBox_selected.Checked = False
        ' Closed first so the connection string can be replaced before Fill.
        Me.ClientsTableAdapter.Connection.Close()
        Me.ClientsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.ClientsTableAdapter.Connection.Open()
        Me.ClientsTableAdapter.Fill(Me.DataSet_Clients_new.clients)
        Me.ClientsTableAdapter.Connection.Close()
        ' Sorted once the rows are in: Mono refuses a sort set while the form is being built.
        Me.ClientsBindingSource.Sort = "name"
        applyFilter()
        TextBox_filter.Focus()
    End Sub

    ''' <summary>
    ''' Customers sit under account 11000 and vendors under 20000. With both boxes or neither
    ''' checked all clients show.
    ''' </summary>
    Private Sub applyFilter()
        Dim f As String = ""
        If CheckBox_Customers.Checked And Not CheckBox_Vendors.Checked Then f = "ParentID = 11000"
        If CheckBox_Vendors.Checked And Not CheckBox_Customers.Checked Then f = "ParentID = 20000"
        Dim s As String = TextBox_filter.Text.Trim.Replace("'", "''")
        If s.Length > 0 Then
            If f.Length > 0 Then f = f & " and "
            f = f & "(name like '%" & s & "%' or Convert(AccountID, 'System.String') like '%" & s & "%')"
        End If
        ClientsBindingSource.Filter = f
    End Sub

    Private Sub TextBox_filter_TextChanged(sender As Object, e As EventArgs) Handles TextBox_filter.TextChanged
        applyFilter()
    End Sub

    Private Sub CheckBox_Customers_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Customers.CheckedChanged, CheckBox_Vendors.CheckedChanged
        applyFilter()
    End Sub

    ''' <summary>The client of the current row is shown below, for the caller to read or to edit.</summary>
    Private Sub DataGridView1_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        Dim r As DataGridViewRow = DataGridView1.Rows.Item(e.RowIndex)
        tx_customerCode.Text = r.Cells(_Column_AccountID.Name).Value.ToString
        tx_customerName.Text = r.Cells(_Column_name.Name).Value.ToString
        Tx_tel.Text = r.Cells(_Column_tel.Name).Value.ToString
        Tx_address.Text = r.Cells(_Column_address.Name).Value.ToString
        Tx_deliveryAddress.Text = r.Cells(_Column_DeliveryAddress.Name).Value.ToString
    End Sub

    Private Sub pickClient()
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        tx_customerCode.Text = DataGridView1.CurrentRow.Cells(_Column_AccountID.Name).Value.ToString
        tx_customerName.Text = DataGridView1.CurrentRow.Cells(_Column_name.Name).Value.ToString
        CheckBox_selected.Checked = True
        Me.Close()
    End Sub

    Private Sub Button_select_Click(sender As Object, e As EventArgs) Handles Button_select.Click
        pickClient()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex >= 0 Then pickClient()
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Without this the grid moves to the next row on Enter before the pick.
            e.SuppressKeyPress = True
            pickClient()
        End If
    End Sub

    Private Sub TextBox_filter_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox_filter.KeyDown
        ' Down moves from the search box into the list.
        If e.KeyCode = Keys.Down Then DataGridView1.Focus()
    End Sub

    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        tx_customerCode.Text = Class_center.LastIDforAccounts()
        tx_customerName.Text = ""
        Tx_tel.Text = ""
        Tx_address.Text = ""
        Tx_deliveryAddress.Text = ""
        RadioButton_vendor.Checked = CheckBox_Vendors.Checked And Not CheckBox_Customers.Checked
        RadioButton_customer.Checked = Not RadioButton_vendor.Checked
        tx_customerName.Focus()
    End Sub

    ''' <summary>
    ''' A code that already has an account is an existing client, whose telephone and addresses are
    ''' rewritten. Otherwise a new client is saved with an account of the same id, under 11000 for a
    ''' customer or 20000 for a vendor, as the invoice forms make them.
    ''' </summary>
    Private Sub BT_post_Click(sender As Object, e As EventArgs) Handles BT_post.Click
        If tx_customerName.Text.Trim.Length = 0 Then
            MsgBox("Name of the client is needed !")
            Exit Sub
        End If
        Dim code As Integer = CInt(Val(tx_customerCode.Text))
        If code > 0 AndAlso Class_center.AccountID2Name(code).Length > 0 Then
            Class_clients.Update_Client_tel_mobile(code, Tx_tel.Text, Tx_address.Text, Tx_deliveryAddress.Text)
        Else
            Dim parentID As Integer = 11000
            Dim clientType As Integer = 1
            If RadioButton_vendor.Checked Then
                parentID = 20000
                clientType = 2
            End If
            If code < 1 Then code = Class_center.LastIDforAccounts()
            tx_customerCode.Text = code
            Class_clients.Save_CLient(parentID, clientType, 0, code, tx_customerName.Text.Trim, "", "", False, False, 0, "", Tx_tel.Text, "", "", "", "", "", Tx_address.Text, "", "", "", "", Tx_deliveryAddress.Text, "", Nothing, 0, "")
            Class_center.AddAccounts(code, tx_customerName.Text.Trim, parentID, 2, clientType, "", Class_vouchers.Type_details_account_customer, False)
        End If
        MsgBox("Client:" & tx_customerName.Text.Trim & " has been saved")
        Me.ClientsTableAdapter.Fill(Me.DataSet_Clients_new.clients)
        DataGridView1.Refresh()
    End Sub
End Class
