''' <summary>
''' All bookings of the hostel (stays), checked out or not, in order of arrival.
''' </summary>
Public Class Form_allbooking

    Private Sub Form_allbooking_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string can only be changed while the connection is closed.
        StaysTableAdapter.Connection.Close()
        StaysTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        StaysTableAdapter.Fill(DataSet_Stay.stays)
        ' Sorted before the names are written, so each name stays on its own row.
        StaysBindingSource.Sort = "EnterDate"
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(PassengerName_Column.Index).Value = Class_center.IDtoaccName(DataGridView1.Rows(i).Cells(PassengerID_Column.Index).Value)
        Next
    End Sub
End Class
