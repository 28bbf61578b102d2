' Ticket vouchers: the ticket form saves the passenger with the passport and the flight under the next voucher number,
' and lists the tickets saved.
Imports System.Drawing
Imports System.IO

Public Class TicketTests

    <Fact>
    Public Sub Saved_ticket_keeps_its_passenger_and_flight_and_is_listed()
        TestDb.NewBook()
        ' A tiny PNG written to the temp folder gives the passport picture box a real image, so
        ' the saved passports row gets a non-null scan.
        Dim scan As String = Path.Combine(Path.GetTempPath(), "passport_scan.png")
        Using b As New Bitmap(4, 4)
            b.Save(scan, Imaging.ImageFormat.Png)
        End Using
        Dim shown As DataTable = Nothing
        ' Any modal form the ticket form opens must hold exactly one grid, or Single throws; its
        ' DataTable is kept in shown and the form is closed so the click that opened it can
        ' return.
        Using d As New Dialogs(Sub(w)
                                   shown = CType(w.Controls.OfType(Of DataGridView)().Single().DataSource, DataTable)
                                   w.Close()
                               End Sub), f As New Form_ticket()
            f.Show()
            f.BT_NEW_TICKET.PerformClick()
            ' Saving with empty names must be refused; Dialogs records the message box text and
            ' closes it with OK.
            f.Button2.PerformClick()
            Assert.Contains("Please compelete First name and Last name of passenger", d.Texts)
            f.tx_passenger_Fname.Text = "Omid"
            f.tx_passenger_lname.Text = "Karimi"
            f.tx_passenger_passportno.Text = "P123"
            f.PictureBox_passport.Image = Image.FromFile(scan)
            f.tx_ticketID.Text = "7001"
            f.tx_flightNo.Text = "EK 975"
            f.tx_flightRoute.Text = "DXB-IKA"
            f.RadioButton_business.Checked = True
            f.Button2.PerformClick()
            Assert.Contains("Ticket voucher no:1 has been posted", d.Texts)
            ' Posting voucher 1 moves the form on to the next number, 2.
            Assert.Equal("2", f.tx_voucherid.Text)
            f.Button4.PerformClick()
        End Using
        Assert.Equal("Omid", TestDb.Scalar("select p.name from tickets t join passengers p on p.id = t.PassengerID where t.ticketID = 7001"))
        ' The business radio button is stored as GoClass 2.
        Assert.Equal(2, CInt(TestDb.Scalar("select GoClass from tickets where voucherid = 1")))
        Assert.Equal(1, CInt(TestDb.Scalar("select count(*) from passports where serialno = 'P123' and scan is not null")))
        Assert.Equal(1, shown.Rows.Count)
        Assert.Equal("EK 975", shown.Rows(0)("GoFlightNo"))
    End Sub
End Class
