Imports System.Data.SqlClient

''' <summary>
''' Reads the first sheet of an .xlsx file into the items table. Row 1 names the columns as the
''' items table names them; each further row is one item. Sheet columns that are not items columns
''' are left out. Rows with no id take the next free item id, and every item is written undeleted.
''' </summary>
Public Class Form_excelImport

    ''' <summary>
    ''' Kept between the two buttons: readSheet replaces it with a new table on each open, and the
    ''' import reads whatever it holds at that moment.
    ''' </summary>
    Private sheetTable As New DataTable

    Private Sub Button_open_Click(sender As Object, e As EventArgs) Handles Button_open.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Tx_file.Text = OpenFileDialog1.FileName
        readSheet(Tx_file.Text)
        DataGridView1.DataSource = sheetTable
        ' The column count covers only the sheet columns that matched an items column, because
        ' readSheet adds no others.
        Label_status.Text = sheetTable.Rows.Count.ToString & " rows read; columns of the items table: " & sheetTable.Columns.Count.ToString
        ' Import stays disabled unless at least one row and one matched column came through; a
        ' finished import disables it again, so the file must be opened again to import it again.
        Button_import.Enabled = sheetTable.Rows.Count > 0 And sheetTable.Columns.Count > 0
    End Sub

    ''' <summary>The rows of the first sheet, in the columns whose header names an items column.</summary>
    Sub readSheet(ByVal path As String)
        ' Never filled; it serves only as the list of items column names that sheet headers are
        ' matched against.
        Dim itemColumns As New DataSet_items.itemsDataTable
        sheetTable = New DataTable
        Dim xlApp As New Microsoft.Office.Interop.Excel.Application
        Dim xlBook As Microsoft.Office.Interop.Excel.Workbook = xlApp.Workbooks.Open(path)
        Dim xlSheet As Microsoft.Office.Interop.Excel.Worksheet = xlBook.Worksheets(1)
        Dim nrows As Integer = xlSheet.UsedRange.Rows.Count
        Dim ncols As Integer = xlSheet.UsedRange.Columns.Count

        ' sheetColumn(c) is the items column of sheet column c, or "" when there is none.
        Dim sheetColumn(ncols) As String
        ' sheetColumn was sized ncols + 1 so that the 1-based Excel column index c fits; element 0
        ' is never used.
        For c As Integer = 1 To ncols
            ' Prefixing "" turns an empty header cell (Nothing) into an empty string, which the
            ' next test skips.
            Dim header As String = ("" & xlSheet.Cells(1, c).Value).ToString.Trim
            sheetColumn(c) = ""
            ' A header that repeats an earlier one gets "", so the first sheet column with that
            ' name wins and later ones are ignored.
            If header.Length > 0 AndAlso itemColumns.Columns.Contains(header) AndAlso Not sheetTable.Columns.Contains(header) Then
                ' The name is taken from the items table rather than from the header, so a header
                ' differing only in letter case still gives the items table's spelling.
                sheetColumn(c) = itemColumns.Columns(header).ColumnName
                ' Typed Object so that each cell keeps the value Excel returned, and any
                ' conversion happens when SQL Server receives the parameter.
                sheetTable.Columns.Add(sheetColumn(c), GetType(Object))
            End If
        Next

        ' Row 1 holds the headers, so data starts at row 2.
        For r As Integer = 2 To nrows
            Dim row As DataRow = sheetTable.NewRow()
            Dim empty As Boolean = True
            For c As Integer = 1 To ncols
                If sheetColumn(c).Length > 0 Then
                    Dim v As Object = xlSheet.Cells(r, c).Value
                    If IsNothing(v) Then
                        row(sheetColumn(c)) = DBNull.Value
                    Else
                        row(sheetColumn(c)) = v
                        empty = False
                    End If
                End If
            Next
            ' A row is dropped when every matched cell is empty; a value in an unmatched column
            ' such as "Notes" does not keep it.
            If Not empty Then sheetTable.Rows.Add(row)
        Next
        ' Closes the workbook and the Excel instance started above.
        xlBook.Close()
        xlApp.Quit()
    End Sub

    Private Sub Button_import_Click(sender As Object, e As EventArgs) Handles Button_import.Click
        Dim added As Integer = 0
        Dim failed As Integer = 0
        ' Counter for rows without an id: it rises by one for each of them, so those rows get
        ' consecutive ids.
        Dim nextID As Integer = Class_center.LastIDforItems()
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        For Each row As DataRow In sheetTable.Rows
            Dim _command As New SqlCommand
            Dim names As New List(Of String)
            Dim pars As New List(Of String)
            _command.Connection = _conn22
            For Each col As DataColumn In sheetTable.Columns
                names.Add("[" & col.ColumnName & "]")
                ' Parameters are named @p0, @p1 … in column order, so a column's place in names
                ' equals its parameter index, which the id replacement below relies on.
                pars.Add("@p" & pars.Count.ToString)
                _command.Parameters.AddWithValue(pars(pars.Count - 1), row(col))
            Next
            ' The id is supplied when the sheet has no id column at all, or when this row's id
            ' cell is empty.
            If Not sheetTable.Columns.Contains("id") OrElse IsDBNull(row("id")) Then
                If sheetTable.Columns.Contains("id") Then
                    _command.Parameters(names.IndexOf("[id]")).Value = nextID
                Else
                    names.Add("[id]")
                    pars.Add("@id")
                    _command.Parameters.AddWithValue("@id", nextID)
                End If
                nextID += 1
            End If
            If Not sheetTable.Columns.Contains("deleted") Then
                names.Add("[deleted]")
                ' A SQL literal rather than a parameter, so each row is inserted with deleted = 0.
                pars.Add("0")
            End If
            ' With sheet columns name and model only, this gives insert into items ([name],
            ' [model], [id], [deleted]) values (@p0, @p1, @id, 0).
            _command.CommandText = "insert into items (" & String.Join(", ", names) & ") values (" & String.Join(", ", pars) & ")"
            Try
                _command.ExecuteNonQuery()
                added += 1
            Catch ex As Exception
                failed += 1
            End Try
        Next
        _conn22.Close()
        MsgBox(added.ToString & " items have been imported" & IIf(failed > 0, ", " & failed.ToString & " rows could not be saved", ""))
        Button_import.Enabled = False
    End Sub
End Class
