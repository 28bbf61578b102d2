''' <summary>
''' Lists rooms in a grid and adds new ones. On load, the rooms table adapter is pointed at
''' Class_center's active connection string and fills the dataset. The new button prefills an ID,
''' default name and bed count; posting saves through Class_center, reloads the table and prefills
''' the next entry.
''' </summary>
Public Class Form_Rooms

    Private Sub Form_Rooms_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An ADO.NET connection's string can only be changed while it is closed.
        Me.RoomsTableAdapter.Connection.Close()
        Me.RoomsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection
        Me.RoomsTableAdapter.Connection.Open()
        Me.RoomsTableAdapter.Fill(Me.DataSet_rooms.rooms)
        Me.RoomsTableAdapter.Connection.Close()
    End Sub

    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        TextBox_id.Text = Class_center.LastIDforRooms
        TextBox_name.Text = "Room No " & TextBox_id.Text.ToString
        ' The integer is converted implicitly, so the box shows "8".
        TextBox_QtyBeds.Text = 8
        TextBox_name.Focus()
    End Sub

    Private Sub BT_post_Click(sender As Object, e As EventArgs) Handles BT_post.Click
        Class_center.AddNewRoom(TextBox_id.Text, TextBox_name.Text, TextBox_QtyBeds.Text, 0, "", 0)
        ' Replaces the loaded rows instead of appending duplicates.
        Me.RoomsTableAdapter.ClearBeforeFill = True
        Me.RoomsTableAdapter.Fill(Me.DataSet_rooms.rooms)
        ' Clears the form for the next room. Because the name box gets new text, posting stays
        ' enabled.
        Bt_new_Click(sender, e)
        DataGridView1.Refresh()
    End Sub

    Private Sub TextBox_name_TextChanged(sender As Object, e As EventArgs) Handles TextBox_name.TextChanged
        BT_post.Enabled = True
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub TextBox_QtyBeds_TextChanged(sender As Object, e As EventArgs) Handles TextBox_QtyBeds.TextChanged

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub TextBox_id_TextChanged(sender As Object, e As EventArgs) Handles TextBox_id.TextChanged

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class
