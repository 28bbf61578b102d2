''' <summary>
''' Fills the items dataset from the active database connection, saves the active profile's header
''' image as a local JPEG and passes its file URI to the report as a logo parameter. Each button
''' then resorts the bound rows and re-renders the report.
''' </summary>
Public Class Form_items_print

    Private Sub Form_items_print_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Closed first so the connection string can be replaced, which ADO.NET connections reject
        ' while open.
        Me.itemsTableAdapter.Connection.Close()
        Me.itemsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.itemsTableAdapter.Connection.Open()
        Me.itemsTableAdapter.Fill(Me.DataSet_items.items)
        Me.itemsTableAdapter.Connection.Close()
        ' Needed for the report to load the logo from a file URI.
        ReportViewer1.LocalReport.EnableExternalImages = True
        ''search the imagepath and pass it to the reportpaths
        Dim img As Image = Nothing
        img = Class_center.ActiveProfile_to_header_image()
        Dim reportPath As String = ""
        If IsNothing(img) Then
            MsgBox("Nothing in header image")
        Else
            reportPath = Application.LocalUserAppDataPath & "\_logo.jpg"
            img.Save(reportPath)
        End If
        reportPath = "file:///" & reportPath '' without this it wont work!

        Dim param1 As New Microsoft.Reporting.WinForms.ReportParameter("para_imagelogo", reportPath, True)
        Me.ReportViewer1.LocalReport.SetParameters(param1)
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Sort takes a column name of the items table; the refresh reprints rows in that order.
        itemsBindingSource.Sort = "QtyOnHand"
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        itemsBindingSource.Sort = "name"
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        itemsBindingSource.Sort = "id"
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        itemsBindingSource.Sort = "brand"
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
