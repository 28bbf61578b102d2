' Handles the main window's events: a dashboard selector that records the chosen layout as an
' empty marker file in the user's local app-data folder and shows the matching button group, and a
' large set of buttons and menu items that either open another form's default instance as a modal
' dialog or forward to shared BT_ handlers, so several buttons share one action. Some handlers set
' fields on a dialog's default instance before ShowDialog so the dialog opens with them. A few
' actions are gated: quick invoice printing checks that the invoice has items, documents need user
' id 0 or an admin, and two accounting forms need ispad. Changing the language or choosing Exit
' closes Form_Start and this window through exitt.
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches the dashboard layout by deleting every layout marker file and then recreating only
    ''' the one for the chosen item, so at most one marker exists afterwards. Each branch only sets
    ''' a box visible and none here hides a box. Tests compare the trimmed item text
    ''' case-sensitively, so an item reading " hostel " trims to "hostel", matches no branch and
    ''' leaves no marker.
    ''' </summary>
    Private Sub ComboBox_DashboardView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_DashboardView.SelectedIndexChanged
        setupSizes()

        ' File.Delete does not throw when the file is absent, so the empty Catch blocks only
        ' absorb other failures, such as a locked or inaccessible file. One failed delete does not
        ' stop the others or the branch below.
        Try
            IO.File.Delete(Application.LocalUserAppDataPath & "\d_easy.txt")
        Catch ex As Exception

        End Try
        Try
            IO.File.Delete(Application.LocalUserAppDataPath & "\d_air.txt")
        Catch ex As Exception

        End Try
        Try
            IO.File.Delete(Application.LocalUserAppDataPath & "\d_mobile.txt")
        Catch ex As Exception

        End Try
        Try
            IO.File.Delete(Application.LocalUserAppDataPath & "\d_advanced.txt")
        Catch ex As Exception

        End Try
        Try
            IO.File.Delete(Application.LocalUserAppDataPath & "\d_hostel.txt")
        Catch ex As Exception

        End Try
        Try
            IO.File.Delete(Application.LocalUserAppDataPath & "\d_simple.txt")
        Catch ex As Exception

        End Try
        Try
            IO.File.Delete(Application.LocalUserAppDataPath & "\d_warehouse.txt")
        Catch ex As Exception

        End Try

        ' SelectedItem must not be Nothing here, because every test calls ToString on it. The
        ' item-to-box pairing does not follow the names: EASY shows GroupBox_simple, SIMPLE shows
        ' GroupBox_easy, ADVANCED shows GroupBox_airagency and AIR AGENCY shows GroupBox_air.
        If ComboBox_DashboardView.SelectedItem.ToString.Trim = "EASY" Then
            GroupBox_simple.Visible = True
            ' CreateText opens a StreamWriter and Close releases it at once, leaving an empty file
            ' whose existence alone records the choice. If the writer stayed open, a later delete
            ' of the same file could fail into the empty Catch above.
            IO.File.CreateText(Application.LocalUserAppDataPath & "\d_easy.txt").Close()
        ElseIf ComboBox_DashboardView.SelectedItem.ToString.Trim = "AIR AGENCY" Then
            IO.File.CreateText(Application.LocalUserAppDataPath & "\d_air.txt").Close()
            GroupBox_air.Visible = True
        ElseIf ComboBox_DashboardView.SelectedItem.ToString.Trim = "MOBILE SHOP" Then
            IO.File.CreateText(Application.LocalUserAppDataPath & "\d_mobile.txt").Close()
            GroupBox_Mobile.Visible = True
        ElseIf ComboBox_DashboardView.SelectedItem.ToString.Trim = "ADVANCED" Then
            GroupBox_airagency.Visible = True
            IO.File.CreateText(Application.LocalUserAppDataPath & "\d_advanced.txt").Close()
        ElseIf ComboBox_DashboardView.SelectedItem.ToString.Trim = "Hostel" Then
            GroupBox_hostel.Visible = True
            IO.File.CreateText(Application.LocalUserAppDataPath & "\d_hostel.txt").Close()
        ElseIf ComboBox_DashboardView.SelectedItem.ToString.Trim = "SIMPLE" Then
            GroupBox_easy.Visible = True
            IO.File.CreateText(Application.LocalUserAppDataPath & "\d_simple.txt").Close()
        ElseIf ComboBox_DashboardView.SelectedItem.ToString.Trim = "Warehousing" Then
            GroupBox_warehousing.Visible = True
            IO.File.CreateText(Application.LocalUserAppDataPath & "\d_warehouse.txt").Close()
        End If
        ' All seven boxes are repainted whatever was chosen, including the one whose visibility
        ' just changed.
        GroupBox_simple.Refresh()
        GroupBox_airagency.Refresh()
        GroupBox_Mobile.Refresh()
        GroupBox_air.Refresh()
        GroupBox_hostel.Refresh()
        GroupBox_easy.Refresh()
        GroupBox_warehousing.Refresh()
    End Sub


    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        ' Form_visa is the form's default instance, so each click reopens the same object modally
        ' and this window waits until it closes; the other single-line handlers here work the same
        ' way.
        Form_visa.ShowDialog()
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Form_ticket.ShowDialog()
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Form_passenger.ShowDialog()
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        passengers_list.ShowDialog()
    End Sub

    ''' <summary>
    ''' One handler serves the registration label and both link labels, so a click on any of the
    ''' three opens Form_buy.
    ''' </summary>
    Private Sub Label_registered_Version_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_registered_Version.Click, LinkLabel1.Click, LinkLabel2.Click
        Form_buy.ShowDialog()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Form_salespersons.ShowDialog()
    End Sub

    Private Sub air_Button_JournalEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles air_Button_JournalEntry.Click
        Form_journal.ShowDialog()
    End Sub

    Private Sub air_Button_ChartOfAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles air_Button_ChartOfAccount.Click
        Form_accounts.ShowDialog()
    End Sub

    Private Sub air_Button_cashPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles air_Button_cashPayment.Click

        ' Opens Form_cash_payment directly instead of going through Bt_CashPayment_Click, so
        ' anything that handler does before showing a form does not happen here; Button63 and
        ' Button86 do the same.
        Form_cash_payment.ShowDialog()
    End Sub

    Private Sub air_Button_Expense_entry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles air_Button_Expense_entry.Click
        ' Passes this button as sender, so any check on sender inside BT_Expense_Click sees this
        ' button rather than its own; Button46 forwards to the same handler.
        BT_Expense_Click(sender, e)
    End Sub

    Private Sub air_Button_StatementOfAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles air_Button_StatementOfAccount.Click

        BT_SOA_Click(sender, e)
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        ' Button30 and Button23 both forward to BT_sales_Click, so a change to the sales action is
        ' made once in that handler.
        BT_sales_Click(sender, e)

    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        BT_SalesReturn_click(sender, e)

    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        BT_quotation_click(sender, e)

    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Button21 and Button74 both forward to BT_Invoice_profits_Click.
        BT_Invoice_profits_Click(sender, e)

    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Button19 and Button18 both forward to BT_Purchase_cash_Click, while
        ' Bt_Simple_Purchase_Credit opens the purchase form itself with the cash option cleared.
        BT_Purchase_cash_Click(sender, e)

    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        BT_Purchase_Credit_Click(sender, e)

    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        BT_pricelabels_Click(sender, e)

    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ' Button34 and Button24 share the beginning-inventory action.
        BT_Begining_inventory_Click(sender, e)
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        ' BT_cashReceipt_Click is reached from Button43, Button31 and Button94, while Button68 and
        ' Button84 open Form_cash_receipt directly.
        BT_cashReceipt_Click(sender, e)

    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        Bt_CashPayment_Click(sender, e)

    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        BT_Expense_Click(sender, e)

    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        BT_Items_Click(sender, e)

    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        ' Button41 and Button29 share the inventory report action.
        bt_Inventory_report_Click(sender, e)
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Bt_Imei_invenotory_Report_Click(sender, e)

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        BT_SalesPerson_Report_Click(sender, e)

    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        BT_Cash_flow_Click(sender, e)

    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        ' BT_SOA_Click is called from five handlers in this file (air_Button_StatementOfAccount,
        ' Button44, Button32, Button69 and Button95), so all of them change together when it does.
        BT_SOA_Click(sender, e)

    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        ' BT_Clients_Click is shared by Button48, Button36, Button72 and Button99.
        BT_Clients_Click(sender, e)

    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        BT_sales_Click(sender, e)

    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        BT_cashReceipt_Click(sender, e)

    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        BT_Items_Click(sender, e)

    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        BT_Begining_inventory_Click(sender, e)

    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        bt_Inventory_report_Click(sender, e)

    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        BT_Purchase_cash_Click(sender, e)
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Bt_CashPayment_Click(sender, e)
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        BT_Cash_flow_Click(sender, e)

    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        BT_SOA_Click(sender, e)
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        BT_Clients_Click(sender, e)

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        BT_IMEI_History_Click(sender, e)

    End Sub

    Private Sub GroupBox_simple_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox_simple.Enter

    End Sub

    Private Sub MenuStrip_fa_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip.ItemClicked

    End Sub

    Private Sub ToolStrip_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip.ItemClicked

    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        ' The supplier list is opened from several buttons here (Button51, Button62 and Button28
        ' among them), all using the same default instance.
        Form_supplier_list2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Despite its name, this handles Button_vat. Button52, Button53 and Button54 each have their
    ''' own handler that opens the same VAT report.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_vat.Click
        Form_report_vat.ShowDialog()
    End Sub

    Private Sub Button52_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        Form_report_vat.ShowDialog()
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        Form_report_vat.ShowDialog()
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        Form_report_vat.ShowDialog()
    End Sub

    Private Sub Bt_Simple_Purchase_Credit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Simple_Purchase_Credit.Click
        ' Sets up the purchase form's default instance as a credit purchase with its button group
        ' shown. Because the default instance is reused, these settings stay on it after the
        ' dialog closes until other code changes them.
        Form_purchase_new01.CheckBox_cashPurchase.Checked = False
        Form_purchase_new01.GroupBox_buttons.Visible = True
        Form_purchase_new01.GroupBox_buttons.Refresh()
        Form_purchase_new01.ShowDialog()
    End Sub

    Private Sub SettingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingToolStripMenuItem.Click

    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form_backup2file.ShowDialog()
    End Sub

    Private Sub ToolStripButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Forwards to BT_salespersons_Click, whereas Button14 opens Form_salespersons directly.
        BT_salespersons_Click(sender, e)


    End Sub

    Private Sub UpdateDataStructureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the invoice report for the number typed in TextBox_Qprint. Int floors the converted
    ''' value, so "12.7" opens invoice 12. Text that is not a number shows the not-found message. And does
    ''' not short-circuit, so the lookup runs even for zero or negative numbers, which the second
    ''' test then rejects.
    ''' </summary>
    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Qprint.Click

        Dim qprint As Double
        If Double.TryParse(TextBox_Qprint.Text, qprint) AndAlso Class_invoices.load_total_items_invoice(Int(qprint)) > 0 And qprint > 0 Then
            ' The floored number is written as text into Tx_invoiceID and the voucher type is set
            ' before ShowDialog, so the report form has both values when its Load event runs.
            Form_report_invoice.Tx_invoiceID.Text = Int(TextBox_Qprint.Text)
            Form_report_invoice.TextBox_voucherTypre.Text = Class_vouchers.VoucherType_invoice
            Form_report_invoice.ShowDialog()
        Else
            MsgBox("No invoice exists with number:" & TextBox_Qprint.Text.ToString())
            ' Resetting the box to 0 means a second click without editing still reaches this
            ' branch: 0 parses, but the qprint > 0 test fails, so the message appears again.
            TextBox_Qprint.Text = 0
        End If
    End Sub

    Private Sub Button_PrintBarcodes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PrintBarcodes.Click
        Form_labels_priceCodes.ShowDialog()
    End Sub

    Private Sub LogoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoutToolStripMenuItem.Click
        ' Logout reuses the picture-box click handler, so both follow the same path.
        PictureBox3_Click(sender, e)

    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Form_email.ShowDialog()
    End Sub

    Private Sub ToolStripButton_images_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_images.Click
        ' Or evaluates both sides, so checkAdminofUser runs even when the user id is 0. Access is
        ' granted when either side is True, and the invoice-id box is enabled again before every
        ' opening.
        If Class_users.Talvovio_userid = 0 Or Class_users.checkAdminofUser(Class_users.Talvovio_userid) = True Then
            Form_images.TextBox_invoiceID.Enabled = True
            Form_images.ShowDialog()
        Else
            MsgBox("Only Administrators allowed to access documents !")
        End If
    End Sub

    Private Sub LanguagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        form_sellang.ShowDialog()
    End Sub

    Private Sub TranslatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lang_DropDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox_language_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_language.SelectedIndexChanged
        ' Selection changes take effect only while CheckBox_isstart is checked; otherwise nothing
        ' happens. When SelLanguages returns True, the user is told to restart and both windows
        ' close through exitt.
        If CheckBox_isstart.Checked Then
            If Class_center.SelLanguages(ComboBox_language.Text.Trim) Then
                MsgBox("Select language has been changed, Please run iGreen again")
                exitt()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes Form_Start and then this window. Because main shows this window with ShowDialog,
    ''' closing it returns control to main, which has no further steps.
    ''' </summary>
    Sub exitt()

        Form_Start.Close()
        Me.Close()
    End Sub

    Private Sub Exit_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exit_menu.Click

        exitt()
    End Sub

    Private Sub TranslatesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranslatesToolStripMenuItem1.Click
        Form_translates.ShowDialog()
    End Sub

    Private Sub SelectLanguageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectLanguageToolStripMenuItem.Click
        form_sellang.ShowDialog()
    End Sub

    ''' <summary>
    ''' Wired to Button56 and opens paid charges, as Button61 does; the quick-print handler named
    ''' Button56_Click is wired to Button_Qprint instead.
    ''' </summary>
    Private Sub Button56_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        Form_paidCharges.ShowDialog()
    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        Form_Rooms.ShowDialog()
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        Beds.ShowDialog()
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        Form_bookBed.ShowDialog()
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        Form_ExistingPassengers.ShowDialog()

    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        BT_SOA_Click(sender, e)

    End Sub


    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        Form_cash_receipt.ShowDialog()

    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BT_Cash_flow_Click(sender, e)
    End Sub


    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        Form_allbooking.ShowDialog()
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Form_ap_ac.ShowDialog()
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        Form_cash_payment.ShowDialog()
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        Form_paidCharges.ShowDialog()
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        BT_Clients_Click(sender, e)
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        Form_supplier_list2.ShowDialog()
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form_PaidCash.ShowDialog()
    End Sub

    Private Sub Button55_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form23.ShowDialog()

    End Sub

    Private Sub Button55_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form_supplier_list2.ShowDialog()
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Form_supplier_list2.ShowDialog()
    End Sub

    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        Form_cash_payment.ShowDialog()
    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        Form_cash_receipt.ShowDialog()
    End Sub

    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        ' Access depends on ispad alone. When it is False the form is not shown and only the
        ' message appears. Button81 applies the same gate to the journal, while
        ' air_Button_ChartOfAccount and air_Button_JournalEntry open the same two forms without
        ' it.
        If ispad Then
            Form_accounts.ShowDialog()
        Else
            MessageBox.Show("This feature available in Premmium version only")
        End If
    End Sub

    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        If ispad Then
            Form_journal.ShowDialog()
        Else
            MessageBox.Show("This feature available in Premmium version only")
        End If
    End Sub

    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        Form_buyer_list.ShowDialog()
    End Sub

    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        Form_acounts_statement.ShowDialog()
    End Sub

    Private Sub Button55_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        ' Sets tx_CashID to 10 and the buyer text to Cash Flow on the statement form's default
        ' instance before ShowDialog. Button85 opens the same instance without setting them, so
        ' these values may still be present then.
        Form_acounts_statement.tx_CashID.Text = 10
        Form_acounts_statement.ComboBox_buyers.Text = "Cash Flow"
        Form_acounts_statement.ShowDialog()
    End Sub

    Private Sub Button65_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        Form_OutofHotel.ShowDialog()

    End Sub

    Private Sub BalanceSheetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BalanceSheetToolStripMenuItem.Click
        balanceSheet_form.ShowDialog()
    End Sub

    Private Sub Button66_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        balanceSheet_form.ShowDialog()
    End Sub

    Private Sub Button66_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        ' The balance sheet is also reachable from BalanceSheetToolStripMenuItem, and both open
        ' the same default instance.
        balanceSheet_form.ShowDialog()
    End Sub

    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        Form_warehouse_input.ShowDialog()
    End Sub

    ''' <summary>
    ''' Despite its name, this handles Bt_Wh_InventoryReport; Button73 itself is handled by
    ''' Button73_Click_1.
    ''' </summary>
    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Wh_InventoryReport.Click
        Form_warehouse_report.ShowDialog()
    End Sub

    Private Sub Button73_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        Form_warehouse_change.ShowDialog()
    End Sub

    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        BT_Clients_Click(sender, e)
    End Sub

    Private Sub Bt_whsng_para_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_whsng_para.Click
        Form_warehouse_setup.ShowDialog()
    End Sub

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        BT_cashReceipt_Click(sender, e)
    End Sub

    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        Bt_CashPayment_Click(sender, e)
    End Sub

    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        BT_SOA_Click(sender, e)
    End Sub

    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar1.Click

    End Sub

    Private Sub ProgressBar1_BindingContextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar1.BindingContextChanged
        ' The label is updated only when BindingContextChanged fires, not on every Value change.
        ' For example, if Value is 40 at that moment, the label reads "40%".
        Label_progress.Text = ProgressBar1.Value.ToString & "%"
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        ' Button67 and StoresToolStripMenuItem both open the same Form_stores instance.
        Form_stores.ShowDialog()
    End Sub

    Private Sub StoresToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StoresToolStripMenuItem.Click
        Form_stores.ShowDialog()
    End Sub

    Private Sub ImportExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportExcelToolStripMenuItem.Click
        Form_excelImport.ShowDialog()
    End Sub

    Private Sub Bt_items_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_items_new.Click
        Form_goods_new.ShowDialog()
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        BT_Invoice_profits_Click(sender, e)
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        Form_sales_items.ShowDialog()
    End Sub

    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        Form_hotel_change_bed.ShowDialog()
    End Sub

End Class
