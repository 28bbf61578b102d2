Imports System.Data.SqlClient

Public Class Form_passenger
    ''' <summary>
    ''' Points the table adapter's connection at ActiveDBConnection(), then fills
    ''' DataSet_visa.passengers, which supplies the passenger rows shown in DataGridView1. The
    ''' connection is closed again once the fill has run.
    ''' </summary>
    Private Sub Form_passenger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection is closed first because its ConnectionString cannot be changed while it
        ' is open.
        Me.PassengersTableAdapter.Connection.Close()
        Me.PassengersTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Me.PassengersTableAdapter.Connection.Open()
        Me.PassengersTableAdapter.Fill(Me.DataSet_visa.passengers)
        Me.PassengersTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Clears the passenger text fields and resets the date of birth to today. Unlike blanker, it
    ''' leaves the passport number, both passport dates and the sex radio buttons unchanged.
    ''' </summary>
    Sub blNKER()
        tx_father.Text = ""
        tx_fname.Text = ""
        tx_lname.Text = ""
        tx_nationality.Text = ""
        ' Assigning the number 0 to Text stores the string "0".
        tx_passportID.Text = 0
        tx_profession.Text = ""
        DateTimePicker2.Value = Today
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Refills the passengers table from the database so the grid also shows rows changed
        ' outside this form, then moves focus to the grid.
        Me.PassengersTableAdapter.Fill(Me.DataSet_visa.passengers)
        DataGridView1.Refresh()
        DataGridView1.Focus()
    End Sub

    ''' <summary>
    ''' The checks run in order, and the first one that fails shows a message and focuses its
    ''' control. Today's date works as the "not yet chosen" marker because blanker resets every
    ''' picker to Today, so a date of birth equal to today is rejected. Button_save.Text decides
    ''' between insert and update; Button_new_Click sets it to "SAVE" and the grid click sets it to
    ''' "UPDATE".
    ''' </summary>
    Private Sub Button_save_Click(sender As Object, e As EventArgs) Handles Button_save.Click
        ' Trim makes a name made only of spaces count as empty.
        If tx_fname.Text.Trim = "" Or tx_lname.Text.Trim = "" Then
            MsgBox("Please compelete First name and Last name of passenger")
            tx_fname.Focus()
        ElseIf DateTimePicker2.Value = Today Then
            MsgBox("Please select Date of Birth correctly")
            DateTimePicker2.Focus()
        ElseIf tx_passportno.Text.Trim = "" Then
            MsgBox("Please enter passport no of passenger")
            tx_passportno.Focus()
        ElseIf DateTimePicker_passport_Expire_date.Value = Today Or DateTimePicker_passport_issue_date.Value = Today Then
            MsgBox("Please select date of issue and expire of Passenger's passport")
            DateTimePicker_passport_issue_date.Focus()
        Else
            ' Sex is stored as 1 for Male and 2 otherwise, including when neither button is
            ' checked.
            Dim sex As Integer = 0
            If Radio_male.Checked = True Then
                sex = 1
            Else
                sex = 2
            End If
            'add PASSPORT
            If Button_save.Text = "SAVE" Then
                ' The new passport ID is fetched first because Addpassenger and Addpassport both
                ' use it to link the two rows.
                tx_passportID.Text = LastIDforPassport()
                'ADD passenger
                Addpassenger(tx_ID.Text, tx_lname.Text, tx_fname.Text, DateTimePicker2.Value, tx_passportID.Text, tx_profession.Text, tx_father.Text, tx_nationality.Text, sex, tx_passportno.Text)
                ' Addpassport gets the country combo's text for both its place and country
                ' arguments.
                Addpassport(tx_passportID.Text, tx_passportno.Text, DateTimePicker_passport_issue_date.Value, DateTimePicker_passport_Expire_date.Value, ComboBox_psport_issue_country.Text, ComboBox_psport_issue_country.Text)
            End If
            'UPDATE
            If Button_save.Text = "UPDATE" Then
                ' tx_passportID came from the grid row when the passenger was loaded, so the
                ' passport updated below is the one linked to this passenger.
                UpdatePassenger(tx_ID.Text, tx_lname.Text, tx_fname.Text, DateTimePicker2.Value, tx_passportID.Text, tx_profession.Text, tx_father.Text, tx_nationality.Text, sex, tx_passportno.Text)
                ' The passport row is rewritten as Addpassport writes it, the country going in as place and country.
                execOnDB(ActiveDBConnection(), "update passports set serialno = @serialno, issue = @issue, expire = @expire, place = @place, country = @country where id = @id",
                    New SqlParameter("@serialno", tx_passportno.Text), New SqlParameter("@issue", DateTimePicker_passport_issue_date.Value.Date),
                    New SqlParameter("@expire", DateTimePicker_passport_Expire_date.Value.Date), New SqlParameter("@place", ComboBox_psport_issue_country.Text),
                    New SqlParameter("@country", ComboBox_psport_issue_country.Text), New SqlParameter("@id", CInt(tx_passportID.Text)))
                MsgBox("PASSENGER ID: " & tx_ID.Text.ToString & "has been updated")
            End If
            'RELOAD
            Me.PassengersTableAdapter.Fill(Me.DataSet_visa.passengers)
            DataGridView1.Refresh()
            ' Resets the form to insert mode with the next passenger ID after each save.
            Button_new_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' tx_ID is left alone so the caller sets it.
    ''' </summary>
    Sub blanker()
        tx_fname.Text = ""
        tx_lname.Text = ""
        tx_passportID.Text = 0
        tx_father.Text = ""
        tx_nationality.Text = ""
        tx_profession.Text = ""
        ' Resetting all three pickers to Today makes Save reject the form until the user picks
        ' real dates.
        DateTimePicker2.Value = Today
        DateTimePicker_passport_Expire_date.Value = Today
        DateTimePicker_passport_issue_date.Value = Today
        tx_passportno.Text = ""
        Radio_female.Checked = False
        ' With both buttons cleared, Save stores sex as 2 unless Male is chosen.
        Radio_male.Checked = False
    End Sub

    Private Sub Button_new_Click(sender As Object, e As EventArgs) Handles Button_new.Click
        ' The next passenger ID is fetched before blanker runs, because blanker does not touch
        ' tx_ID.
        tx_ID.Text = LastIDforpassenger()
        blanker()
        ' "SAVE" sends the next Save click into the insert branch.
        Button_save.Text = "SAVE"
        tx_fname.Focus()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Header clicks report RowIndex -1 and have no row to load.
        If e.RowIndex < 0 Then Exit Sub
        ' Each cell is found by its column's Name rather than its position, so reordering the grid
        ' columns does not change which value goes where.
        tx_ID.Text = DataGridView1.Rows(e.RowIndex).Cells(Id_Column.Name).Value
        tx_fname.Text = DataGridView1.Rows(e.RowIndex).Cells(Name_Column.Name).Value
        tx_lname.Text = DataGridView1.Rows(e.RowIndex).Cells(Lname_Column.Name).Value
        tx_passportID.Text = DataGridView1.Rows(e.RowIndex).Cells(PassportID_Column.Name).Value
        tx_father.Text = DataGridView1.Rows(e.RowIndex).Cells(Father_Column.Name).Value
        tx_nationality.Text = DataGridView1.Rows(e.RowIndex).Cells(Nationality_Column.Name).Value
        tx_profession.Text = DataGridView1.Rows(e.RowIndex).Cells(Profession_Column.Name).Value
        DateTimePicker2.Value = DataGridView1.Rows(e.RowIndex).Cells(Dob_Column.Name).Value
        tx_passportno.Text = DataGridView1.Rows(e.RowIndex).Cells(passportno_column.Name).Value
        ' The passport's dates and country are in its own row of passports.
        Dim _conn22 As New SqlConnection(ActiveDBConnection())
        _conn22.Open()
        Dim _command As New SqlCommand("select issue, expire, country from passports where id = @id", _conn22)
        ' The passport id is read back from the text box and converted with CInt, so the box must
        ' hold a whole number.
        _command.Parameters.AddWithValue("@id", CInt(tx_passportID.Text))
        Dim _reader As SqlDataReader = _command.ExecuteReader()
        ' If no passport row matches, the pickers and the combo keep their earlier values, for
        ' example those of the passenger loaded before.
        If _reader.Read() Then
            DateTimePicker_passport_issue_date.Value = _reader("issue")
            DateTimePicker_passport_Expire_date.Value = _reader("expire")
            ComboBox_psport_issue_country.Text = _reader("country").ToString
        End If
        _conn22.Close()
        ' Sex values other than 1 or 2 leave both radio buttons as they were.
        If DataGridView1.Rows(e.RowIndex).Cells(Sex_Column.Name).Value = 1 Then
            Radio_male.Checked = True
            Radio_female.Checked = False
        End If
        If DataGridView1.Rows(e.RowIndex).Cells(Sex_Column.Name).Value = 2 Then
            Radio_male.Checked = False
            Radio_female.Checked = True
        End If
        ' "UPDATE" sends the next Save click into the update branch, which writes back to the
        ' loaded IDs.
        Button_save.Text = "UPDATE"
        MsgBox("Passenger: " & vbCrLf & tx_fname.Text & " " & tx_lname.Text & "  ID: " & tx_ID.Text.ToString & vbCrLf & "has been loaded for editing")
        tx_fname.Focus()
    End Sub

End Class
