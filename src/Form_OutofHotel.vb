''' <summary>
''' Passengers who left the hostel without checking out. Each is kept in OutOfHotel with the
''' booking that is still open (PostedBookID), its enter date, the exit date, the nights between
''' and a comment, until the stay is settled through the check-out.
''' </summary>
Public Class Form_OutofHotel

    Private Sub Form_OutofHotel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string can only be changed while the connection is closed.
        OutOfHotelTableAdapter.Connection.Close()
        OutOfHotelTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        StaysTableAdapter.Connection.Close()
        StaysTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()

        ' One entry per stay that is not checked out, in the order of the stays table, so the
        ' selected index is also the row of that stay.
        StaysTableAdapter.FillByNotCheckedOUT(DataSet_Stay.stays)
        ComboBox_buyers.Items.Clear()
        For Each r As DataRow In DataSet_Stay.stays.Rows
            ComboBox_buyers.Items.Add(r("PassengerID").ToString & "-" & Class_center.IDtoaccName(r("PassengerID")))
        Next
        DateTimePicker_exit.Value = Today
        tx_comments.Text = ""
        listOutOfHotel()
    End Sub

    Private Sub listOutOfHotel()
        OutOfHotelTableAdapter.Fill(DataSet_Stay.OutOfHotel)
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(PassengerName_Column.Index).Value = Class_center.IDtoaccName(DataGridView1.Rows(i).Cells(AccountID_Column.Index).Value)
        Next
    End Sub

    Private Sub Bt_save_Click(sender As Object, e As EventArgs) Handles Bt_save.Click
        If ComboBox_buyers.SelectedIndex < 0 Then
            MsgBox("Select the passenger")
            Exit Sub
        End If
        Dim stay As DataRow = DataSet_Stay.stays.Rows(ComboBox_buyers.SelectedIndex)
        Dim inDate As Date? = Nothing
        Dim nights As Integer = 0
        If Not IsDBNull(stay("EnterDate")) Then
            inDate = CDate(stay("EnterDate"))
            nights = (DateTimePicker_exit.Value.Date - inDate.Value).Days
        End If
        OutOfHotelTableAdapter.Insert(stay("PassengerID"), tx_comments.Text.Trim, Today, DateTimePicker_exit.Value.Date, inDate, nights, Nothing,
                                      False, stay("BookID"), False, Now.TimeOfDay, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        tx_comments.Text = ""
        listOutOfHotel()
    End Sub
End Class
