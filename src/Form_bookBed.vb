Imports System.Data.SqlClient

''' <summary>
''' Books a free bed for a passenger (New Booking checked) and checks a passenger out (unchecked).
''' A booking is a stays row that is not checked out. The check-out posts the nights × rate as a
''' hostel voucher (type 6: the passenger debited, Sales credited) and closes the stay with that
''' voucher, which the statement of account then reads back through Booking_voucherID.
''' </summary>
Public Class Form_bookBed

    ' Voucher type of a hostel booking, as the statement of account reads it.
    Private Const VoucherType_booking As Integer = 6
    ' The income account the nights are credited to (Sales).
    Private Const Account_sales As Integer = 40

    Private Sub connect()
        ' The connection string can only be changed while the connection is closed.
        BedsTableAdapter.Connection.Close()
        BedsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection
        StaysTableAdapter.Connection.Close()
        StaysTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection
    End Sub

    Private Sub Form_bookBed_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' For a check-out the caller has already put in the passenger and the bed, so only a new
        ' booking starts from an empty form.
        If CheckBox_RequestNew.Checked Then newBooking()
    End Sub

    Private Sub Form_bookBed_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The next opening starts as a new booking; a check-out caller unchecks it again.
        CheckBox_RequestNew.Checked = True
    End Sub

    Private Sub newBooking()
        connect()
        Dim lst As List(Of String) = Class_center.listofBuyers()
        ComboBox_buyers.Items.Clear()
        For a = 0 To lst.Count - 1
            ComboBox_buyers.Items.Add(lst(a))
        Next
        ComboBox_buyers.Text = ""
        tx_buyerID.Text = 0
        TextBox_BedID.Text = 0
        tx_roomID.Text = 0
        tx_bookID.Text = 0
        tx_rate.Text = 0
        tx_description.Text = ""
        Label_balance.Text = ""
        DateTimePicker_in.Value = Today
        DateTimePicker_out.Value = Today.AddDays(1)
        fillFreeBeds()
    End Sub

    Private Sub fillFreeBeds()
        BedsTableAdapter.Fill(DataSet_Beds.beds)
        ' A bed with a stay that is not checked out is taken, so it is left out of the list.
        For Each r As DataRow In DataSet_Beds.beds.Select()
            If Class_center.BedID_exist(r("BedID")) > 0 Then r.Delete()
        Next
        DataSet_Beds.beds.AcceptChanges()
    End Sub

    Private Sub CheckBox_RequestNew_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_RequestNew.CheckedChanged
        GroupBox_beds.Visible = CheckBox_RequestNew.Checked
        DateTimePicker_in.Enabled = CheckBox_RequestNew.Checked
        tx_rate.ReadOnly = Not CheckBox_RequestNew.Checked
        Bt_book.Enabled = CheckBox_RequestNew.Checked
        Bt_checkout.Enabled = Not CheckBox_RequestNew.Checked
        If CheckBox_RequestNew.Checked Then
            newBooking()
        Else
            ' Check-out: the stay of the passenger already chosen is loaded, leaving today.
            TextBox_BedID.Text = 0
            DateTimePicker_out.Value = Today
            combobuyerchanges()
        End If
    End Sub

    Private Sub ComboBox_buyers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_buyers.SelectedIndexChanged
        tx_buyerID.Text = Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim)
        combobuyerchanges()
    End Sub

    ''' <summary>
    ''' Shows the balance of the passenger in tx_buyerID. For a check-out it also loads that
    ''' passenger's stay that is not checked out (on the bed in TextBox_BedID when one is given).
    ''' </summary>
    Public Sub combobuyerchanges()
        Label_balance.Text = ""
        If Not IsNumeric(tx_buyerID.Text) OrElse CInt(tx_buyerID.Text) <= 0 Then Exit Sub
        Label_balance.Text = "Balance: " & Class_vouchers.AccountinID2Balance(CInt(tx_buyerID.Text)).ToString
        If CheckBox_RequestNew.Checked Then Exit Sub

        tx_bookID.Text = 0
        connect()
        StaysTableAdapter.FillByNotCheckedOUT(DataSet_Stay.stays)
        For Each r As DataRow In DataSet_Stay.stays.Rows
            If r("PassengerID") = CInt(tx_buyerID.Text) AndAlso (Val(TextBox_BedID.Text) = 0 OrElse (Not IsDBNull(r("BedID")) AndAlso r("BedID") = Val(TextBox_BedID.Text))) Then
                tx_bookID.Text = r("BookID")
                TextBox_BedID.Text = IIf(IsDBNull(r("BedID")), 0, r("BedID"))
                tx_roomID.Text = r("RoomID")
                If Not IsDBNull(r("EnterDate")) Then DateTimePicker_in.Value = r("EnterDate")
                tx_rate.Text = IIf(IsDBNull(r("RatePerNight")), 0, r("RatePerNight"))
                tx_description.Text = IIf(IsDBNull(r("description")), "", r("description"))
                Exit For
            End If
        Next
        If CInt(tx_bookID.Text) = 0 Then Label_balance.Text = Label_balance.Text & "   (not in the hostel)"
        calculate()
    End Sub

    ''' <summary>Whole days from entry to exit, as the passengers list counts them, and nights × rate.</summary>
    Private Sub calculate()
        Dim nights As Integer = (DateTimePicker_out.Value.Date - DateTimePicker_in.Value.Date).Days
        If nights < 0 Then nights = 0
        tx_nights.Text = nights
        tx_amount.Text = nights * Val(tx_rate.Text)
    End Sub

    Private Sub DateTimePicker_in_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker_in.ValueChanged, DateTimePicker_out.ValueChanged
        calculate()
    End Sub

    Private Sub tx_rate_TextChanged(sender As Object, e As EventArgs) Handles tx_rate.TextChanged
        calculate()
    End Sub

    Private Sub DataGridView_beds_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_beds.CellContentClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex = Select_column.Index Then
            TextBox_BedID.Text = DataGridView_beds.Rows(e.RowIndex).Cells(BedID_column.Index).Value
            tx_roomID.Text = DataGridView_beds.Rows(e.RowIndex).Cells(RoomID_column.Index).Value
        End If
    End Sub

    Private Sub Bt_book_Click(sender As Object, e As EventArgs) Handles Bt_book.Click
        If Val(tx_buyerID.Text) <= 0 Then
            MsgBox("Select the passenger")
            Exit Sub
        End If
        If Val(TextBox_BedID.Text) <= 0 Then
            MsgBox("Select a free bed")
            Exit Sub
        End If
        If Class_center.AccountisInHotel(CInt(tx_buyerID.Text)) Then
            MsgBox(Class_center.IDtoaccName(CInt(tx_buyerID.Text)) & " is already in the hostel")
            Exit Sub
        End If
        If Class_center.BedID_exist(CInt(TextBox_BedID.Text)) > 0 Then
            MsgBox("Bed " & TextBox_BedID.Text & " is not free")
            fillFreeBeds()
            Exit Sub
        End If

        tx_bookID.Text = LastIDforBooking()
        If AddBooking(CInt(tx_bookID.Text), CInt(tx_buyerID.Text), CInt(TextBox_BedID.Text), CInt(tx_roomID.Text), DateTimePicker_in.Value.Date,
                      DateTimePicker_out.Value.Date, tx_description.Text.Trim, Class_vouchers.AccountinID2Balance(CInt(tx_buyerID.Text)), Val(tx_rate.Text)) Then
            Class_center.execOnDB(Class_center.ActiveDBConnection(), "update beds set isFull = 1 where BedID = @BedID", New SqlParameter("@BedID", CInt(TextBox_BedID.Text)))
            MsgBox("Booking No:" & tx_bookID.Text & " has been posted")
            newBooking()
        Else
            MsgBox("Booking No:" & tx_bookID.Text & " has not been posted !!!")
        End If
    End Sub

    Private Sub Bt_checkout_Click(sender As Object, e As EventArgs) Handles Bt_checkout.Click
        If Val(tx_bookID.Text) <= 0 Then
            MsgBox("No booking of this passenger to check out")
            Exit Sub
        End If
        calculate()
        Dim passengerID As Integer = CInt(tx_buyerID.Text)
        Dim passengerName As String = Class_center.IDtoaccName(passengerID)
        Dim amount As Decimal = CDec(tx_amount.Text)
        Dim exitDate As Date = DateTimePicker_out.Value.Date
        Dim voucherID As Integer = 0

        If amount > 0 Then
            voucherID = Class_center.LastIDforJournalEntry()
            Dim CurrencyID As Integer = Class_center.CurrencySymbol2id(Class_center.BaseCurrencySymbol())
            Dim salesName As String = Class_center.IDtoaccName(Account_sales)
            Dim desc As String = "Stays in Hostel for:" & tx_nights.Text & " Nights X Rate:" & tx_rate.Text & " Bed:" & TextBox_BedID.Text
            If Class_vouchers.insertvouchersHeader(voucherID, voucherID, tx_bookID.Text, False, exitDate, Now.Date, Class_users.Talvovio_userid, desc, VoucherType_booking, 1, CurrencyID, 1, "", 0, 0, 0, 0, 0, 0, 0, 0, 0) Then
                Class_vouchers.insertvouchersdetails(voucherID, 1, passengerID, passengerName, desc, amount, Decimal.Zero, 1, CurrencyID, 1, Class_center.BaseCurrencySymbol(), voucherID, exitDate, Class_users.Talvovio_userid, salesName, VoucherType_booking, amount, 0)
                Class_vouchers.insertvouchersdetails(voucherID, 2, Account_sales, salesName, desc, Decimal.Zero, amount, 1, CurrencyID, 1, Class_center.BaseCurrencySymbol(), voucherID, exitDate, Class_users.Talvovio_userid, passengerName, VoucherType_booking, 0, amount)
            Else
                MsgBox("Voucher no:" & voucherID.ToString & " has not been posted !!!")
                Exit Sub
            End If
        End If

        Dim balance As Decimal = Class_vouchers.AccountinID2Balance(passengerID)
        CheckOutBooking(CInt(tx_bookID.Text), exitDate, CInt(tx_nights.Text), amount, voucherID, balance)
        Class_center.execOnDB(Class_center.ActiveDBConnection(), "update beds set isFull = 0 where BedID = @BedID", New SqlParameter("@BedID", CInt(Val(TextBox_BedID.Text))))
        MsgBox(passengerName & " has checked out. Balance: " & balance.ToString)
        Me.Close()
    End Sub

    ''' <summary>The next booking number: the highest BookID plus 1, or 1 when there is none.</summary>
    Private Shared Function LastIDforBooking() As Integer
        Dim r As Object = Class_center.scalarOnDB(Class_center.ActiveDBConnection(), "select max(BookID) from stays")
        If r Is Nothing OrElse IsDBNull(r) Then Return 1
        Return CInt(r) + 1
    End Function

    ''' <summary>Writes a stay that is not checked out; ExitDate holds the planned exit until the check-out.</summary>
    Private Shared Function AddBooking(ByVal _bookID As Integer, ByVal _passengerID As Integer, ByVal _bedID As Integer, ByVal _roomID As Integer,
                                       ByVal _enterDate As Date, ByVal _exitDate As Date, ByVal _description As String,
                                       ByVal _lastBalance As Decimal, ByVal _rate As Decimal) As Boolean
        Return Class_center.execOnDB(Class_center.ActiveDBConnection(),
            "insert into stays (BookID, PassengerID, BedID, RoomID, EnterDate, ExitDate, VoucherType, nights, description, FullPaid, CheckedOut, " _
            & "LastBalance, PrePayment, Amount, RatePerNight, TimeOfEnterance) values (@BookID, @PassengerID, @BedID, @RoomID, @EnterDate, " _
            & "@ExitDate, @VoucherType, 0, @description, 0, 0, @LastBalance, 0, 0, @RatePerNight, @TimeOfEnterance)",
            New SqlParameter("@BookID", _bookID), New SqlParameter("@PassengerID", _passengerID), New SqlParameter("@BedID", _bedID),
            New SqlParameter("@RoomID", _roomID), New SqlParameter("@EnterDate", _enterDate), New SqlParameter("@ExitDate", _exitDate),
            New SqlParameter("@VoucherType", VoucherType_booking), New SqlParameter("@description", If(_description, "")),
            New SqlParameter("@LastBalance", _lastBalance), New SqlParameter("@RatePerNight", _rate),
            New SqlParameter("@TimeOfEnterance", Now.TimeOfDay)) > 0
    End Function

    ''' <summary>Closes a stay: exit date and time, nights, amount, the voucher that posted them and the balance after.</summary>
    Private Shared Function CheckOutBooking(ByVal _bookID As Integer, ByVal _exitDate As Date, ByVal _nights As Integer, ByVal _amount As Decimal,
                                            ByVal _voucherID As Integer, ByVal _balance As Decimal) As Boolean
        Return Class_center.execOnDB(Class_center.ActiveDBConnection(),
            "update stays set ExitDate = @ExitDate, TimeOfExit = @TimeOfExit, nights = @nights, Amount = @Amount, VoucherID = @VoucherID, " _
            & "VoucherDate = @VoucherDate, CheckedOut = 1, Balance = @Balance where BookID = @BookID",
            New SqlParameter("@ExitDate", _exitDate), New SqlParameter("@TimeOfExit", Now.TimeOfDay), New SqlParameter("@nights", _nights),
            New SqlParameter("@Amount", _amount), New SqlParameter("@VoucherID", _voucherID), New SqlParameter("@VoucherDate", _exitDate),
            New SqlParameter("@Balance", _balance), New SqlParameter("@BookID", _bookID)) > 0
    End Function
End Class
