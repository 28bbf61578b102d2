Imports System.Data.SqlClient
''' <summary>
''' The main window's menus, toolstrip and status labels, the ADVANCED dashboard's buttons, and the
''' BT_* methods that the buttons of the other dashboards forward to.
''' </summary>
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

#Region "dashboard buttons (BT_*)"
    ''' <summary>
    ''' Form_sales is used through its default instance, so the visibility set below belongs to the
    ''' same object that the form's own code sees; it is set before ShowDialog so the button group
    ''' is already showing when the dialog appears.
    ''' </summary>
    Private Sub BT_sales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_sales.Click
        ' With the buttons showing, Form_sales opens on a new invoice.
        Form_sales.GroupBox_buttons.Visible = True
        Form_sales.ShowDialog()
    End Sub

    Private Sub BT_SalesReturn_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Form_salesRetrun.ShowDialog()
    End Sub

    Private Sub BT_quotation_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_quotation.Click
        Form_qutation.ShowDialog()
    End Sub

    ''' <summary>The cash twin of Bt_Simple_Purchase_Credit_Click.</summary>
    Private Sub BT_Purchase_cash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Both settings are made on the default instance before ShowDialog, so the dialog opens in
        ' cash mode with its button group showing; Refresh repaints that group at once rather than
        ' waiting for the next paint.
        Form_purchase_new01.CheckBox_cashPurchase.Checked = True
        Form_purchase_new01.GroupBox_buttons.Visible = True
        Form_purchase_new01.GroupBox_buttons.Refresh()
        Form_purchase_new01.ShowDialog()
    End Sub

    Private Sub BT_Purchase_Credit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Button4 gets the credit purchase behaviour by calling Bt_Simple_Purchase_Credit_Click
        ' with its own sender and arguments, so any change to that handler changes this button
        ' too.
        Bt_Simple_Purchase_Credit_Click(sender, e)
    End Sub

    ''' <summary>
    ''' One handler serves both the dashboard button and the menu item in the Handles list; adding
    ''' another control to that list is enough to give it the same action.
    ''' </summary>
    Private Sub BT_pricelabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_pricelabels.Click, PrintLabelsOfPriceCodesToolStripMenuItem.Click
        Form_labels_priceCodes.ShowDialog()
    End Sub

    Private Sub BT_Begining_inventory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click, BeginningInventoryToolStripMenuItem.Click
        Form_beginning_inventory.ShowDialog()
    End Sub

    Private Sub BT_cashReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_cashReceipt.Click
        Form_cash_receipt.ShowDialog()
    End Sub

    Private Sub Bt_CashPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_CashPayment.Click
        Form_cash_payment.ShowDialog()
    End Sub

    Private Sub BT_Expense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Expense.Click, Button97.Click
        Form_paidCharges.ShowDialog()
    End Sub

    Private Sub BT_Items_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Items.Click, ProductsItemsToolStripMenuItem.Click
        Form_goods.ShowDialog()
    End Sub

    Private Sub bt_Inventory_report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Form_report_items_inventory.ShowDialog()
    End Sub

    Private Sub BT_IMEI_History_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click, IMEISERIALNOTraceToolStripMenuItem.Click
        Form_imei_report.ShowDialog()
    End Sub

    Private Sub BT_SalesPerson_Report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click, Button39.Click
        Form_report_salesperson2.ShowDialog()
    End Sub

    Private Sub BT_Cash_flow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click, air_Button_CashFlow.Click, Button88.Click
        ' All three cash flow buttons forward to Button55_Click_3, which holds the action; they
        ' pass their own sender, so that handler sees which control was clicked.
        Button55_Click_3(sender, e)
    End Sub

    Private Sub BT_SOA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_SOA.Click, StatementOfAccountSOAToolStripMenuItem.Click
        Form_acounts_statement.ShowDialog()
    End Sub

    Private Sub BT_Clients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, ClientsToolStripMenuItem.Click
        Form_buyer_list.ShowDialog()
    End Sub

    Private Sub BT_salespersons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesPersonsToolStripMenuItem1.Click
        Form_salespersons.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form_journal.ShowDialog()
    End Sub

    Private Sub ChartOfAccountsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChartOfAccountsToolStripMenuItem.Click, Button6.Click
        Form_accounts.ShowDialog()
    End Sub

    Private Sub Button_travel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_travel.Click
        Form_travel.ShowDialog()
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        Form_report_vat.ShowDialog()
    End Sub
#End Region

#Region "reports without a form of their own"
    ''' <summary>Rows in a plain window of one read-only grid.</summary>
    Function tableWindow(ByVal _title As String, ByVal _table As DataTable) As Form
        ' Each call builds a new window; CenterParent takes effect only when an owner is passed,
        ' which every caller here does through ShowDialog(Me).
        Dim _window As New Form With {.Text = _title, .Size = New Size(900, 500), .StartPosition = FormStartPosition.CenterParent}
        ' The grid is the first control added, so callers reach it as Controls(0); it is bound
        ' directly to the passed table, so a caller that turns ReadOnly off edits that table's
        ' rows in place, while the disabled add and delete leave row changes to code.
        _window.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .DataSource = _table, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False})
        Return _window
    End Function

    ''' <summary>INVOICES PROFITS: each item's quantity sold and its profit (Class_center.ItemID_to_Profit).</summary>
    Private Sub BT_Invoice_profits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only items not flagged deleted are listed, ordered by name; Sold and Profit are added as
        ' columns of the returned table and filled row by row below.
        Dim _items As DataTable = readTable("select id, name, brand, model from items where deleted = 0 order by name")
        _items.Columns.Add("Sold", GetType(Decimal))
        _items.Columns.Add("Profit", GetType(Decimal))
        For Each _row As DataRow In _items.Rows
            ' _sold is reset to 0 for every row and passed to ItemID_to_Profit along with two zero
            ' arguments; its value after the call fills the Sold column, while the call's return
            ' value fills Profit.
            Dim _sold As Decimal = 0
            _row("Profit") = Class_center.ItemID_to_Profit(_row("id"), _sold, 0, 0)
            _row("Sold") = _sold
        Next
        tableWindow("INVOICES PROFITS", _items).ShowDialog(Me)
    End Sub

    ''' <summary>Stocks Turnover: each item's opening quantity, quantities purchased and sold, and what remains.</summary>
    Private Sub StocksTurnoverToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StocksTurnoverToolStripMenuItem.Click
        ' isnull turns a missing beginning quantity into 0, so the Remaining sum below never meets
        ' DBNull from this column.
        Dim _items As DataTable = readTable("select id, name, brand, model, isnull(beginningInventory, 0) as Beginning from items where deleted = 0 order by name")
        _items.Columns.Add("Purchased", GetType(Decimal))
        _items.Columns.Add("Sold", GetType(Decimal))
        _items.Columns.Add("Remaining", GetType(Decimal))
        For Each _row As DataRow In _items.Rows
            _row("Purchased") = Class_center.ItemID_to_PurchaseQTY(_row("id"))
            _row("Sold") = Class_center.ItemID_to_SalesQTY(_row("id"))
            ' Remaining is Beginning plus Purchased minus Sold, computed on Object values through
            ' late binding: an item that began with 10, bought 5 and sold 3 shows 12.
            _row("Remaining") = _row("Beginning") + _row("Purchased") - _row("Sold")
        Next
        tableWindow("Stocks Turnover", _items).ShowDialog(Me)
    End Sub

    ''' <summary>INVENTORY REPORT OF IMEI / SERIAL NO: the IMEIs / serial numbers in stock, purchased or typed on the items form (serials with exist = 1), with their item.</summary>
    Private Sub Bt_Imei_invenotory_Report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, INVENTORYREPORTOFIMEISERIALNOToolStripMenuItem.Click
        Dim _serials As New DataSet_serials.serialsDataTable
        ' The adapter is created inline and used once; FillByImeiExist loads the serial rows
        ' straight into the new typed table.
        Call New DataSet_serialsTableAdapters.serialsTableAdapter().FillByImeiExist(_serials)
        For Each _row As DataRow In _serials.Rows
            ' The full item name is looked up once per serial row, so an item with several serials
            ' is looked up several times.
            _row("itemDescription") = Class_center.ItemID_to_FullNameProduct(_row("itemid"))
        Next
        ' ToTable(False, ...) keeps every row, since False asks for no distinct filtering, and
        ' only the six named columns, in the order given, which is the order the grid shows.
        tableWindow("INVENTORY REPORT OF IMEI / SERIAL NO", _serials.DefaultView.ToTable(False, "itemid", "itemDescription", "imei", "serialno", "purno", "pprice")).ShowDialog(Me)
    End Sub
#End Region

#Region "FILES menu"
    ''' <summary>
    ''' New Company, Select other company, Edit Companies and Recover Data File can make another
    ''' company the active one. The forms opened so far keep the old company's connection, so the
    ''' program then asks to be run again, as a change of language does.
    ''' </summary>
    Sub openCompanyForm(ByVal _form As Form)
        ' ActiveDataBase is read before and after the dialog; only a difference between the two
        ' readings brings the restart message, so a dialog closed without a company change leaves
        ' the program running.
        Dim _activeDB As String = Class_center.ActiveDataBase()
        _form.ShowDialog(Me)
        If Class_center.ActiveDataBase() <> _activeDB Then
            MsgBox("Company has been changed, Please run the program again")
            exitt()
        End If
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click, ایجاددورهحسابداریجدیدToolStripMenuItem.Click
        ' A new instance each time: Form_CreateBook reads the next company code in its Load.
        openCompanyForm(New Form_CreateBook)
    End Sub

    Private Sub SelectOtherCompanyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectOtherCompanyToolStripMenuItem.Click, لیستدورههایحسابداریToolStripMenuItem.Click
        ' Form_selectBook and Form_attach are passed as their default instances, unlike the new
        ' Form_CreateBook each time, so they are the same objects on every opening.
        openCompanyForm(Form_selectBook)
    End Sub

    Private Sub بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem.Click
        openCompanyForm(Form_attach)
    End Sub

    Private Sub EditCurrenctProfileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditCurrenctProfileToolStripMenuItem.Click, Button_update_profile.Click
        Form_profile.ShowDialog()
        ' showProfile is called only after the modal profile form closes, and on every close,
        ' whether anything was saved or not.
        showProfile()
    End Sub

    Private Sub BackupDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupDataToolStripMenuItem.Click
        Form_backup2file.ShowDialog()
    End Sub

    Private Sub RestoreDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreDataToolStripMenuItem.Click
        Form_restore.ShowDialog()
    End Sub
#End Region

#Region "SETTINGS menu, currencies"
    ''' <summary>
    ''' The server settings open from the menu, the toolstrip button and either status label, so
    ''' clicking those labels is a shortcut to them.
    ''' </summary>
    Private Sub DataServerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataServerToolStripMenuItem.Click, ToolStripButton4.Click, ToolStripStatusLabel1.Click, ToolStripStatusLabel2.Click
        Form_xml.ShowDialog()
    End Sub

    Private Sub InvoiceSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceSettingsToolStripMenuItem.Click, ToolStripButton5.Click
        Form_invoice_header.ShowDialog()
    End Sub

    ''' <summary>
    ''' Currency Management: the currency table in a grid, and a button that adds a currency. The
    ''' adapter only inserts (the table has no key), so changed rows are written by id here; which
    ''' currency is home is chosen in ComboBox1, and rows are not deleted because vouchers keep
    ''' their currency id.
    ''' </summary>
    Private Sub CurrencyManagementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrencyManagementToolStripMenuItem.Click, ToolStripButton1.Click, StatusLabel_currency.Click, StatusLabel_1euroPrice.Click, StatusLabel_OneSelectCurrency_dollar.Click
        Dim _currency As New DataSet_currency
        Dim _adapter As New DataSet_currencyTableAdapters.currencyTableAdapter
        ' The connection string is set before Fill, so both the read and the later Update go to
        ' the active company rather than to the connection the adapter was built with.
        _adapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        _adapter.Fill(_currency.currency)
        ' New rows take the next id.
        _currency.currency.Columns("id").AutoIncrement = True
        ' The seed is the largest loaded id plus one: with ids 1, 2 and 5 loaded, the first added
        ' currency gets 6 and the next one 7.
        _currency.currency.Columns("id").AutoIncrementSeed = _currency.currency.Compute("max(id)", "") + 1
        ' isbase cannot be edited in the grid; the home currency changes only through ComboBox1,
        ' whose handler rewrites isbase on every row.
        _currency.currency.Columns("isbase").ReadOnly = True
        Dim _window As Form = tableWindow("Currency Management", _currency.currency)
        ' Controls(0) is the grid because tableWindow adds it first and the Add button is added
        ' only afterwards.
        Dim _grid As DataGridView = _window.Controls(0)
        ' Cell editing is turned on for this window only; AllowUserToAddRows stays False, so new
        ' rows come only from the Add currency button.
        _grid.ReadOnly = False
        Dim _add As New Button With {.Text = "Add currency", .Dock = DockStyle.Bottom}
        _window.Controls.Add(_add)
        AddHandler _add.Click, Sub()
                                   Dim _symbol As String = InputBox("Symbol of the new currency:", "Currency Management").Trim
                                   ' InputBox returns an empty string when cancelled, so a cancel
                                   ' or a blank symbol adds nothing.
                                   If _symbol.Length = 0 Then Exit Sub
                                   ' NewRow takes the next auto-increment id, and Rows.Add puts
                                   ' the row in Added state, which is what the adapter's Update
                                   ' later inserts.
                                   Dim _new As DataRow = _currency.currency.NewRow()
                                   _new("symbol") = _symbol
                                   _currency.currency.Rows.Add(_new)
                               End Sub
        _window.ShowDialog(Me)
        ' The window has closed by now; EndEdit commits a cell still being edited so that its
        ' value is in the row before RowState is checked.
        _grid.EndEdit()
        For Each _row As DataRow In _currency.currency.Rows
            ' Only Modified rows are written here; a row that was added and then edited in the
            ' grid stays Added and goes through the adapter with its edited values.
            If _row.RowState = DataRowState.Modified Then
                Class_center.execOnDB(Class_center.ActiveDBConnection(), "update currency set symbol = @symbol, SymbolName = @SymbolName, fdate = @fdate, [date] = @date, cdesc = @cdesc, price = @price, BaseName = @BaseName, rate = @rate, baserate = @baserate where id = @id",
                    New SqlParameter("@symbol", _row("symbol")), New SqlParameter("@SymbolName", _row("SymbolName")), New SqlParameter("@fdate", _row("fdate")),
                    New SqlParameter("@date", _row("date")), New SqlParameter("@cdesc", _row("cdesc")), New SqlParameter("@price", _row("price")),
                    New SqlParameter("@BaseName", _row("BaseName")), New SqlParameter("@rate", _row("rate")), New SqlParameter("@baserate", _row("baserate")),
                    New SqlParameter("@id", _row("id")))
                ' AcceptChanges makes the row Unchanged, so the Update below leaves it alone and
                ' only the Added rows are left for the adapter.
                _row.AcceptChanges()
            End If
        Next
        _adapter.Update(_currency.currency)
        ' loadCurrencies runs after both the updates and the inserts, so it sees the saved rows.
        loadCurrencies()
    End Sub

    ''' <summary>The program holds no source of rates: they are entered in Currency Management.</summary>
    Private Sub دریافتآخریننرخارزToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles دریافتآخریننرخارزToolStripMenuItem.Click
        MsgBox("No online source of currency rates is set, Please enter the rates in Currency Management")
    End Sub

    ''' <summary>The currency chosen in ComboBox1 becomes the home currency (currency.isbase).</summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The event can also fire with no item selected; the guard leaves isbase untouched then.
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Dim _symbol As String = ComboBox1.SelectedItem.ToString
        ' The two updates split the rows by symbol: the first clears isbase on every other
        ' currency and the second sets it on the chosen one, so choosing EUR among USD and EUR
        ' leaves USD at 0 and EUR at 1.
        Class_center.execOnDB(Class_center.ActiveDBConnection(), "update currency set isbase = 0 where symbol <> @symbol", New SqlParameter("@symbol", _symbol))
        Class_center.execOnDB(Class_center.ActiveDBConnection(), "update currency set isbase = 1 where symbol = @symbol", New SqlParameter("@symbol", _symbol))
        ' The label is set from the chosen symbol, not read back from the table.
        StatusLabel_currency.Text = "Home Currency: " & _symbol
    End Sub
#End Region

#Region "HELP menu"
    ''' <summary>The program names no web address.</summary>
    Private Sub VisitWebPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitWebPageToolStripMenuItem.Click, PictureBox4.Click
        MsgBox("No web page address is set in this version")
    End Sub

    Private Sub ThisVersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThisVersionToolStripMenuItem.Click, Label_update.Click
        ' Chr(13) puts Label_update's text on a second line of the message.
        MsgBox("Version: " & Application.ProductVersion & Chr(13) & Label_update.Text)
    End Sub

    ''' <summary>Brings the tables of the active company up to the latest structure, as the start does.</summary>
    Private Sub UpdateTablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateTablesToolStripMenuItem.Click, Button_prepareDataServer.Click
        ' The table updates run on the UI thread, so the wait cursor and the GroupBox1 notice are
        ' set first and Refresh paints the notice at once; without it the window would not repaint
        ' until the updates finish.
        Me.Cursor = Cursors.WaitCursor
        GroupBox1.Visible = True
        GroupBox1.Refresh()
        ' Both run: Or does not short-circuit.
        Dim _updated As Boolean = Class_alters.Update_tables() Or Class_alters.Update_tables01()
        GroupBox1.Visible = False
        Me.Cursor = Cursors.Default
        ' _updated is True when either update routine reports a change, so one message covers
        ' both.
        If _updated Then
            MsgBox("Data Structures have been updated to the latest version")
        Else
            MsgBox("Data Structures are already the latest version")
        End If
    End Sub
#End Region

#Region "ACCOUNTS menu, users"
    Private Sub BankAccountsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BankAccountsToolStripMenuItem.Click
        Form_bankAccounts.ShowDialog()
    End Sub

    Private Sub NewUserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewUserToolStripMenuItem.Click, ToolStrip_createuser.Click
        ' A user id of 0 is let in as well as an administrator; Or evaluates both sides, so
        ' checkAdminofUser is called even for id 0.
        If Class_users.Talvovio_userid = 0 Or Class_users.checkAdminofUser(Class_users.Talvovio_userid) = True Then
            Form_users.ShowDialog()
        Else
            MsgBox("Only Administrators allowed to manage users !")
        End If
    End Sub

    ''' <summary>Change your password: the current one, then the new one twice.</summary>
    Private Sub ChangeYourPasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeYourPasswordToolStripMenuItem.Click, userID_ToolStripStatusLabel.Click
        ' With user id 0 there is no user row to change, so the command stops here.
        If Class_users.Talvovio_userid = 0 Then
            MsgBox("Please login as a user to change its password")
            Exit Sub
        End If
        ' The current password is checked by logging in again with the stored user name; a
        ' cancelled InputBox gives an empty string, which is checked like any other entry.
        If Not Class_users.LoginUser(Class_users.Talvovio_userName, InputBox("Current password:", "Change your password")) Then
            MsgBox("Password is not correct")
            Exit Sub
        End If
        Dim _password As String = InputBox("New password:", "Change your password")
        ' Or does not short-circuit, so the confirmation box always appears, even after a blank
        ' first entry; a new password that is blank after trimming, or that differs from the
        ' confirmation, is refused.
        If _password.Trim.Length = 0 Or _password <> InputBox("New password again:", "Change your password") Then
            MsgBox("Please enter password twist same in textbox of passwords")
            Exit Sub
        End If
        ' The password is stored as entered, untrimmed, on the row of the logged-in user id.
        Class_center.execOnDB(Class_center.ActiveDBConnection(), "update users set password = @_password where id = @_id",
                              New SqlParameter("@_password", _password), New SqlParameter("@_id", Class_users.Talvovio_userid))
        MsgBox("Your password has been changed")
    End Sub

    Private Sub POSLISTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles POSLISTToolStripMenuItem.Click, POSLISTToolStripMenuItem1.Click
        Form_pos.ShowDialog()
    End Sub

    Private Sub BRANCHESToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BRANCHESToolStripMenuItem.Click
        Form_branch.ShowDialog()
    End Sub
#End Region

#Region "Air Travel and Gold Laboratory menus"
    Private Sub NewVisaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewVisaToolStripMenuItem.Click
        Form_visa.ShowDialog()
    End Sub

    Private Sub NewTicketToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewTicketToolStripMenuItem.Click
        Form_ticket.ShowDialog()
    End Sub

    Private Sub PassengersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PassengersToolStripMenuItem.Click
        Form_passenger.ShowDialog()
    End Sub

    Private Sub AirAgenciesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AirAgenciesToolStripMenuItem.Click
        Form_supplier_list2.ShowDialog()
    End Sub

    Private Sub GoldLaboratoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoldLaboratoryToolStripMenuItem.Click
        Form_Test.ShowDialog()
    End Sub
#End Region

#Region "Administrator menu"
    Private Sub AdministratorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdministratorToolStripMenuItem.Click
        ' The same rule as for managing users: id 0 or an administrator passes, while anyone else
        ' has the opened menu closed again by HideDropDown and gets the message instead.
        If Not (Class_users.Talvovio_userid = 0 Or Class_users.checkAdminofUser(Class_users.Talvovio_userid) = True) Then
            AdministratorToolStripMenuItem.HideDropDown()
            MsgBox("Only Administrators allowed to access this menu !")
        End If
    End Sub

    ''' <summary>
    ''' Deleted Invoices: the deleted sales invoices; Recover makes the chosen one live again
    ''' (Class_center.Recover_Invoice_header) unless a live invoice has its number.
    ''' </summary>
    Private Sub DeletedInvoicesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeletedInvoicesToolStripMenuItem.Click
        ' The check comes before any query runs, so non-administrators never load the deleted
        ' invoices.
        If Not (Class_users.Talvovio_userid = 0 Or Class_users.checkAdminofUser(Class_users.Talvovio_userid) = True) Then
            MsgBox("Only Administrators can recover invoices")
            Exit Sub
        End If
        ' The sales forms store no name with the invoice: the buyer's account names it then, as the invoice print does.
        Dim _sql As String = "select id, invno, [date], coalesce(nullif(clientName, ''), nullif(customer_name, ''), (select accname from accounts where accounts.id = clientID)) as clientName, " _
                             & "description, deldate from Invoice_header where type = 2 and deleted = 1 order by id"
        ' The query text is kept in _sql so the Recover button can rerun it to refresh the list.
        Dim _window As Form = tableWindow("Deleted Invoices", readTable(_sql))
        ' Controls(0) is the grid, since tableWindow adds it before the Recover button is added.
        Dim _grid As DataGridView = _window.Controls(0)
        Dim _recover As New Button With {.Text = "Recover", .Dock = DockStyle.Bottom}
        _window.Controls.Add(_recover)
        AddHandler _recover.Click, Sub()
                                        ' With no current row the click does nothing.
                                        If _grid.CurrentRow Is Nothing Then Exit Sub
                                        Dim _id As Integer = _grid.CurrentRow.Cells("id").Value
                                        ' The existence check comes first; Recover_Invoice_header
                                        ' is only called when invID2Exits returns False, and a
                                        ' False result from it shows no message.
                                        If Class_center.invID2Exits(_id) Then
                                            MsgBox("Invoice no: " & _id.ToString & " exists")
                                        ElseIf Class_center.Recover_Invoice_header(_id, Class_vouchers.VoucherType_invoice, 0) Then
                                            MsgBox("Invoice no: " & _id.ToString & " has been recovered")
                                            ' The grid is rebound to a fresh run of the same
                                            ' query, so after a recovery the list is reread from
                                            ' the database.
                                            _grid.DataSource = readTable(_sql)
                                        End If
                                    End Sub
        _window.ShowDialog(Me)
    End Sub
#End Region
End Class
