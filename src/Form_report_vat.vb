''' <summary>
''' Shows a VAT report over sales invoices in a ReportViewer. Loading points the table adapter at
''' the active database connection, rewrites invoice subtotals, fills the header table and takes the
''' date range from its first and last rows. Later date changes refill the table for that range.
''' Every redraw goes through refresher, which rebuilds the title, VAT number and logo parameters
''' first.
''' </summary>
Public Class Form_report_vat

    Private Sub Form_report_vat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ReportViewer1.LocalReport.EnableExternalImages = True


        ' Kept unchecked while the pickers are set below, so their ValueChanged handlers do not
        ' run datefiltering during loading.
        CheckBox1.Checked = False

        Invoice_headerTableAdapter.Connection.Close()
        Invoice_headerTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Invoice_headerTableAdapter.Connection.Open()
        ' Each invoice's total is rewritten from its lines before the list is read.
        subtotaler()
        Me.Invoice_headerTableAdapter.ClearBeforeFill = True
        Me.Invoice_headerTableAdapter.FillOnlyInvoices(Me.DataSet_invoice.Invoice_header)
        Me.Invoice_headerTableAdapter.Connection.Close()


        ' This is the index of the last row; with no invoices it is -1 and the pickers keep their
        ' values.
        Dim tottot As Integer = DataSet_invoice.Invoice_header.Count - 1

        If tottot >= 0 Then

            DateTimePicker_from.Value = DataSet_invoice.Invoice_header.Rows(0)("date")
            DateTimePicker_to.Value = DataSet_invoice.Invoice_header.Rows(tottot)("date")

        End If

        ' Checked only after the pickers are seeded, so later user changes refilter the report.
        CheckBox1.Checked = True

        refresher()

    End Sub


    Public Sub setParameter()

        'image
        Dim myimage As Image = Nothing
        myimage = Class_center.ActiveProfile_to_header_image()

        Dim ceva As String = ""

        If IsNothing(myimage) Then
            MsgBox("Nothing in header image")
        Else
            ' The logo is saved under the user's local app data folder and passed as a file URI,
            ' which relies on EnableExternalImages being set in the load handler.
            ceva = Application.LocalUserAppDataPath & "\" & "_logo.jpg"
            myimage.Save(ceva)
        End If
        ceva = "file:///" & ceva

        Dim ReportParameterIMAGE As New Microsoft.Reporting.WinForms.ReportParameter("para_imagelogo", ceva, True)

        Dim ReportParameter4_title As New Microsoft.Reporting.WinForms.ReportParameter("ReportParameter_title", "VAT REPORT      (From Date:" & Me.DateTimePicker_from.Value.ToShortDateString() & "        To Date:" & Me.DateTimePicker_to.Value.ToShortDateString() & ")", True)


        Dim ActiveProfile_to_vatno As String = Class_center.ActiveProfile_to_vatno()

        Dim ReportParametervatno As New Microsoft.Reporting.WinForms.ReportParameter("para_vat", ActiveProfile_to_vatno, True)

        Me.ReportViewer1.LocalReport.SetParameters(ReportParameter4_title)
        Me.ReportViewer1.LocalReport.SetParameters(ReportParametervatno)
        Me.ReportViewer1.LocalReport.SetParameters(ReportParameterIMAGE)


    End Sub

    Public Sub subtotaler()
        Dim _SalesInvoices As List(Of String) = Class_invoices.ListOfSalesInvoices()
        For io As Integer = 0 To _SalesInvoices.Count - 1
            ' Each ID is converted to Integer, its item total loaded and written back as that
            ' invoice's subtotal, one update per invoice.
            Dim _ch As Integer = _SalesInvoices(io)
            Dim _sum As Decimal = Class_invoices.load_total_items_invoice(_ch)
            Class_invoices.UpdateInvoice_Subtotal(_ch, _sum)
        Next
    End Sub



    Private Sub Button_init_Click(sender As Object, e As EventArgs) Handles Button_init.Click
        refresher()
    End Sub

    Private Sub DateTimePicker_to_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker_to.ValueChanged
        If Me.CheckBox1.Checked = True Then datefiltering()

    End Sub

    Public Sub datefiltering()
        Me.Invoice_headerTableAdapter.ClearBeforeFill = True
        ' Both bounds are passed as short date strings in the current culture's format. The refill
        ' replaces the table because ClearBeforeFill is set.
        Invoice_headerTableAdapter.FillByInvoiceOnly_DateOrdered(Me.DataSet_invoice.Invoice_header, Me.DateTimePicker_from.Value.ToShortDateString, Me.DateTimePicker_to.Value.ToShortDateString)
        refresher()
    End Sub

    Public Sub refresher()
        ' Parameters are set before RefreshReport so the title shows the current picker dates.
        setParameter()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub DateTimePicker_from_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker_from.ValueChanged
        If Me.CheckBox1.Checked = True Then datefiltering()
    End Sub
End Class
