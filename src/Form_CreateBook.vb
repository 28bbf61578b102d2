' A form that creates a new company book. On load it fills a year picker and proposes a code and
' database name taken from Class_center. On Create it checks the business name, then calls
' Class_center.createBook and, only if that returns True, addTables, moving a progress bar and
' percent label forward between the two steps. Full success ticks CheckBox_created and closes the
' form; otherwise the controls are reset for another try. createbook separately refills the code
' and name fields from the highest id in the books table.
Imports System.Data.SqlClient
Public Class Form_CreateBook

    Private Sub Form_CreateBook_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CheckBox_created.Checked = False
        Me.DomainUpDown1.Items.Clear()


        For n As Integer = 2000 To 2030
            Me.DomainUpDown1.Items.Add(n.ToString())
        Next

        ' The current year matches an item only while it lies within the 2000 to 2030 range added
        ' above.
        Me.DomainUpDown1.SelectedItem = Now.Year.ToString
        Tx_DbCode.Text = 0
        Tx_DbCode.Text = Class_center.LastIDforBooks()
        Tx_dbname.Text = Class_center.LastNameforBooks()

    End Sub

    Private Sub Bt_Create_Click(sender As Object, e As EventArgs) Handles Bt_Create.Click
        ' Trimming first means a name made only of spaces is rejected too.
        If Tx_business.Text.Trim.Length = 0 Then
            MessageBox.Show("Please enter name of Business", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Tx_business.Focus()
        Else
            ' Disabled so a second click cannot start another creation while this one runs.
            Bt_Create.Enabled = False
            ProgressBar1.Value = 1
            ProgressBar1.Visible = True
            Label_percent.Visible = True
            ' Setting Value does not raise CursorChanged, so the handler is called directly to
            ' show "1%".
            ProgressBar1_CursorChanged(ProgressBar1, EventArgs.Empty)
            ' CInt requires Tx_DbCode to hold a whole number.
            If Class_center.createBook(CInt(Tx_DbCode.Text), Tx_dbname.Text.ToString, Tx_business.Text.ToString, Tx_phone.Text.ToString, Tx_fax.Text.ToString, Tx_EcoCode.Text.ToString, Tx_TaxCode.Text.ToString, Tx_Address.Text.ToString, Tx_City.Text.ToString) Then
                ProgressBar1.Value = 10
                ProgressBar1.Refresh()
                ProgressBar1_CursorChanged(ProgressBar1, EventArgs.Empty)
                If Class_center.addTables() Then
                    MessageBox.Show("New company has been created", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    ProgressBar1.Value = 0
                    ProgressBar1.Visible = False
                    Label_percent.Visible = False
                    CheckBox_created.Checked = True
                    ' Return skips the reset below, which is meant only for the failure paths.
                    Me.Close()
                    Return
                End If
            End If
            ' Reached only when creation did not complete (createBook or addTables has said why);
            ' restore the controls so the user can retry.
            ProgressBar1.Value = 0
            ProgressBar1.Visible = False
            Label_percent.Visible = False
            Bt_Create.Enabled = True

        End If

    End Sub


    Public Sub createbook()
        Dim comm As New SqlCommand
        Dim dtr As SqlDataReader = Nothing
        Dim cn As New SqlConnection
        cn.ConnectionString = Class_center.baseServerDBConnection()
        cn.Open()
        Try
        comm.Connection = cn
        comm.CommandType = CommandType.Text
        Dim path As String = Application.StartupPath
        ' Sorting descending puts the highest id first, and only that row is read; with ids 3, 7
        ' and 5 the fields become 7 and "Iti_bk_7".
        comm.CommandText = "select id from books order by id desc;"
        dtr = comm.ExecuteReader()
        If dtr.Read() Then
            Tx_DbCode.Text = dtr(0)
        Else
            ' With an empty books table the fields become 1 and "Iti_bk_1".
            Tx_DbCode.Text = 1
            Tx_dbname.Text = "Iti_bk_" & Tx_DbCode.Text.ToString
        End If
        Tx_dbname.Text = "Iti_bk_" & Tx_DbCode.Text.ToString
        Finally
            ' The reader is closed before the connection, and both are closed even if the query
            ' throws.
            If dtr IsNot Nothing Then dtr.Close()
            cn.Close()
        End Try
    End Sub

    Private Sub ProgressBar1_Click(sender As Object, e As EventArgs) Handles ProgressBar1.Click

    End Sub


    Private Sub ProgressBar1_CursorChanged(sender As Object, e As EventArgs) Handles ProgressBar1.CursorChanged
        ' Refresh repaints at once, because the calls in Bt_Create_Click run on the UI thread and
        ' would otherwise hold back painting.
        Label_percent.Text = ProgressBar1.Value.ToString & "%"
        Label_percent.Refresh()
    End Sub

    Private Sub CheckBox_created_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_created.CheckedChanged

    End Sub
End Class
