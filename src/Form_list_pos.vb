''' <summary>
''' Lists the poslist table in a grid, copying the entered row's fields into text boxes. Clicking
''' the select column sets CheckBox_selected and closes the form.
''' </summary>
Public Class Form_list_pos

    Private Sub Form_list_pos_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Cleared on each activation, so it is true only after a select-column click.
        CheckBox_selected.Checked = False
    End Sub

    Private Sub Form_list_pos_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.PoslistTableAdapter.Connection.Close()
        ' Each load fills the grid from whichever database Class_center reports as active. The
        ' connection is closed first because its connection string can't be changed while it is
        ' open.
        Me.PoslistTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.PoslistTableAdapter.Connection.Close()
        Me.PoslistTableAdapter.Fill(Me.DataSet_poslist.poslist)

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.ColumnIndex = _Column_select.Index Then
            CheckBox_selected.Checked = True
            Me.Close()
        End If
    End Sub

    Private Sub DataGridView1_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        ' Clicking a row's select cell first enters that row, so these boxes hold the chosen row
        ' when the form closes.
        Tx_posID.Text = CStr(DataGridView1.Rows.Item(e.RowIndex).Cells(_Column_id.Name).Value)
        Tx_posName.Text = CStr(DataGridView1.Rows.Item(e.RowIndex).Cells(_Column_posname.Name).Value)
        Tx_bankaccountID.Text = CStr(DataGridView1.Rows.Item(e.RowIndex).Cells(_Column_bankaccountID.Name).Value)
        Tx_BankAccountName.Text = CStr(DataGridView1.Rows.Item(e.RowIndex).Cells(_Column_BankAccountName.Name).Value)
    End Sub
End Class
