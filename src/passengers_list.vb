''' <summary>
''' Lists passengers in a grid, filled through the table adapter after pointing its connection at
''' Class_center.ActiveDBConnection. Button1 opens Form_passenger modally and then reloads the
''' table; clicking the select column copies that row's id into tx_selected_id and closes the form.
''' </summary>
Public Class passengers_list

    Private Sub passengers_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Closed first because a connection string cannot be changed while the connection is open.
        Me.PassengersTableAdapter.Connection.Close()
        Me.PassengersTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection
        Me.PassengersTableAdapter.Connection.Open()
        Me.PassengersTableAdapter.Fill(Me.DataSet_visa.passengers)
        Me.PassengersTableAdapter.Connection.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form_passenger.ShowDialog()
        Me.PassengersTableAdapter.Fill(Me.DataSet_visa.passengers)
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Header clicks give RowIndex -1 and are skipped.
        If (e.ColumnIndex = Me.Column_select.Index() AndAlso e.RowIndex >= 0) Then
            Me.tx_selected_id.Text = Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Id_Column.Name).Value
            Me.Close()
        End If

    End Sub
End Class
