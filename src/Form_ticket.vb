Public Class Form_ticket

    Private Sub BT_NEW_TICKET_Click(sender As System.Object, e As System.EventArgs) Handles BT_NEW_TICKET.Click
        tx_voucherid.Text = CStr(Class_center.LastIDforvisaVoucher())

        ' This raises SelectedIndexChanged unless the index is already -1, so the label is
        ' refilled for ID 0.
        ComboBox_salesperson.SelectedIndex = -1
        ComboBox_salesperson.Focus()
    End Sub

    Private Sub Form_ticket_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim allsalespersons As List(Of String) = Class_center.listofSalespersons()

        ComboBox_salesperson.Items.Clear()
        For li = 0 To allsalespersons.Count - 1
            ComboBox_salesperson.Items.Add(allsalespersons.Item(li))
        Next

        If ComboBox_salesperson.Items.Count > 0 Then
            ' This raises SelectedIndexChanged, which fills the sales person label.
            ComboBox_salesperson.SelectedIndex = 0
        End If
    End Sub

    Private Sub ComboBox_salesperson_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox_salesperson.SelectedIndexChanged
        ' Items must be numeric ID text or CInt throws; with no selection, SelectedItem is
        ' Nothing, which CInt turns into 0.
        Label_salespersons.Text = Class_center.ID2Salesperson(CInt(ComboBox_salesperson.SelectedItem))
        Label_salespersons.Refresh()

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

    End Sub
End Class
