''' <summary>
''' Windows form for listing and adding salespersons: loading points the table adapter at
''' Class_center's active connection and fills the grid's dataset, New resets the inputs and
''' proposes an ID from Class_center, and Post validates the input, saves through Class_center, then
''' refills the grid.
''' </summary>
Public Class Form_salespersons

    Private Sub Form_salespersons_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Closed before the connection string is reassigned, since ADO.NET rejects changing it on
        ' an open connection.
        SalespersonsTableAdapter.Connection.Close()
        SalespersonsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection
        SalespersonsTableAdapter.Connection.Open()

        Me.SalespersonsTableAdapter.Fill(Me.DataSet_salespersons.salespersons)
        SalespersonsTableAdapter.Connection.Close()

    End Sub

    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        TextBox_Email.Text = ""
        TextBox_comission.Text = 5
        TextBox_fname.Text = ""
        TextBox_lname.Text = ""
        TextBox_mobile.Text = ""
        TextBox_ID.Text = Class_center.LastIDforSalesperson()
        TextBox_fname.Focus()

    End Sub

    Private Sub BT_post_Click(sender As Object, e As EventArgs) Handles BT_post.Click
        ' AndAlso makes the comparison run only on numeric text, so "abc" is rejected without a
        ' conversion error and "-1" fails the >= 0 test.
        If TextBox_fname.Text.Trim.Length > 0 And IsNumeric(TextBox_comission.Text) AndAlso TextBox_comission.Text >= 0 Then

            Class_center.AddNewSalesperson(CInt(TextBox_ID.Text), TextBox_fname.Text, TextBox_lname.Text, TextBox_mobile.Text, TextBox_Email.Text, CDec(TextBox_comission.Text), "")
            MsgBox("Sales Person:" & TextBox_fname.Text & " " & TextBox_lname.Text & " has been added")
            ' Refilling reloads the table so the grid shows the newly added salesperson.
            SalespersonsTableAdapter.Fill(Me.DataSet_salespersons.salespersons)
            DataGridView1.Refresh()
        Else
            MsgBox("First name and commision is need !")
        End If
    End Sub
End Class
