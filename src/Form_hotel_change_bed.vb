Imports System.Data.SqlClient

''' <summary>
''' Moves a stay that is not checked out to a free bed: the stay takes the new bed and its room,
''' the old bed is marked free and the new one full.
''' </summary>
Public Class Form_hotel_change_bed

    ''' <summary>
    ''' Both adapters are pointed at the active database before fillLists runs, because fillLists
    ''' fills both grids through these connections.
    ''' </summary>
    Private Sub Form_hotel_change_bed_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string can only be changed while the connection is closed.
        StaysTableAdapter.Connection.Close()
        StaysTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        BedsTableAdapter.Connection.Close()
        BedsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        fillLists()
    End Sub

    Private Sub fillLists()
        ' Only stays that are not checked out are loaded, so a checked-out stay can never be
        ' picked for a move.
        StaysTableAdapter.FillByNotCheckedOUT(DataSet_Stay.stays)
        ' The passenger name column is filled row by row from the passenger id in the same row,
        ' and the chosen stay's name is later read from that column.
        For i As Integer = 0 To DataGridView_stays.Rows.Count - 1
            DataGridView_stays.Rows(i).Cells(PassengerName_Column.Index).Value = Class_center.IDtoaccName(DataGridView_stays.Rows(i).Cells(PassengerID_Column.Index).Value)
        Next

        BedsTableAdapter.Fill(DataSet_Beds.beds)
        ' A bed with a stay that is not checked out is taken, so it is left out of the list.
        For Each r As DataRow In DataSet_Beds.beds.Select()
            If Class_center.BedID_exist(r("BedID")) > 0 Then r.Delete()
        Next
        ' Deleted rows stay in the table, marked as deleted, until AcceptChanges removes them for
        ' good; after that, the beds grid holds only free beds.
        DataSet_Beds.beds.AcceptChanges()

        ' The four boxes are reset to 0 and the passenger label is emptied, so Bt_change_Click
        ' treats both selections as not yet made until the grids are clicked again.
        tx_bookID.Text = 0
        tx_oldBedID.Text = 0
        TextBox_BedID.Text = 0
        tx_roomID.Text = 0
        Label_passenger.Text = ""
    End Sub

    Private Sub DataGridView_stays_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_stays.CellContentClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex = Select_stay_Column.Index Then
            ' BookID is read from the bound data row, not from a grid cell.
            tx_bookID.Text = CType(DataGridView_stays.Rows(e.RowIndex).DataBoundItem, DataRowView)("BookID")
            ' A stay without a bed gives 0 as its old bed.
            tx_oldBedID.Text = IIf(IsDBNull(DataGridView_stays.Rows(e.RowIndex).Cells(BedID_Column.Index).Value), 0, DataGridView_stays.Rows(e.RowIndex).Cells(BedID_Column.Index).Value)
            Label_passenger.Text = DataGridView_stays.Rows(e.RowIndex).Cells(PassengerName_Column.Index).Value
        End If
    End Sub

    Private Sub DataGridView_beds_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_beds.CellContentClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex = Select_bed_Column.Index Then
            TextBox_BedID.Text = DataGridView_beds.Rows(e.RowIndex).Cells(BedID_bed_Column.Index).Value
            tx_roomID.Text = DataGridView_beds.Rows(e.RowIndex).Cells(RoomID_bed_Column.Index).Value
        End If
    End Sub

    ''' <summary>
    ''' The steps run in order: check that both choices were made, check the bed again against the
    ''' database, then run three updates and refill the lists.
    ''' </summary>
    Private Sub Bt_change_Click(sender As Object, e As EventArgs) Handles Bt_change.Click
        If Val(tx_bookID.Text) <= 0 Or Val(TextBox_BedID.Text) <= 0 Then
            MsgBox("Select the passenger and the new bed")
            Exit Sub
        End If
        ' The list may be out of date if another stay took this bed after the grid was filled. In
        ' that case the lists are refilled to show the beds that are free now.
        If Class_center.BedID_exist(CInt(TextBox_BedID.Text)) > 0 Then
            MsgBox("Bed " & TextBox_BedID.Text & " is not free")
            fillLists()
            Exit Sub
        End If
        ' The stay takes both the new bed and that bed's room, which was copied from the same beds
        ' row when the bed was clicked.
        Class_center.execOnDB(Class_center.ActiveDBConnection(), "update stays set BedID = @BedID, RoomID = @RoomID where BookID = @BookID",
                              New SqlParameter("@BedID", CInt(TextBox_BedID.Text)), New SqlParameter("@RoomID", CInt(tx_roomID.Text)),
                              New SqlParameter("@BookID", CInt(tx_bookID.Text)))
        Class_center.execOnDB(Class_center.ActiveDBConnection(), "update beds set isFull = 0 where BedID = @BedID", New SqlParameter("@BedID", CInt(tx_oldBedID.Text)))
        Class_center.execOnDB(Class_center.ActiveDBConnection(), "update beds set isFull = 1 where BedID = @BedID", New SqlParameter("@BedID", CInt(TextBox_BedID.Text)))
        MsgBox(Label_passenger.Text & " has moved from bed " & tx_oldBedID.Text & " to bed " & TextBox_BedID.Text)
        ' Refilling also resets the selection boxes to 0, so the same move cannot be run twice by
        ' a second click.
        fillLists()
    End Sub
End Class
