Imports System.Data.SqlClient
Public Class Form_selectBook

    Private Sub Form_selectBook_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then loadData()
    End Sub

    ''' <summary>The books of the base database, one per company database.</summary>
    Sub loadData()
        Dim _books As New DataTable
        ' Reads the base server database, not the active company database, because the book list
        ' is shared by every company.
        Dim _adapter As New SqlDataAdapter("select id, title, description, active, created, dbname from books order by id", Class_center.baseServerDBConnection())
        _adapter.Fill(_books)
        Me.DataGridView1.DataSource = _books
    End Sub

    Private Sub Bt_select_Click(sender As Object, e As EventArgs) Handles Bt_select.Click
        If Me.DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' The id and database name come from the current row through the designer's column
        ' indexes.
        Dim _id As Integer = Me.DataGridView1.CurrentRow.Cells(Id_Column.Index).Value
        Dim _dbname As String = Me.DataGridView1.CurrentRow.Cells(Dbname_Column.Index).Value.ToString.Trim
        ' Checked before activating, so a book whose database is missing is never made active.
        If Not Class_center.CheckDB_Exists(_dbname) Then
            MsgBox("Database:" & _dbname & " is not available")
            Exit Sub
        End If
        ' Activation happens only after the check passes; the form then closes.
        Class_center.ActivateBook(_id)
        MsgBox("Company: " & Me.DataGridView1.CurrentRow.Cells(Title_Column.Index).Value.ToString & " has been selected")
        Me.Close()
    End Sub

    Private Sub Bt_save_Click(sender As Object, e As EventArgs) Handles Bt_save.Click
        Me.DataGridView1.EndEdit()
        ' Every row's title and description is written back, changed or not.
        For Each _row As DataGridViewRow In Me.DataGridView1.Rows
            Class_center.UpdateBook(_row.Cells(Id_Column.Index).Value, _row.Cells(Title_Column.Index).Value.ToString, _row.Cells(Description_Column.Index).Value.ToString)
        Next
        MsgBox("Companies have been saved")
        ' Reloads so the grid shows the values as stored.
        loadData()
    End Sub

    Private Sub Bt_close_Click(sender As Object, e As EventArgs) Handles Bt_close.Click
        Me.Close()
    End Sub
End Class
