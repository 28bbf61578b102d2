Partial Public Class Form_warehouse_change
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button_search_list.Click
        ' The text was already forced numeric by tx_voucherno_TextChanged, so the conversion gets
        ' a number. Find returns -1 when no row in the bound list matches.
        Dim nrowindex As Integer = WarehouseBindingSource.Find("id", Convert.ToDouble(tx_voucherno.Text))
        If nrowindex > -1 Then
            DataGridView_list.CurrentCell = DataGridView_list(column_Id.Index, nrowindex)
        Else
            ' Only reached when the voucher is not in the shown list. The existence check runs
            ' against the stored records, and a hit loads it in place of the hidden list.
            If Class_center.warehousingNo_Exist(CInt(Convert.ToDouble(tx_voucherno.Text))) Then
                MsgBox("سند شماره: " & tx_voucherno.Text.ToString & "در این ورود برنامه ثبت شده است")
                Tx_enter_voucherNo.Text = Convert.ToDouble(tx_voucherno.Text)
                GB_list.Visible = False
                load()
            Else
                MsgBox("سند شماره: " & tx_voucherno.Text.ToString & "پیدا نشد")
            End If
        End If
    End Sub
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles bt_search_exists.Click
        Dim nrowindex As Integer = WarehouseBindingSource1.Find("id", tx_search_voucherno.Text)
        If nrowindex > -1 Then
            DataGridView_exits.CurrentCell = DataGridView_exits(Id_exits_Column.Index, nrowindex)
        Else
            MsgBox("سند خروجی با شماره: " & tx_search_voucherno.Text.ToString & "پیدا نشد")
        End If
    End Sub

    Private Sub tx_search_voucherno_TextChanged(sender As Object, e As EventArgs) Handles tx_search_voucherno.TextChanged
        ' Empty text also fails IsNumeric and becomes 0. Setting Text raises this event again, but
        ' 0 is numeric, so it stops there.
        If Not IsNumeric(tx_search_voucherno.Text) Then
            tx_search_voucherno.Text = 0
        End If
    End Sub

    Private Sub tx_voucherno_TextChanged(sender As Object, e As EventArgs) Handles tx_voucherno.TextChanged
        If Not IsNumeric(tx_voucherno.Text) Then
            tx_voucherno.Text = 0
        End If
    End Sub

    Private Sub bt_search_load_Click(sender As Object, e As EventArgs) Handles bt_search_load.Click
        ' The Refresh calls repaint the label and group box before the existence check runs on the
        ' UI thread, so the status is visible during the wait.
        Label_load_voucher.Text = "سند شماره: " & Tx_enter_voucherNo.Text.ToString & " در حال بررسی..."
        Label_load_voucher.Refresh()
        GroupBox_loading.Visible = True
        Me.Refresh()
        ' CInt rounds half to even, so 12.5 is checked as 12 and 13.5 as 14.
        If Class_center.warehousingNo_Exist(CInt(Convert.ToDouble(Tx_enter_voucherNo.Text))) Then
            Label_load_voucher.Text = "سند شماره: " & Tx_enter_voucherNo.Text.ToString & " در حال لود..."
            Label_load_voucher.Refresh()
            GroupBox_loading.Visible = True
            GB_list.Visible = False
            load()

        Else
            ' On failure the text is selected and focused so the user can type over it at once.
            Label_load_voucher.Text = "سند شماره: " & Tx_enter_voucherNo.Text.ToString & "پیدا نشد"
            Label_load_voucher.Refresh()
            Tx_enter_voucherNo.SelectAll()
            Tx_enter_voucherNo.Focus()

        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles tx_oldID.TextChanged
        ' Empty or non-numeric text, and values below 1 such as 0 or 0.5, hide the
        ' load button.
        If Not IsNumeric(tx_oldID.Text) OrElse CDbl(tx_oldID.Text) < 1 Then
            bt_search_load_old.Visible = False
        Else
            bt_search_load_old.Visible = True
        End If
    End Sub

    Private Sub Button2_Click_2(sender As Object, e As EventArgs) Handles bt_search_load_old.Click
        ' The button is only visible when the value is at least 1, so the conversion has a number.
        ' Passing sender and e on reuses the full load path.
        Tx_enter_voucherNo.Text = Convert.ToDouble(tx_oldID.Text)
        bt_search_load_Click(sender, e)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles bt_search_load_new.Click
        Tx_enter_voucherNo.Text = Convert.ToDouble(tx_NewID.Text)
        bt_search_load_Click(sender, e)
    End Sub

    Private Sub tx_NewID_TextChanged(sender As Object, e As EventArgs) Handles tx_NewID.TextChanged
        ' Same gate as tx_oldID: the button shows only for numbers of 1 or more.
        If Not IsNumeric(tx_NewID.Text) OrElse CDbl(tx_NewID.Text) < 1 Then
            bt_search_load_new.Visible = False
        Else
            bt_search_load_new.Visible = True
        End If
    End Sub

    Private Sub tx_total_TextChanged(sender As Object, e As EventArgs) Handles tx_total.TextChanged

    End Sub

    Private Sub tx_vat_amount_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Tx_total_rent_TextChanged(sender As Object, e As EventArgs) Handles Tx_total_rent.TextChanged

    End Sub

    Private Sub checkbox_manualRent_CheckedChanged(sender As Object, e As EventArgs) Handles checkbox_manualRent.CheckedChanged
        ' Manual rent is typed only while the box is checked. Otherwise the rent field is locked.
        If checkbox_manualRent.Checked Then
            Tx_total_rent.Enabled = True
        Else
            Tx_total_rent.Enabled = False
        End If

    End Sub

    Private Sub Label17_Click(sender As Object, e As EventArgs) Handles Label17.Click

    End Sub
End Class
