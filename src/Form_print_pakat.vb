' Loads the gold test rows whose test number is in TextBox1, sets the report viewer to a portrait
' 21 by 15 cm page with no margins, and renders the report. After each load, a print dialog preset
' to two copies opens once, from Shown or RenderingComplete, whichever runs first. The shared
' autoPrintDialogShown flag is reset on load and stops the second event. Button1 opens the same
' dialog whenever it is clicked.
Imports System.Drawing.Printing

Public Class Form_print_pakat
    Private autoPrintDialogShown As Boolean = False
    Public Sub Form_print_pakat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection is closed first because its connection string cannot be changed while it
        ' is open.
        Gold_testsTableAdapter.Connection.Close()

        Gold_testsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()

        Gold_testsTableAdapter.Connection.Open()

        ' CInt throws if TextBox1 does not hold a whole number, such as when it is empty, so the
        ' test number must be set before the form loads.
        Gold_testsTableAdapter.FillByTestNo(Me.DataSet_Gold.Gold_tests, CInt(TextBox1.Text))
        Gold_testsTableAdapter.Connection.Close()

        Me.ReportViewer1.ResetPageSettings()
        Dim Pagesetup = New Drawing.Printing.PageSettings()

        ' a new PrinterSettings already targets the default printer
        Dim printer = New Drawing.Printing.PrinterSettings()

        Pagesetup.Landscape = False

        Dim width = 21
        Dim height = 15
        ' PaperSize is in hundredths of an inch: 21*100/2.54 ≈ 827 wide, 15*100/2.54 ≈ 591 high.
        Pagesetup.PaperSize = New PaperSize("A5", CInt(width * 100 / 2.54), CInt(height * 100 / 2.54))
        Pagesetup.Margins.Left = 0
        Pagesetup.Margins.Right = 0
        Pagesetup.Margins.Top = 0
        Pagesetup.Margins.Bottom = 0
        Me.ReportViewer1.SetPageSettings(Pagesetup)
        Me.ReportViewer1.PrinterSettings = printer

        ' Finishing this render raises RenderingComplete, which opens the print dialog once for each load, unless Shown
        ' already opened it.
        autoPrintDialogShown = False
        Me.ReportViewer1.RefreshReport()
    End Sub

    ' print dialog
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim printer = New Drawing.Printing.PrinterSettings()
        ' Two copies are only preset in the dialog, and the user can still change them there.
        printer.Copies = 2
        Me.ReportViewer1.PrinterSettings = printer
        Me.ReportViewer1.PrintDialog()
    End Sub

    ' After load print dialog
    Private Sub Form_print_pakat_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' If RenderingComplete already opened the dialog, the flag is set and Shown returns
        ' without opening it again.
        If autoPrintDialogShown Then Return
        autoPrintDialogShown = True
        Button1_Click(sender, e)
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub

    ' when report complete
    Private Sub ReportViewer1_RenderingComplete(sender As Object, e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer1.RenderingComplete
        If autoPrintDialogShown Then Return
        autoPrintDialogShown = True
        Dim printer = New Drawing.Printing.PrinterSettings()
        printer.Copies = 2
        Me.ReportViewer1.PrinterSettings = printer
        Me.ReportViewer1.PrintDialog()

    End Sub
End Class
