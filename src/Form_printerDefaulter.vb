''' <summary>
''' Lets the user choose one of the installed printers and make it the Windows default printer. On
''' load, the combo box is filled with every installed printer name, and the current default is
''' preselected. The button passes the chosen name to the native SetDefaultPrinter function from
''' winspool.drv and shows a message when nothing was chosen or the call fails.
''' </summary>
Public Class Form_printerDefaulter

    Public Declare Auto Function SetDefaultPrinter Lib "winspool.drv" (ByVal pszPrinter As String) As Boolean
  

    Private Sub Form_printerDefaulter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox_printerList.Items.Clear()
        Dim printerSelected As Printing.PrintDocument = New Printing.PrintDocument
        ' A new PrintDocument starts on the default printer, so its printer name marks which entry
        ' to preselect.
        Dim pname As String = printerSelected.PrinterSettings.PrinterName
        For Each sPrinter As String In Printing.PrinterSettings.InstalledPrinters
            ComboBox_printerList.Items.Add(sPrinter)
            If sPrinter = pname Then ComboBox_printerList.SelectedIndex = ComboBox_printerList.Items.IndexOf(sPrinter)
        Next
    End Sub
  
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim objprint As New PrintDialog
        Dim ss As String

        ss = ComboBox_printerList.SelectedItem
        ' OrElse skips the native call when nothing is selected. A False return from
        ' SetDefaultPrinter also shows the message.
        If ss Is Nothing OrElse Not SetDefaultPrinter(ss) Then
            MessageBox.Show("The default printer could not be changed.")
        End If
    End Sub

End Class
