' Loads the items table into the form's dataset over the active database connection, sets default
' choices in the combo boxes, lists the installed printers, and then builds the barcode report in
' the viewer. prepare reads the form's controls each time it runs, so Load must set the combo
' selections before calling it, and Button1 runs it again after the user edits settings. It
' chooses one of two embedded report definitions, passes the currency and profile text as
' parameters, and applies paper, margin, printer and copy settings before refreshing the viewer.
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Public Class Form_items_barcodes_print

    Private Sub Form_items_barcodes_print_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection is closed first because an ADO.NET connection's string can only be
        ' changed while it is closed.
        Me.itemsTableAdapter.Connection.Close()
        Me.itemsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.itemsTableAdapter.Connection.Open()
        Me.itemsTableAdapter.Fill(Me.DataSet_items.items)
        Me.itemsTableAdapter.Connection.Close()


        ' These defaults must exist before prepare runs, since it parses ComboBox_PrintQty.Text
        ' and reads both selected indices.
        ComboBox_PrintQty.SelectedIndex = 0
        ComboBox_orientation.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0

        ComboBox_printerList.Items.Clear()
        Dim doc As New PrintDocument
        ' A new PrintDocument names the system default printer, so the loop below preselects it.
        ' If nothing matches, no entry is selected.
        Dim defaultPrinter As String = doc.PrinterSettings.PrinterName
        ' Collect all printers in a list
        Dim printerName As String
        For Each printerName In PrinterSettings.InstalledPrinters
            ComboBox_printerList.Items.Add(printerName)
            ' Select Default Printer in the ComboBox 
            If printerName = defaultPrinter Then
                ComboBox_printerList.SelectedIndex = ComboBox_printerList.Items.IndexOf(printerName)
            End If
        Next


        prepare()
    End Sub

    Sub prepare()
        Dim base_currency As String = Class_center.BaseCurrencySymbol()
        Dim bottom_text_02 As String = Class_center.ActiveProfile_to_name()
        ' The website and the telephone number are separated by one blank line.
        Dim bottom_text As String = Class_center.ActiveProfile_to_website() + vbNewLine + vbNewLine + Class_center.ActiveProfile_to_tel()
        Dim ReportParameter_currency As New ReportParameter("ReportParameter_currency", base_currency, True)
        Dim ReportParameter_buttom_text As New ReportParameter("ReportParameter_buttom_text", bottom_text, True)
        Dim ReportParameter_bottom_text_02 As New ReportParameter("ReportParameter_bottom_text_02", bottom_text_02, True)
        ' The definition comes first: a new one drops the parameters and page settings set before it.
        If (ComboBox2.SelectedIndex = 0) Then
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "talvovio.print_invoice_7cm.rdlc"
        Else
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "talvovio.print_invoice_a4.rdlc"
        End If
        ReportViewer1.LocalReport.SetParameters(ReportParameter_currency)
        ReportViewer1.LocalReport.SetParameters(ReportParameter_buttom_text)
        ReportViewer1.LocalReport.SetParameters(ReportParameter_bottom_text_02)

        Dim psett As New PageSettings()
        Dim psett_printer As New PrinterSettings()

        'orientation = Landscape 
        If (ComboBox_orientation.SelectedIndex = 0) Then
            psett.Landscape = False
        Else
            psett.Landscape = True
        End If

        'paper size 
        Dim paperwidth As Decimal = 2
        Dim paperheight As Decimal = 1
        ' Margins are in hundredths of an inch. Decimal.Parse throws on blank or non-numeric text,
        ' and CInt rounds half to even, so "12.5" becomes 12.
        psett.Margins.Left = CInt(Decimal.Parse(Tx_margin_left.Text))
        psett.Margins.Right = CInt(Decimal.Parse(Tx_margin_right.Text))
        psett.Margins.Top = CInt(Decimal.Parse(Tx_margin_top.Text))
        psett.Margins.Bottom = CInt(Decimal.Parse(Tx_margin_bottom.Text))


        ' The label is 2in x 1in; PaperSize takes hundredths of an inch.
        psett.PaperSize = New PaperSize(ComboBox2.Text, CInt(paperwidth * 100), CInt(paperheight * 100))


        'printerName 
        If ComboBox_printerList.SelectedIndex > -1 And ComboBox_printerList.Text.Trim().Length > 0 Then
            psett_printer.PrinterName = ComboBox_printerList.Text
        End If

        'printer copies 
        psett_printer.Copies = CShort(Integer.Parse(ComboBox_PrintQty.Text))

        psett.PrinterSettings = psett_printer
        Me.ReportViewer1.SetPageSettings(psett)

        Me.ReportViewer1.PrinterSettings = psett.PrinterSettings

        ' The refresh renders the report again with the new definition, parameters and page
        ' settings.
        Me.ReportViewer1.RefreshReport()
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' This rebuilds the report after the user changes any option.
        prepare()
    End Sub
End Class
