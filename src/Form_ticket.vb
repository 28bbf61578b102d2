Public Class Form_ticket

    Private Sub BT_NEW_TICKET_Click(sender As System.Object, e As System.EventArgs) Handles BT_NEW_TICKET.Click
        tx_voucherid.Text = CStr(Class_center.LastIDforticketVoucher())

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
        MDIParent1.tableWindow("LIST OF TICKETS", MDIParent1.readTable("select t.voucherid, t.entryDate, t.ticketID, p.name, p.lname, t.GoDate, t.GoFlightNo, t.GoDestination, t.remarks " _
                               & "from tickets t left join passengers p on p.id = t.PassengerID order by t.voucherid")).ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' The PAX fields are saved as a new passenger with the passport (and its image), as the passengers
    ''' form does, then the ticket voucher under that passenger. The class is stored as 1 Economy,
    ''' 2 Business, 3 First Class; the airline as its place in the list (0 when none is chosen).
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If tx_passenger_Fname.Text.Trim = "" Or tx_passenger_lname.Text.Trim = "" Then
            MsgBox("Please compelete First name and Last name of passenger")
            tx_passenger_Fname.Focus()
            Exit Sub
        End If
        If Val(tx_voucherid.Text) = 0 Then tx_voucherid.Text = CStr(Class_center.LastIDforticketVoucher())
        Dim passportID As Integer = Class_center.LastIDforPassport()
        Dim passengerID As Integer = Class_center.LastIDforpassenger()
        Class_center.Addpassenger(passengerID, tx_passenger_lname.Text, tx_passenger_Fname.Text, DateTimePicker_passenger_DOB.Value, passportID,
                                  tx_passenger_profession.Text, tx_passenger_fatherName.Text, tx_passenger_nationality.Text, IIf(RadioButton_male.Checked, 1, 2),
                                  tx_passenger_passportno.Text)
        Class_center.Addpassport(passportID, tx_passenger_passportno.Text, DateTimePicker_passport_issue_date.Value, DateTimePicker_passport_Expiry_date.Value,
                                 ComboBox_passenger_issue_place.Text, ComboBox_passenger_issue_place.Text, PictureBox_passport.Image)
        Dim ticketClass As Integer = IIf(RadioButton_firstClass.Checked, 3, IIf(RadioButton_business.Checked, 2, 1))
        Class_center.AddTicket(CInt(tx_voucherid.Text), DateTimePicker_EntryDate.Value, CInt(Val(ComboBox_salesperson.Text)), tx_remarks.Text.Trim,
                               CInt(Val(tx_ticketID.Text)), DateTimePicker_flightDate.Value, tx_flightNo.Text.Trim, ComboBox_airline.SelectedIndex + 1,
                               tx_flightRoute.Text.Trim, passengerID, ticketClass)
        MsgBox("Ticket voucher no:" & tx_voucherid.Text & " has been posted")
        BT_NEW_TICKET_Click(sender, e)
    End Sub

    ''' <summary>The page of PRINT TICKET; its printer is the default one.</summary>
    Friend WithEvents PrintDocument_ticket As New Printing.PrintDocument()

    ''' <summary>Prints the ticket voucher as the form shows it, its fields and the passport picture.</summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' As the invoices' print, which finds no printer otherwise.
        If Printing.PrinterSettings.InstalledPrinters.Count = 0 Then
            MessageBox.Show("There is no pritner is ready or installed!")
            Exit Sub
        End If
        PrintDocument_ticket.Print()
    End Sub

    ''' <summary>The form is drawn within the margins, made smaller when it is wider than them.</summary>
    Private Sub PrintDocument_ticket_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument_ticket.PrintPage
        Dim scale As Single = Math.Min(1.0F, e.MarginBounds.Width / Me.ClientSize.Width)
        e.Graphics.TranslateTransform(e.MarginBounds.Left, e.MarginBounds.Top)
        e.Graphics.ScaleTransform(scale, scale)
        Class_center.DrawChildren(e.Graphics, Me, Point.Empty)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim dialog As New OpenFileDialog With {.Filter = "Images|*.jpg;*.jpeg;*.png;*.bmp;*.gif"}
        If dialog.ShowDialog() = DialogResult.OK Then
            PictureBox_passport.SizeMode = PictureBoxSizeMode.Zoom
            Dim oldImage As Image = PictureBox_passport.Image
            PictureBox_passport.Image = Image.FromFile(dialog.FileName)
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub
End Class
