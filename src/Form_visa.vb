''' <summary>
''' Visa entry: one visa row per voucher for a passenger, with its passport, visa number, type,
''' duration, dates, processing, air agency and sales person. The list below shows the visas saved.
''' </summary>
Public Class Form_visa

    Private Sub Form_visa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string can only be changed while the connection is closed.
        VisaTableAdapter.Connection.Close()
        VisaTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        PassengersTableAdapter.Connection.Close()
        PassengersTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()

        ' One entry per passenger in table order, so the selected index is also the passenger's row.
        PassengersTableAdapter.Fill(DataSet_visa.passengers)
        ComboBox_passenger.Items.Clear()
        For Each r As DataRow In DataSet_visa.passengers.Rows
            ComboBox_passenger.Items.Add(r("id").ToString & "-" & r("name").ToString & " " & r("lname").ToString)
        Next

        Dim agents As List(Of String) = Class_center.listofSuppliers()
        ComboBox_airagent.Items.Clear()
        ' The air agent list is filled from the supplier names.
        For i = 0 To agents.Count - 1
            ComboBox_airagent.Items.Add(agents(i))
        Next

        Dim allsalespersons As List(Of String) = Class_center.listofSalespersons()
        ComboBox_salesperson.Items.Clear()
        For li = 0 To allsalespersons.Count - 1
            ComboBox_salesperson.Items.Add(allsalespersons.Item(li))
        Next

        listVisas()
        BT_NEW_Click(sender, e)
    End Sub

    Private Sub listVisas()
        ' Afterwards each grid row gets its passenger's name from the passengers table already
        ' loaded, matched by id.
        VisaTableAdapter.Fill(DataSet_visa.visa)
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            Dim passengerID As Object = DataGridView1.Rows(i).Cells(PassengerID_Column.Index).Value
            ' Val turns an empty or NULL id into 0, which matches no passenger and leaves that
            ' name cell empty.
            For Each r As DataRow In DataSet_visa.passengers.Select("id = " & Val(passengerID.ToString))
                DataGridView1.Rows(i).Cells(PassengerName_Column.Index).Value = r("name").ToString & " " & r("lname").ToString
            Next
        Next
    End Sub

    Private Sub BT_NEW_Click(sender As Object, e As EventArgs) Handles BT_NEW.Click
        ' Each new entry takes its voucher id from LastIDforvisaVoucher.
        tx_voucherid.Text = CStr(Class_center.LastIDforvisaVoucher())
        DateTimePicker_Edate.Value = Today
        DateTimePicker_applydate.Value = Today
        ' An index of -1 makes the passenger handler exit early, so the passport keeps the 0 set
        ' below.
        ComboBox_passenger.SelectedIndex = -1
        tx_passportID.Text = 0
        tx_visano.Text = ""
        ' Visa type and processing start at their first entries.
        ComboBox_typeofVisa.SelectedIndex = 0
        tx_duration.Text = 30
        ComboBox_prossecing.SelectedIndex = 0
        ComboBox_airagent.Text = ""
        tx_remarks.Text = ""
        ' This raises SelectedIndexChanged, which fills the sales person label.
        If ComboBox_salesperson.Items.Count > 0 Then ComboBox_salesperson.SelectedIndex = 0
        ComboBox_passenger.Focus()
    End Sub

    Private Sub ComboBox_passenger_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_passenger.SelectedIndexChanged
        If ComboBox_passenger.SelectedIndex < 0 Then Exit Sub
        ' Relies on the combo entries and the table rows sharing one order, as built in the Load
        ' handler.
        Dim r As DataRow = DataSet_visa.passengers.Rows(ComboBox_passenger.SelectedIndex)
        ' A passenger with no passport number gets 0.
        tx_passportID.Text = IIf(IsDBNull(r("passportID")), 0, r("passportID"))
    End Sub

    Private Sub ComboBox_salesperson_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_salesperson.SelectedIndexChanged
        ' The selected entry is converted with CInt into the sales person id before the lookup.
        Label_salespersons.Text = Class_center.ID2Salesperson(CInt(ComboBox_salesperson.SelectedItem))
    End Sub

    Private Sub Bt_save_Click(sender As Object, e As EventArgs) Handles Bt_save.Click
        ' A passenger is the only required field. The save takes the passenger's row id from the
        ' table, not from the combo text.
        If ComboBox_passenger.SelectedIndex < 0 Then
            MsgBox("Select the passenger")
            Exit Sub
        End If
        Dim passenger As DataRow = DataSet_visa.passengers.Rows(ComboBox_passenger.SelectedIndex)
        ' The type is the number in front of the chosen entry ("2-Visit" is 2).
        Dim typeofVisa As Integer = Val(ComboBox_typeofVisa.Text)
        Dim airagentID As Integer? = Nothing
        ' Only a name that NameToIDAccounts resolves to an id above -1 is stored; any other text
        ' leaves the air agent as Nothing.
        If Class_center.NameToIDAccounts(ComboBox_airagent.Text.Trim) > -1 Then airagentID = Class_center.NameToIDAccounts(ComboBox_airagent.Text.Trim)
        ' The sales person and duration go through Val, so text that is not a number is stored as
        ' 0.
        VisaTableAdapter.Insert(CInt(tx_voucherid.Text), DateTimePicker_Edate.Value.Date, tx_remarks.Text.Trim, CInt(Val(ComboBox_salesperson.Text)),
                                tx_visano.Text.Trim, airagentID, Nothing, DateTimePicker_applydate.Value.Date, typeofVisa, CInt(Val(tx_duration.Text)),
                                ComboBox_prossecing.Text, passenger("id"), CInt(Val(tx_passportID.Text)))
        MsgBox("Visa voucher no:" & tx_voucherid.Text & " has been posted")
        ' The list is refreshed and the form reset for the next voucher.
        listVisas()
        BT_NEW_Click(sender, e)
    End Sub
End Class
