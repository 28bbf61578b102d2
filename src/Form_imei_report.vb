''' <summary>
''' Looks up the purchase and invoice rows for one IMEI or serial number and totals the profit
''' across them. When the form loads, the table adapter's connection is reopened with the string
''' from ActiveDBConnection, and it is closed again when the form closes. Pressing Enter in TextBox1
''' or clicking Button1 fills the serials table and shows a barcode form of the text. It also builds
''' an item description from the first row and recomputes and sums each row's profit. The click
''' handler is Shared and reaches the controls through the form's default instance.
''' </summary>
Public Class Form_imei_report

    Private Sub Form_imei_report_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The connection is closed first because ConnectionString can only be changed while the
        ' connection is closed.
        Me.SerialsTableAdapter.Connection.Close()
        Me.SerialsTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Me.SerialsTableAdapter.Connection.Open()
    End Sub

    Private Sub Form_imei_report_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Closes the connection that was opened in Load.
        Me.SerialsTableAdapter.Connection.Close()
    End Sub

    Shared Sub dosearch()

    End Sub

    Shared Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form_imei_report.TextBox2.Text = StringToBarcode(Form_imei_report.TextBox1.Text)
        Form_imei_report.TextBox2.Refresh()
        Form_imei_report.SerialsTableAdapter.ClearBeforeFill = True
        ' Only the search key is trimmed; the barcode and the no-voucher message use the raw text.
        Form_imei_report.SerialsTableAdapter.Fillbyimei01(Form_imei_report.DataSet_serials.serials, Form_imei_report.TextBox1.Text.Trim)
        If Form_imei_report.DataGridView1.Rows.Count = 0 Then
            MsgBox("IMEI / Serial no: " & Form_imei_report.TextBox1.Text & " has no voucher in purchase or invoices")
        Else
            ' Only the first row's item ID is used for the description.
            Dim itemidrep As Integer = Form_imei_report.DataGridView1.Rows(0).Cells(Form_imei_report.itemid_column.Name).Value
            Form_imei_report.TextBox3.Text = ItemID_to_name(itemidrep) & " " & _
                ItemID_to_brand(itemidrep) & " " & _
                ItemID_to_model(itemidrep) & " " & _
                ItemID_to_color(itemidrep)
            ' This stores the text "0". Each += below converts it back to a number, so "0" plus
            ' 150 gives "150".
            Form_imei_report.TextBox_total_profit.Text = 0
            For i As Integer = 0 To Form_imei_report.DataGridView1.Rows.Count - 1
                ' DBNull cells become 0 so that the comparison and subtraction below work on
                ' numbers.
                If IsDBNull(Form_imei_report.DataGridView1.Rows(i).Cells(Form_imei_report.Profit_Column.Name).Value) Then Form_imei_report.DataGridView1.Rows(i).Cells(Form_imei_report.Profit_Column.Name).Value = 0
                If IsDBNull(Form_imei_report.DataGridView1.Rows(i).Cells(Form_imei_report.Sprice_Column.Name).Value) Then Form_imei_report.DataGridView1.Rows(i).Cells(Form_imei_report.Sprice_Column.Name).Value = 0
                If IsDBNull(Form_imei_report.DataGridView1.Rows(i).Cells(Form_imei_report.Pprice_Column.Name).Value) Then Form_imei_report.DataGridView1.Rows(i).Cells(Form_imei_report.Pprice_Column.Name).Value = 0
                ' With Sprice 500 and Pprice 420 the profit is 80. A row with Sprice 0 gets profit
                ' 0, not -420.
                If Form_imei_report.DataGridView1.Rows(i).Cells(Form_imei_report.Sprice_Column.Name).Value > 0 Then 'only if it has value
                    Form_imei_report.DataGridView1.Rows(i).Cells(Form_imei_report.Profit_Column.Name).Value = Form_imei_report.DataGridView1.Rows(i).Cells(Form_imei_report.Sprice_Column.Name).Value - Form_imei_report.DataGridView1.Rows(i).Cells(Form_imei_report.Pprice_Column.Name).Value
                Else
                    Form_imei_report.DataGridView1.Rows(i).Cells(Form_imei_report.Profit_Column.Name).Value = 0
                End If
                Form_imei_report.TextBox_total_profit.Text += Form_imei_report.DataGridView1.Rows(i).Cells(Form_imei_report.Profit_Column.Name).Value
            Next
        End If

        Form_imei_report.Refresh()
    End Sub

    Private Sub TextBox1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Chr(13) is Enter, which runs the same search as clicking Button1.
        If e.KeyChar = Chr(13) Then Button1_Click(sender, e)
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
