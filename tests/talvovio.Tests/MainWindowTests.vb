' The main window's handlers that do more than open a form: home currency, password change,
' deleted-invoice recovery, update of the tables and quick print. The window is shown only where a click needs it.
Public Class MainWindowTests
    ''' <summary>
    ''' A fresh book starts with USD as home currency. Choosing EUR must update the status label at
    ''' once, and after the window is disposed it must leave EUR as the base currency.
    ''' </summary>
    <Fact>
    Public Sub Home_currency_chosen_in_ComboBox1_becomes_the_only_base_currency()
        TestDb.NewBook()
        Using f As New MDIParent1()
            ' ComboBox1 is filled before anything is selected. The asserts then expect that
            ' setting SelectedItem alone updates the label.
            f.loadCurrencies()
            Assert.Equal("USD", f.ComboBox1.Text)
            f.ComboBox1.SelectedItem = "EUR"
            Assert.Equal("Home Currency: EUR", f.StatusLabel_currency.Text)
        End Using
        Assert.Equal("EUR", Class_center.BaseCurrencySymbol())
        ' Counting the rows flagged isbase checks that the USD flag was cleared, not merely that
        ' EUR was also flagged.
        Assert.Equal(1, CInt(TestDb.Scalar("select count(*) from currency where isbase = 1")))
    End Sub

    ''' <summary>Answers each InputBox with the next of the texts.</summary>
    Private Shared Function InputBoxAnswers(ParamArray texts() As String) As Action(Of Form)
        ' One queue serves every dialog the returned action handles, so answers are used in order
        ' across successive InputBoxes. A prompt beyond the supplied texts makes Dequeue throw.
        Dim queue As New Queue(Of String)(texts)
        Return Sub(f)
                   f.Controls.OfType(Of TextBox)().First().Text = queue.Dequeue()
                   ' The OK click is deferred with BeginInvoke, so it runs on the dialog's message
                   ' loop after this callback has set the text.
                   f.BeginInvoke(Sub() f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick())
               End Sub
    End Function

    <Fact>
    Public Sub Change_your_password_needs_the_current_password_and_the_new_one_twice()
        TestDb.NewBook()
        ' AddUser and LoginUser leave "tester" logged in through the static Class_users fields.
        ' The Finally block resets those fields so later tests do not run as this user.
        Class_users.AddUser(1, "old1", "tester", "", 1, False)
        Assert.True(Class_users.LoginUser("tester", "old1"))
        Try
            Using f As New MDIParent1()
                ' Only one answer is queued here, so a wrong current password must end the flow
                ' right after the first prompt.
                Using d As New Dialogs(InputBoxAnswers("wrong"))
                    f.ChangeYourPasswordToolStripMenuItem.PerformClick()
                    Assert.Contains("Password is not correct", d.Texts)
                End Using
                ' The two new passwords differ, new22 against new2. All three answers are used,
                ' and the login check that follows proves the old password still works.
                Using d As New Dialogs(InputBoxAnswers("old1", "new22", "new2"))
                    f.ChangeYourPasswordToolStripMenuItem.PerformClick()
                    Assert.Contains("Please enter password twist same in textbox of passwords", d.Texts)
                End Using
                Assert.True(Class_users.LoginUser("tester", "old1"))
                Using d As New Dialogs(InputBoxAnswers("old1", "new22", "new22"))
                    f.ChangeYourPasswordToolStripMenuItem.PerformClick()
                    Assert.Contains("Your password has been changed", d.Texts)
                End Using
            End Using
            ' The checks run after the window is disposed: the old password now fails and new22
            ' logs in.
            Assert.False(Class_users.LoginUser("tester", "old1"))
            Assert.True(Class_users.LoginUser("tester", "new22"))
        Finally
            Class_users.Talvovio_userid = 0
            Class_users.Talvovio_userName = ""
        End Try
    End Sub

    <Fact>
    Public Sub Quick_print_of_text_that_is_no_number_says_no_invoice_has_it()
        TestDb.NewBook()
        ' Quick print needs the window shown and the EASY dashboard visible. The text "abc" is not
        ' a number, so the expected message names it as an invoice number that no invoice has.
        Using d As New Dialogs(), f As New MDIParent1()
            f.Show()
            f.GroupBox_simple.Visible = True        ' the EASY dashboard
            f.TextBox_Qprint.Text = "abc"
            f.Button_Qprint.PerformClick()
            Assert.Contains("No invoice exists with number:abc", d.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub Deleted_invoice_is_recovered_unless_a_live_invoice_has_its_number()
        TestDb.NewBook()
        ' LastIDforAccounts supplies the id given to the new customer account, which both invoices
        ' then use as clientID.
        Dim customer As Integer = Class_center.LastIDforAccounts()
        Assert.True(Class_center.AddAccounts(customer, "Acme Trading", 11000, 2, 1, "", Class_vouchers.Type_details_account_customer, False))
        ' saved as Form_sales saves: no name stored, only the buyer's account
        TestDb.Scalar("insert into Invoice_header (id, type, deleted, invno, clientID, clientName) values (7, 2, 0, 'INV-7', @c, ''), (8, 2, 0, 'INV-8', @c, '')", "@c", customer)
        ' Both invoices are deleted first. A live row then takes id 8 again, so recovering 8 must
        ' be refused while 7 can return.
        Class_invoices.DeleteInvoice_header(7, Class_vouchers.VoucherType_invoice, 0)
        Class_invoices.DeleteInvoice_header(8, Class_vouchers.VoucherType_invoice, 0)
        TestDb.Scalar("insert into Invoice_header (id, type, deleted, invno) values (8, 2, 0, 'INV-8')")
        Dim names As New List(Of String)      ' the buyers listed once Recover was clicked
        ' Each run opens a fresh main window and Dialogs. The callback selects the row with the
        ' given id, then defers the Recover click until the deleted-invoice window is up, collects
        ' the buyer names the grid lists and closes the window.
        Dim recoverRow As Action(Of Integer) =
            Sub(id)
                Using f As New MDIParent1(), d As New Dialogs()
                    d.OnDialog = Sub(w)
                                     Dim grid = w.Controls.OfType(Of DataGridView)().First()
                                     grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("id").Value = id).Cells(0)
                                     w.BeginInvoke(Sub()
                                                       w.Controls.OfType(Of Button)().First(Function(b) b.Text = "Recover").PerformClick()
                                                       ' clientName was stored empty, so the final check
                                                       ' expects these names to come from the customer
                                                       ' account, one name per run.
                                                       names.AddRange(grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("clientName").Value.ToString))
                                                       w.Close()
                                                   End Sub)
                                 End Sub
                    f.DeletedInvoicesToolStripMenuItem.PerformClick()
                    ' Id 7 must be reported as recovered, and id 8 as already existing, because a
                    ' live invoice holds it.
                    Assert.Contains("Invoice no: " & id & If(id = 7, " has been recovered", " exists"), d.Texts)
                End Using
            End Sub
        recoverRow(7)
        Assert.True(Class_center.invID2Exits(7))
        recoverRow(8)
        ' Exactly one non-deleted row with id 8 may remain, so the refused recovery did not revive
        ' the deleted copy.
        Assert.Equal(1, CInt(TestDb.Scalar("select count(*) from Invoice_header where id = 8 and deleted = 0")))
        Assert.Equal({"Acme Trading", "Acme Trading"}, names)
    End Sub

    <Fact>
    Public Sub Update_tables_adds_back_a_missing_column()
        TestDb.NewBook()
        ' Dropping lupda makes the schema outdated. The update must add the column back, and the
        ' final query expects a non-null value for the active profile.
        TestDb.Scalar("alter table profiles drop column lupda")
        Using f As New MDIParent1(), d As New Dialogs()
            f.UpdateTablesToolStripMenuItem.PerformClick()
            Assert.Contains("Data Structures have been updated to the latest version", d.Texts)
        End Using
        Assert.NotNull(TestDb.Scalar("select lupda from profiles where isActive = 1"))
    End Sub

    ' AIR "PASSPORTS" lists the passengers with their passport numbers; a trial link opens Form_buy.
    <Fact>
    Public Sub PASSPORTS_lists_the_passengers_and_a_trial_link_opens_Form_buy()
        TestDb.NewBook()
        ' One passenger with a passport number gives the list exactly one row to check.
        Class_center.Addpassenger(1, "Doe", "Jane", #1/2/1990#, 1, "", "", "", 1, "P1234567")
        Dim shown As New List(Of Form), passports As New List(Of String)
        Using d As New Dialogs(Sub(w)
                                   shown.Add(w)
                                   ' The passport numbers are read from the form's dataset before
                                   ' the callback closes the window.
                                   If TypeOf w Is passengers_list Then passports.AddRange(DirectCast(w, passengers_list).DataSet_visa.Tables("passengers").Rows.Cast(Of DataRow).Select(Function(r) r("passportno").ToString))
                                   w.Close()
                               End Sub), f As New MDIParent1()
            ' OnClick is protected, so it is invoked by reflection on controls of a window that is
            ' never shown. Button22 is expected to open the passengers list and the version label
            ' Form_buy, each recorded and then closed.
            For Each c As Control In New Control() {f.Button22, f.Label_registered_Version}
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
            Next
        End Using
        Assert.IsType(Of passengers_list)(shown(0))
        Assert.Equal({"P1234567"}, passports)
        Assert.IsType(Of Form_buy)(shown(1))
    End Sub

    ''' <summary>Clicks a button of a window that is not shown.</summary>
    Private Shared Sub Click(b As Button)
        ' PerformClick does nothing for a button that cannot be selected, as on an unshown window,
        ' so the protected OnClick is invoked through reflection instead.
        GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Cash_receipt_and_labels_open_from_the_main_window_as_dialogs_and_open_again_later()
        TestDb.NewBook()
        Dim shown As New List(Of String), saved As New List(Of String)
        ' Saves a cash receipt, closes any other window; a new Dialogs for each opening, so a window shown again is seen.
        Dim answer As Action(Of Form) =
            Sub(dlg)
                ' Every window's name is recorded. After a cash receipt is up, it is filled for
                ' account 72001 with amount 20 and posted; every window is then closed.
                shown.Add(dlg.Name)
                dlg.BeginInvoke(Sub()
                                    If TypeOf dlg Is Form_cash_receipt Then
                                        Dim r = DirectCast(dlg, Form_cash_receipt)
                                        r.tx_accountID.Text = "72001"
                                        r.Tx_amount.Text = "20"
                                        r.BT_post.PerformClick()
                                    End If
                                    dlg.Close()
                                End Sub)
            End Sub
        ' p is shown so that its own Button68 can be clicked with PerformClick. The main window
        ' stays hidden and needs Click instead.
        Using m As New MDIParent1(), p As New Form_ExistingPassengers()
            Using d As New Dialogs(answer)
                m.PrintLabelsOfPriceCodesToolStripMenuItem.PerformClick()
                Click(m.Button68)
                saved.AddRange(d.Texts)
            End Using
            Assert.False(talvovio.My.MyProject.Forms.Form_labels_priceCodes.Visible)    ' so a purchase with price labels can show it
            p.Show()
            Using d As New Dialogs(answer)
                p.Button68.PerformClick()
                saved.AddRange(d.Texts)
            End Using
        End Using
        ' The receipt opens once from each Button68, which shows it opens again after being
        ' closed. Each post must produce a message starting "Cash Receipt CR-".
        Assert.Equal({"Form_labels_priceCodes", "Form_cash_receipt", "Form_cash_receipt"}, shown)
        Assert.Equal(2, saved.Where(Function(t) t.StartsWith("Cash Receipt CR-")).Count)
    End Sub
End Class
