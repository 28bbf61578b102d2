Public Class Form_PaidCash

    ''' <summary>
    ''' Each opening lists the vouchers again, so those posted since show. The connections are
    ''' closed first because an open connection rejects a new connection string.
    ''' </summary>
    Private Sub Form_PaidCash_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Me.Voucher_hdrTableAdapter.Connection.Close()
        Me.Voucher_hdrTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.Voucher_hdrTableAdapter.Connection.Open()
        Me.Voucher_dtlsTableAdapter.Connection.Close()
        Me.Voucher_dtlsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.Voucher_dtlsTableAdapter.Connection.Open()
        If ComboBox_type.SelectedIndex = 0 Then
            showVouchers()
        Else
            ComboBox_type.SelectedIndex = 0
        End If
        Me.Voucher_hdrTableAdapter.Connection.Close()
        Me.Voucher_dtlsTableAdapter.Connection.Close()
    End Sub

    Private Sub ComboBox_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_type.SelectedIndexChanged
        showVouchers()
    End Sub

    ''' <summary>Cash payment vouchers (type 50) or expense vouchers (type 61).</summary>
    Sub showVouchers()
        Me.DataSet_journal.voucher_dtls.Clear()
        If ComboBox_type.SelectedIndex = 1 Then
            Me.Voucher_hdrTableAdapter.FillByExpenseVouchers_61(Me.DataSet_journal.voucher_hdr)
        Else
            Me.Voucher_hdrTableAdapter.FillByCashPayments(Me.DataSet_journal.voucher_hdr)
        End If
    End Sub

    ''' <summary>The lines of the current voucher: who was paid and from which account.</summary>
    Private Sub DataGridView1_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        Dim v As Object = DataGridView1.Rows(e.RowIndex).Cells(_column_hdr_voucherid.Name).Value
        If IsDBNull(v) Or IsNothing(v) Then Exit Sub
        Me.Voucher_dtlsTableAdapter.FillByVoucherID(Me.DataSet_journal.voucher_dtls, CInt(v))
    End Sub
End Class
