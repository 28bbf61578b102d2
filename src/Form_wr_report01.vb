''' <summary>
''' The warehouse receipt. The caller (Form_warehouse_input for an entry, Form_warehouse_change for
''' an exit, CheckBox_type_report checked) fills the fields, then shows the form; each field goes to
''' the report as a parameter of the same name. The photos of the entry go with it as the data
''' source DataSet_images when Form_warehouse_input.CheckBox_photo_print is checked.
''' </summary>
Public Class Form_wr_report01

    Private Sub Form_wr_report01_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReportViewer1.LocalReport.DataSources.Clear()
        If CheckBox_type_report.Checked Then
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("report_title", "Warehouse Receipt - Exit", True))
        Else
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("report_title", "Warehouse Receipt - Entry", True))
        End If
        For Each field As Control In Panel_fields.Controls
            ' A date picker in the hidden panel has no text of its own on Mono: its date goes as text.
            If TypeOf field Is DateTimePicker Then
                ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter(field.Name, CType(field, DateTimePicker).Value.ToLongDateString(), True))
            ElseIf Not field Is CheckBox_type_report Then
                ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter(field.Name, field.Text, True))
            End If
        Next

        If Form_warehouse_input.CheckBox_photo_print.Checked Then
            ' The connection string can only be changed while the connection is closed.
            ImagesTableAdapter.Connection.Close()
            ImagesTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
            ImagesTableAdapter.FillByVoucherID(DataSet_image.images, CInt(Val(Tx_voucherNo.Text)), Class_vouchers.VoucherType_warehouse_IN)
            Dim images As New Microsoft.Reporting.WinForms.ReportDataSource()
            images.Name = "DataSet_images"
            images.Value = DataSet_image.images
            ReportViewer1.LocalReport.DataSources.Add(images)
        End If
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub Bt_print_Click(sender As Object, e As EventArgs) Handles Bt_print.Click
        ReportViewer1.PrintDialog()
    End Sub
End Class
