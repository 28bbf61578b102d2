''' <summary>
''' Maintains a table of texts and their translations into six other languages, keyed by the trimmed
''' English text. On load, the table adapter is pointed at the connection string from Class_center
''' and fills the tlangs table shown in the grid. Saving, searching and selecting a grid row all
''' pass the text boxes' contents to Class_center helpers. A successful save refills the grid so it
''' shows the change, and the export button copies the grid into an Excel workbook through Office
''' interop.
''' </summary>
Public Class Form_translates

    Private Sub Form_translates_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection is closed before its string is replaced, so the new string is in place
        ' when it is opened again; it is closed once more after the fill.
        TlangsTableAdapter.Connection.Close()
        TlangsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        TlangsTableAdapter.Connection.Open()
        TlangsTableAdapter.Fill(Me.DataSet_translates.tlangs)
        TlangsTableAdapter.Connection.Close()
    End Sub


    ''' <summary>
    ''' Copies the grid into a new workbook with headers in row 1 and data from row 2, then asks
    ''' where to save it. Grid column j lands in sheet column j, so a grid with 8 columns gives 7
    ''' sheet columns.
    ''' </summary>
    Private Sub SaveToExcel()

        ' Creating a Excel object.
        Dim excel As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.Application()
        Dim workbook As Microsoft.Office.Interop.Excel._Workbook = Nothing

        Dim worksheet1 As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
        workbook = excel.Workbooks.Add(Type.Missing)

        worksheet1 = workbook.ActiveSheet

        worksheet1.Name = "Exported_languanges_garviTec"

        Dim cellRowIndex As Integer = 1
        Dim cellColumnIndex As Integer = 1


        ' The loop starts at 1, so grid column 0 is left out of both the header row and the data
        ' rows.
        For i As Integer = 1 To DataGridView1.ColumnCount - 1
            worksheet1.Cells(cellRowIndex, cellColumnIndex) = DataGridView1.Columns(i).HeaderText
            cellColumnIndex += 1
        Next

        'Resetting cell values
        cellColumnIndex = 1
        cellRowIndex += 1

        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            For j As Integer = 1 To DataGridView1.ColumnCount - 1
                worksheet1.Cells(cellRowIndex, cellColumnIndex) = (DataGridView1.Rows(i).Cells(j).Value.ToString())
                cellColumnIndex += 1
            Next
            ' The column counter returns to 1 for each row, while the row counter keeps rising
            ' below the header.
            cellColumnIndex = 1
            cellRowIndex += 1
        Next

        ' Exporting to Excel
        Dim saveFileDialog1 As New SaveFileDialog()
        saveFileDialog1.Filter = "Excel Files(*.xlsx)|*.xlsx|All files (*.*)|*.*"
        ' FilterIndex counts from 1, so 2 preselects the "All files" entry rather than the xlsx
        ' one.
        saveFileDialog1.FilterIndex = 2

        If (saveFileDialog1.ShowDialog() = DialogResult.OK) Then
            workbook.SaveAs(saveFileDialog1.FileName, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing)
            MessageBox.Show("Export Successful")
        End If
        Finally
        ' In the Finally block, Quit runs whether the dialog was cancelled, the save succeeded or
        ' an earlier step threw.
        excel.Quit()

        workbook = Nothing
        excel = Nothing
        End Try
    End Sub

    Private Sub Button_save_Click(sender As Object, e As EventArgs) Handles Button_save.Click

        ' If the English key already exists, its row is updated; otherwise a new row is added. The
        ' boxes are cleared and the grid refilled only when the call reports success.
        If Class_center.FindOrg_Engi_Translate(TextBox_eng.Text.Trim) = True Then
            If Class_center.UpdateTranslate(TextBox_eng.Text.Trim, TextBox_german.Text.Trim, TextBox_france.Text.Trim, TextBox_farsi.Text.Trim, TextBox_arabic.Text.Trim, TextBox_indian.Text.Trim, TextBox_china.Text.Trim) = True Then
                MsgBox("Translates of Text: " + TextBox_eng.Text.Trim + " have been updated")
                Call cleartextbox()
                TlangsTableAdapter.Fill(Me.DataSet_translates.tlangs)
            Else
                MsgBox("Error in adding Text: " + TextBox_eng.Text.Trim + " !!")
            End If
        Else
            If Class_center.AddTranslate(TextBox_eng.Text.Trim, TextBox_german.Text.Trim, TextBox_france.Text.Trim, TextBox_farsi.Text.Trim, TextBox_arabic.Text.Trim, TextBox_indian.Text.Trim, TextBox_china.Text.Trim) = True Then
                MsgBox("New Translates of Text: " + TextBox_eng.Text.Trim + " have been Added")
                Call cleartextbox()
                TlangsTableAdapter.Fill(Me.DataSet_translates.tlangs)
            Else
                MsgBox("Error in adding Text: " + TextBox_eng.Text.Trim + " !!")
            End If
        End If
    End Sub

    Sub cleartextbox()
        TextBox_eng.Text = ""
        TextBox_german.Text = ""
        TextBox_france.Text = ""
        TextBox_farsi.Text = ""
        TextBox_arabic.Text = ""
        TextBox_indian.Text = ""
        TextBox_china.Text = ""
    End Sub

    Private Sub Button_search_Click(sender As Object, e As EventArgs) Handles Button_search.Click
        If Class_center.findTranslate(TextBox_eng.Text, TextBox_farsi.Text, TextBox_german.Text, TextBox_france.Text, TextBox_arabic.Text, TextBox_indian.Text, TextBox_china.Text) = True Then
            ' some data selected on form
        End If
    End Sub

    Private Sub TextBox_eng_TextChanged(sender As Object, e As EventArgs) Handles TextBox_eng.TextChanged
        ' The label echoes the English text untrimmed, as typed, on every change, including
        ' changes made by a grid click.
        Label2.Text = "Translate(" + TextBox_eng.Text + ") in:"
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' RowIndex is -1 for the header row, so clicking the select column's header does nothing.
        If e.ColumnIndex = Column_select.Index AndAlso e.RowIndex >= 0 Then
            ' Setting the English box raises TextChanged, which refreshes Label2 before the lookup
            ' fills the other boxes.
            TextBox_eng.Text = DataGridView1.Rows(e.RowIndex).Cells(Orgtexteng_Column.Index).Value
            If Class_center.findTranslate(TextBox_eng.Text, TextBox_farsi.Text, TextBox_german.Text, TextBox_france.Text, TextBox_arabic.Text, TextBox_indian.Text, TextBox_china.Text) = True Then
                ' some data selected on form
            End If
        End If

    End Sub

    Private Sub Button_export_Click(sender As Object, e As EventArgs) Handles Button_export.Click
        SaveToExcel()
    End Sub

End Class
