''' <summary>
''' Lists the stays that are not yet checked out and recomputes each row's nights, amount and
''' balance every time the form is activated. It also opens the bed-booking form, either blank or
''' prefilled for a checkout. Load points the table adapter's connection at ActiveDBConnection() and
''' opens it, and FormClosed closes it. Activated fires again whenever a modal dialog opened here
''' returns, so the grid is refilled after each booking, receipt or checkout.
''' </summary>
Public Class Form_ExistingPassengers
    Private Sub Form_ExistingPassengers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string can only be changed while the connection is closed, so it is
        ' closed first.
        StaysTableAdapter.Connection.Close()
        StaysTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        StaysTableAdapter.Connection.Open()
        Me.Height = 900
        Me.StartPosition = FormStartPosition.CenterParent


    End Sub

    Private Sub Form_ExistingPassengers_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        StaysTableAdapter.Connection.Close()
    End Sub

    Private Sub Button64_Click(sender As Object, e As EventArgs) Handles Button64.Click
        Form_bookBed.ShowDialog()
    End Sub

    Private Sub Button68_Click(sender As Object, e As EventArgs) Handles Button68.Click
        Form_cash_receipt.ShowDialog()

    End Sub

    Private Sub Form_ExistingPassengers_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        StaysTableAdapter.FillByNotCheckedOUT(DataSet_Stay.stays)
        StaysBindingSource.Sort = "EnterDate"

        Dim Rowscount As Integer = DataGridView1.Rows.Count
        Dim temp_psngr As Integer = 0
        Dim Temp_nights As Integer = 0

        Dim temp_price As Decimal = 0D
        Dim temp_EnterT As DateTime


        Dim Now_now As DateTime = Now()


        For i As Integer = 0 To Rowscount - 1 Step 1
            ' Column_sn numbers rows from 1 in the grid's current order.
            DataGridView1.Rows(i).Cells(Column_sn.Index).Value = i + 1

            temp_psngr = DataGridView1.Rows(i).Cells(PassengerID_Column.Index).Value
            temp_price = DataGridView1.Rows(i).Cells(Rate_Column.Index).Value
            temp_EnterT = DataGridView1.Rows(i).Cells(EnterDate_Column.Index).Value


            ' Nights are counted by calendar date, so an arrival at 20:00 read at
            ' 10:00 next day gives 1 night.
            Temp_nights = (Now_now.Date - temp_EnterT.Date).Days
            DataGridView1.Rows(i).Cells(Nights_Column.Index).Value = Temp_nights
            ' Amount is nights times rate: 3 nights at 25.50 gives 76.50, and a stay entered today
            ' gives 0 nights and 0.
            DataGridView1.Rows(i).Cells(Amount_Column.Index).Value = (Temp_nights * temp_price)

            DataGridView1.Rows(i).Cells(PassengerName_Column.Index).Value = IDtoaccName(temp_psngr)
            DataGridView1.Rows(i).Cells(LastBalance_Column.Index).Value = AccountinID2Balance(temp_psngr)
            ' Balance adds this stay's amount to the earlier balance: -10 plus 76.50 gives 66.50.
            DataGridView1.Rows(i).Cells(Balance_Column.Index).Value = DataGridView1.Rows(i).Cells(LastBalance_Column.Index).Value + DataGridView1.Rows(i).Cells(Amount_Column.Index).Value

        Next

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Header-row clicks report RowIndex -1, so they are ignored.
        If e.ColumnIndex = Checkout_column.Index AndAlso e.RowIndex >= 0 Then
            Form_bookBed.CheckBox_RequestNew.Checked = False
            Form_bookBed.GroupBox_beds.Visible = False

            Form_bookBed.tx_buyerID.Text = DataGridView1.Rows(e.RowIndex).Cells(PassengerID_Column.Index).Value
            Form_bookBed.TextBox_BedID.Text = DataGridView1.Rows(e.RowIndex).Cells(BedID_Column.Index).Value
            Form_bookBed.ComboBox_buyers.Text = DataGridView1.Rows(e.RowIndex).Cells(PassengerName_Column.Index).Value
            ' Runs after the passenger ID, bed and name are filled in and before the dialog is
            ' shown.
            Form_bookBed.combobuyerchanges()

            Form_bookBed.ShowDialog()
        End If


    End Sub
End Class
