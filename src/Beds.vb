''' <summary>
''' Shows the beds table from the active database and marks each bed as occupied or free, and it
''' also adds new beds. On load it refills the table through a connection pointed at
''' Class_center.ActiveDBConnection, marks the rows, then lists Class_center.listofRoomID in the
''' room combo. New proposes the next ID, typing a name enables Post, and Post saves through
''' Class_center.AddNewBeds. After saving, the form refills, re-marks and proposes the next ID,
''' since marking must follow every fill to match the current rows.
''' </summary>
Public Class Beds

    Private Sub Beds_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection is closed first because an open connection's connection string cannot be
        ' changed.
        Me.BedsTableAdapter.Connection.Close()
        Me.BedsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection
        Me.BedsTableAdapter.Connection.Open()
        Me.BedsTableAdapter.Fill(Me.DataSet_Beds.beds)
        Me.BedsTableAdapter.Connection.Close()

        Dim roomList As IList
        MarkBeds()

        Me.ComboBox1.Items.Clear()
        roomList = Class_center.listofRoomID
        For Each i In roomList
            ComboBox1.Items.Add(i)
        Next
        ' An empty room list leaves nothing selected.
        If ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        TextBox_id.Text = Class_center.LastIDforbeds
        TextBox_name.Text = TextBox_id.Text.ToString
        TextBox_name.Focus()
    End Sub

    Private Sub BT_post_Click(sender As Object, e As EventArgs) Handles BT_poster.Click
        Class_center.AddNewBeds(Me.TextBox_id.Text, Me.TextBox_name.Text, Me.ComboBox1.Text)
        Me.BedsTableAdapter.ClearBeforeFill = True
        Me.BedsTableAdapter.Fill(Me.DataSet_Beds.beds)
        MarkBeds()
        ' Reusing the New handler loads the next ID into both boxes for another entry.
        Bt_new_Click(sender, e)
        Me.DataGridView1.Refresh()
    End Sub

    Private Sub TextBox_name_TextChanged(sender As Object, e As EventArgs) Handles TextBox_name.TextChanged
        Me.BT_poster.Enabled = True
    End Sub

    Private Sub MarkBeds()
        Dim occupantID As Integer = 0
        Dim bedID As Integer = 0
        Dim rowIndex As Integer
        'mark each bed as full or free and show who occupies it
        For rowIndex = 0 To Me.DataGridView1.RowCount - 1
            bedID = Me.DataGridView1.Rows(rowIndex).Cells(Me._BedID_column.Index).Value
            ' A result above zero is the occupant's account ID, so a result of 7 shows that
            ' account's name and IsFull 1, while 0 or less counts as free.
            occupantID = Class_center.BedID_exist(bedID)
            If occupantID > 0 Then
                Me.DataGridView1.Rows(rowIndex).Cells(Me._Column_passenger.Index).Value = Class_center.AccountID2Name(occupantID).ToString
                Me.DataGridView1.Rows(rowIndex).Cells(Me._column_IsFull.Index).Value = 1
                Me.DataGridView1.Rows(rowIndex).Cells(Me._Column_passenger.Index).Style.BackColor = Color.Gray
            Else
                Me.DataGridView1.Rows(rowIndex).Cells(Me._column_IsFull.Index).Value = 0
                Me.DataGridView1.Rows(rowIndex).Cells(Me._Column_passenger.Index).Style.BackColor = Color.BlueViolet
            End If
        Next
    End Sub
End Class
