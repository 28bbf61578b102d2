' The jobs left to the other forms: the journal voucher, the accounting reports (cash flow, balance sheet, AP/AR,
' VAT, sales-person commissions), the stock reports and the beginning inventory, images attached to vouchers,
' ticket entry and the choice of language, each through its form's own handlers as a user works them.
Imports System.IO
Imports System.Reflection

Public Class JobTests

    ''' <summary>Puts a value in a cell of the grid and ends the edit, as the user does by typing it and leaving the cell.</summary>
    Private Shared Sub Type(g As DataGridView, row As Integer, column As DataGridViewColumn, value As Object)
        g.Rows(row).Cells(column.Index).Value = value
        GetType(DataGridView).GetMethod("OnCellEndEdit", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(column.Index, row)})
    End Sub

    ''' <summary>Enters one journal line: account, name, and the debit or the credit.</summary>
    Private Shared Sub JournalLine(f As Form_journal, row As Integer, account As Integer, debit As Decimal, credit As Decimal)
        Dim g As DataGridView = f.DataGridView1
        g.Rows(row).Cells(f._Column_AccountName.Index).Value = Class_center.IDtoaccName(account)
        Type(g, row, f._Column_AccountID, account)
        If debit > 0 Then Type(g, row, f._Column_Debit, debit) Else Type(g, row, f._Column_Credit, credit)
    End Sub


    Private Shared Function NewItem(name As String, salesPrice As Decimal) As Integer
        Dim id As Integer = Class_center.LastIDforItems()
        Assert.True(Class_center.SaveNewItems(id, "C" & id, name, "M" & id, "Brand", "BC" & id, "", Nothing, "", "", "", False, "", False, salesPrice / 2, salesPrice, salesPrice / 2))
        Return id
    End Function

    Private Shared Function NewCustomer(name As String) As Integer
        Dim id As Integer = Class_center.LastIDforAccounts()
        Assert.True(Class_clients.Save_CLient(11000, 1, 0, id, name, "", "", False, False, 0, "", "555-0101", "", "", "", "", "", "Main St 1", "", "", "", "", "", "", Nothing, 0, ""))
        Assert.True(Class_center.AddAccounts(id, name, 11000, 2, 1, "", Class_vouchers.Type_details_account_customer, False))
        Return id
    End Function

    ''' <summary>
    ''' A sales invoice of one line as Form_sales' Save posts it: header (whose total the form sends as its subtotal),
    ''' line, stock taken out, the voucher (Sales 40 credited, the customer debited with the total and VAT) and the
    ''' cash paid (Cash on Hand 10100 debited, the customer credited). Returns the voucher number.
    ''' </summary>
    Private Shared Function Sale(customer As Integer, name As String, salesperson As Integer, item As Integer, qty As Decimal, price As Decimal,
                                 vat As Decimal, paid As Decimal, Optional day As Date = Nothing) As Integer
        If day = Nothing Then day = Today
        Dim vno As Integer = Class_center.LastIDforJournalEntry()
        Dim invno As String = "INV-" & Class_center.LastIDforinvoice()
        Dim total As Decimal = qty * price + vat
        Assert.True(Class_invoices.PostNewInvoice(vno, "", 1, Class_vouchers.VoucherType_invoice, day, "", invno, "", "", customer, "", salesperson, "", "", vat, 0, 0, "", paid, 0, 0, "", "", 0, 10100, "", "", "", 0, qty * price))
        Assert.True(Class_invoices.PostNewInvoice_rows(day, vno, Class_vouchers.VoucherType_invoice, vno, 0, item, qty, price, Class_center.ItemID_to_FullNameProduct(item), "", 0, 1, "", "", 0, False, 0, day, day, 0, 1, Nothing))
        Class_center.ItemID_UpdateQtyOnHand(item, Class_center.ItemID_to_QtyOnHand(item) - qty)
        Assert.True(Class_vouchers.insertvouchersHeader(vno, vno, invno, False, day, Now.Date, 0, "", Class_vouchers.VoucherType_invoice, 1, 1, 1, "", 0, 0, 0, 0, 0, 0, 0, 0, 0))
        Class_vouchers.insertvouchersdetails(vno, 1, 40, "Sales", "", 0, total, 1, 1, 0, "USD", vno, day, 0, "", Class_vouchers.VoucherType_invoice, 0, total)
        Class_vouchers.insertvouchersdetails(vno, 2, customer, name, "", total, 0, 1, 1, 0, "USD", vno, day, 0, "", Class_vouchers.VoucherType_invoice, total, 0)
        If paid > 0 Then
            Class_vouchers.insertvouchersdetails(vno, 1, 10100, "Cash on Hand", "Cash Receipt for Invoice no:" & vno, paid, 0, 1, 1, 0, "USD", vno, day, 0, "", Class_vouchers.VoucherType_invoice, paid, 0)
            Class_vouchers.insertvouchersdetails(vno, 2, customer, name, "Cash payment for Invoice no:" & vno, 0, paid, 1, 1, 0, "USD", vno, day, 0, "", Class_vouchers.VoucherType_invoice, 0, paid)
        End If
        Return vno
    End Function

    ''' <summary>The cell values of one column of the grid.</summary>
    Private Shared Function Cells(g As DataGridView, column As DataGridViewColumn) As List(Of Object)
        Return g.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(column.Index).Value).ToList()
    End Function

    ''' <summary>Presses a key in a control.</summary>
    Private Shared Sub Press(c As Control, ch As Char)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyPressEventArgs(ch)})
    End Sub


    ' The program's default form instances (My.Forms), which Form_imei_report's Trace uses.
    Private Shared ReadOnly Property Forms As Global.talvovio.My.MyProject.MyForms
        Get
            Return Global.talvovio.My.MyProject.Forms
        End Get
    End Property

    <Fact>
    Public Sub Journal_voucher_saves_its_balanced_lines_as_type_70_and_lists_them()
        TestDb.NewBook()
        Using d As New Dialogs(), f As New Form_journal()
            f.Show()
            f.Bt_new.PerformClick()
            Dim vno As Integer = CInt(f.tx_voucher_system_id.Text)
            Assert.Equal("GJ-1", f.tx_voucherID.Text)
            f.tx_comments.Text = "Owner's cash"
            JournalLine(f, 0, 10000, 250D, 0)
            f.Button_AddRow.PerformClick()
            JournalLine(f, 1, 30000, 0, 250D)
            Assert.Equal(2, f.DataGridView1.Rows.Count)
            Assert.Equal(250D, CDec(f.Tx_Debit_total.Text))
            Assert.Equal(250D, CDec(f.Tx_Credit_total.Text))
            f.BT_post.PerformClick()

            Assert.Equal(70, CInt(TestDb.Scalar("select VoucherType from voucher_hdr where voucherid = @v", "@v", vno)))
            Assert.Equal("GJ-1", TestDb.Scalar("select RefID from voucher_hdr where voucherid = @v", "@v", vno))
            Assert.Equal(250D, CDec(TestDb.Scalar("select sum(debit) from voucher_dtls where voucherid = @v and vouchertype = 70 and accountID = 10000", "@v", vno)))
            Assert.Equal(250D, CDec(TestDb.Scalar("select sum(credit) from voucher_dtls where voucherid = @v and vouchertype = 70 and accountID = 30000", "@v", vno)))
            Assert.Equal("GJ-2", f.tx_voucherID.Text)                       ' the form starts the next voucher
            Assert.Equal(1, f.DataGridView1.Rows.Count)

            f.Button_list.PerformClick()
            Assert.Equal({vno}, Cells(f.DataGridView2, f._column_hdr_journalNo).Select(Function(v) CInt(v)).ToArray())
            Click(f.DataGridView2, f._column_Select, 0)
            Assert.Equal("GJ-1", f.tx_voucherID.Text)
            Assert.Equal(2, f.DataGridView1.Rows.Count)
            Assert.Equal(250D, CDec(f.Tx_Credit_total.Text))
        End Using
    End Sub

    ' A credit sale of 200 + 10 VAT, 50 of it paid in cash: the cash flow (statement of the Cash group 10, as the
    ' main window presets it) shows the 50 received, the balance sheet the cash and the customer's 160 among the
    ' assets, and AP/AR the customer's 160.
    <Fact>
    Public Sub Cash_flow_balance_sheet_and_AP_AR_show_a_sale_and_its_cash_payment()
        TestDb.NewBook()
        Dim phone As Integer = NewItem("Phone", 100)
        Dim acme As Integer = NewCustomer("Acme Trading")
        Sale(acme, "Acme Trading", 1, phone, 2, 100D, 10D, 50D)
        Using d As New Dialogs()
            Using f As New Form_acounts_statement()
                f.tx_CashID.Text = 10
                f.ComboBox_buyers.Text = "Cash Flow"
                f.Show()
                f.Button_statement.PerformClick()
                Assert.Equal(1, f.DataGridView1.Rows.Count)
                Assert.Equal(50D, CDec(f.tx_debit_total.Text))
                Assert.Equal(0D, CDec(f.tx_credit_total.Text))
                Assert.Equal(50D, CDec(f.TextBox_lastbalance.Text))
            End Using
            Using f As New balanceSheet_form()
                f.Show()
                Dim ids = Cells(f.DataGridView_assets, f._column_ID_Assets).Select(Function(v) CInt(v)).ToList()
                Dim balances = Cells(f.DataGridView_assets, f._column_Balance_Assets)
                Assert.Equal(50D, CDec(balances(ids.IndexOf(10100))))
                Assert.Equal(160D, CDec(balances(ids.IndexOf(acme))))
                Assert.Equal(210D, CDec(f.TextBox_balance_Assets.Text))
            End Using
            Using f As New Form_ap_ac()
                f.Show()
                GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {EventArgs.Empty})   ' as it comes to the front
                Dim row = f.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(f.AccountID_Column.Index).Value) = acme)
                Assert.Equal(160D, CDec(row.Cells(f.Balance01_Column.Index).Value))
            End Using
        End Using
    End Sub

    ' Working the balance sheet out again sums each total afresh, income and expenses as well.
    <Fact>
    Public Sub Balance_sheet_worked_out_again_keeps_its_income_and_expense_totals()
        TestDb.NewBook()
        Assert.True(Class_center.AddAccounts(40100, "Service Income", 40, 2, 4, "", 0, False))
        Dim vno As Integer = Class_center.LastIDforJournalEntry()
        Assert.True(Class_vouchers.insertvouchersdetails(vno, 1, 70000, "Elevator monthly expense", "", 30D, 0, 1, 1, 0, "USD", vno, Today, 0, "", Class_vouchers.VoucherType_expense_payment, 30D, 0))
        Assert.True(Class_vouchers.insertvouchersdetails(vno, 2, 40100, "Service Income", "", 0, 80D, 1, 1, 0, "USD", vno, Today, 0, "", Class_vouchers.VoucherType_Cash_Receive, 0, 80D))
        Using d As New Dialogs(), f As New balanceSheet_form()
            f.Show()
            f.calculate()
            Assert.Equal(-80D, CDec(f.TextBox_balance_Income.Text))
            Assert.Equal(30D, CDec(f.TextBox_balance_Expense.Text))
        End Using
    End Sub

    ' The statement of a guest still in the hostel adds the nights not yet posted as a line of its own, once
    ' however often the statement is shown.
    <Fact>
    Public Sub Statement_of_a_hostel_guest_adds_the_nights_not_yet_posted_once()
        TestDb.NewBook()
        Dim guest As Integer = 50001
        Assert.True(Class_center.AddAccounts(guest, "Guest One", 11000, 2, 1, "", Class_vouchers.Type_details_account_customer, False))
        TestDb.Scalar("insert into stays (BookID, PassengerID, RoomID, EnterDate, ExitDate, RatePerNight, CheckedOut) values (1, @g, 1, @d, @d, 40, 0)", "@g", guest, "@d", Today.AddDays(-3))
        Assert.True(Class_vouchers.insertvouchersdetails(1, 2, guest, "Guest One", "Prepaid", 0, 50D, 1, 1, 1, "", 9, Today.AddDays(-1), 0, "", Class_vouchers.VoucherType_Cash_Receive, 0, 50D))
        Using d As New Dialogs(), f As New Form_acounts_statement()
            f.Show()
            f.tx_CashID.Text = guest
            f.Button_statement.PerformClick()
            f.Button_statement.PerformClick()
            Assert.Equal(2, f.DataGridView1.Rows.Count)
            Assert.StartsWith("Stays in Hostel for:3 Nights X Rate:40", CStr(f.DataGridView1.Rows(1).Cells(f._column_Description.Index).Value))
            Assert.Equal(70D, CDec(f.TextBox_lastbalance.Text))
        End Using
    End Sub

    ' The VAT report rewrites each sales invoice's total from its lines (subtotaler) and lists the invoices of the
    ' dates chosen with their VAT.
    <Fact>
    Public Sub VAT_report_lists_the_invoices_of_the_dates_with_their_VAT_and_line_totals()
        TestDb.NewBook()
        Dim phone As Integer = NewItem("Phone", 100)
        Dim acme As Integer = NewCustomer("Acme Trading")
        Dim early As Integer = Sale(acme, "Acme Trading", 1, phone, 1, 80D, 4D, 0, Today.AddDays(-10))
        Dim late As Integer = Sale(acme, "Acme Trading", 1, phone, 3, 100D, 15D, 0)
        TestDb.Scalar("update Invoice_header set Total = 0")                      ' as the automatic save leaves it
        Using d As New Dialogs(), f As New Form_report_vat()
            f.Show()
            Dim t As DataTable = f.DataSet_invoice.Tables("Invoice_header")
            Assert.Equal(2, t.Rows.Count)
            Assert.Equal(80D, CDec(t.Select("id = " & early)(0)("Total")))
            Assert.Equal(300D, CDec(t.Select("id = " & late)(0)("Total")))
            Assert.Equal(19D, t.Rows.Cast(Of DataRow).Sum(Function(r) CDec(r("TaxAmount"))))
            f.DateTimePicker_from.Value = Today.AddDays(-1)
            Assert.Equal(late, CInt(t.Rows.Cast(Of DataRow).Single()("id")))
        End Using
    End Sub

    ' The sales-person report lists only the invoices of the sales person whose number is typed, under the name.
    <Fact>
    Public Sub Sales_person_report_lists_the_invoices_of_the_sales_person()
        TestDb.NewBook()
        Assert.True(Class_center.AddNewSalesperson(2, "Sara", "Lind", "", "", 5D, ""))
        Dim phone As Integer = NewItem("Phone", 100)
        Dim acme As Integer = NewCustomer("Acme Trading")
        Sale(acme, "Acme Trading", 1, phone, 1, 100D, 0, 0)
        Dim saras As Integer = Sale(acme, "Acme Trading", 2, phone, 2, 100D, 0, 0)
        Using d As New Dialogs(), f As New Form_report_salesperson2()
            f.Show()
            f.tx_salesperson_id.Text = "2"
            Assert.Equal("Sara Lind", f.Tx_SalesPersonName.Text)
            Assert.Equal({saras}, Cells(f.DataGridView1, f.IdDataGridViewTextBoxColumn).Select(Function(v) CInt(v)).ToArray())
        End Using
    End Sub

    ' IMEI trace (Form_imei_report, through its default instance as its Trace does) shows the unit's vouchers, the
    ' item and the profit; an unknown IMEI is told. The IMEI inventory of the main window lists the units in stock,
    ' typed on the items form or purchased.
    <Fact>
    Public Sub IMEI_trace_shows_a_unit_s_vouchers_and_profit_and_the_IMEI_inventory_lists_the_units_in_stock()
        TestDb.NewBook()
        Dim phone As Integer = NewItem("Phone", 150)
        Assert.True(Class_center.Save_SerialNoforItemID(phone, "SN1", 1, "356938035643809", "", "", "", phone, True, 120D, 150D, 0))
        Assert.True(Class_center.Save_SerialNoforItemID(phone, "SN2", 2, "356938035643817", "", "", "", phone, True, 120D, 0, 0))
        Assert.True(Class_center.Save_SerialNoforItemID(phone, "", 1, "356938035643825", "", "", "", phone, True, 120D, 0, 0, "", "PUR-1", 0, 1))
        Dim f As Form_imei_report = Forms.Form_imei_report
        Using d As New Dialogs()
            f.Show()
            f.TextBox1.Text = "356938035643809"
            Press(f.TextBox1, ChrW(13))
            Assert.Equal(1, f.DataGridView1.Rows.Count)
            Assert.StartsWith("Phone Brand", f.TextBox3.Text)
            Assert.Equal(30D, CDec(f.TextBox_total_profit.Text))
            f.TextBox1.Text = "000000000000000"
            f.Button1.PerformClick()
            Assert.Contains("IMEI / Serial no: 000000000000000 has no voucher in purchase or invoices", d.Texts)
            f.Close()
        End Using

        Dim shown As DataTable = Nothing
        Using d As New Dialogs(Sub(w)
                                   shown = CType(w.Controls.OfType(Of DataGridView)().Single().DataSource, DataTable)
                                   w.Close()
                               End Sub), m As New MDIParent1()
            m.INVENTORYREPORTOFIMEISERIALNOToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal({"356938035643809", "356938035643817", "356938035643825"}, shown.Select("itemid = " & phone, "imei").Select(Function(r) CStr(r("imei"))).ToArray())
    End Sub

    ' The inventory report lists the items with what is on hand after a sale.
    <Fact>
    Public Sub Inventory_report_lists_items_with_the_quantity_on_hand()
        TestDb.NewBook()
        Dim phone As Integer = NewItem("Phone", 100), cover As Integer = NewItem("Cover", 5)
        Class_center.ItemID_UpdateQtyOnHand(phone, 10)
        Sale(72001, "Cash customer", 1, phone, 3, 100D, 0, 300D)
        Using d As New Dialogs(), f As New Form_report_items_inventory()
            f.Show()
            Dim rows = f.itemsBindingSource.Cast(Of DataRowView).ToDictionary(Function(r) CInt(r("id")))
            Assert.Equal(2, rows.Count)
            Assert.Equal(7D, CDec(rows(phone)("QtyOnHand")))
        End Using
    End Sub

    ' Beginning inventory saves each shown item's opening quantity and prices, and queues the item's labels.
    <Fact>
    Public Sub Beginning_inventory_saves_opening_stock_and_queues_labels()
        TestDb.NewBook()
        Dim phone As Integer = NewItem("Phone", 100)
        Using d As New Dialogs() With {.Answer = DialogResult.Yes}, f As New Form_beginning_inventory()
            f.Show()
            Dim row As Integer = Cells(f.DataGridView1, f.Id_Column).FindIndex(Function(v) CInt(v) = phone)
            f.DataGridView1.Rows(row).Cells(f.beginningInventory_column.Index).Value = 5D
            f.DataGridView1.Rows(row).Cells(f.column_beginningPrice.Index).Value = 45D
            f.BT_post.PerformClick()
            Assert.Contains("Beginning inventory of items has been saved", d.Texts)
            Click(f.DataGridView1, f.Column_add_to_label_print, row)
            Assert.Contains("Added to print of barcode label", d.Texts)
        End Using
        Assert.Equal(5D, CDec(TestDb.Scalar("select beginningInventory from items where id = @i", "@i", phone)))
        Assert.Equal(45D, CDec(TestDb.Scalar("select beginningPrice from items where id = @i", "@i", phone)))
        Assert.Equal(5D, CDec(TestDb.Scalar("select Qtyprint from pricecodes where itemid = @i", "@i", phone)))
        Assert.Equal(100D, CDec(TestDb.Scalar("select salesPrice from pricecodes where itemid = @i", "@i", phone)))
    End Sub

    ' An image attached to a voucher is added from a file, listed, and deleted by the administrator (user 0).
    <Fact>
    Public Sub Image_attached_to_a_voucher_is_added_listed_and_deleted()
        TestDb.NewBook()
        Dim file As String = Path.Combine(Path.GetTempPath(), "voucher-" & Guid.NewGuid().ToString("N") & ".png")
        Using b As New Drawing.Bitmap(800, 600)
            b.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        Using d As New Dialogs(FileDialog(file, "Open")) With {.Answer = DialogResult.Yes}, f As New Form_images()
            f.TextBox_vtype.Text = "2"
            f.TextBox_invoiceID.Text = "7"
            f.Show()
            f.Button_add.PerformClick()
            Assert.NotNull(f.PictureBox_main.BackgroundImage)
            f.TextBox_title.Text = "Receipt scan"
            f.Button_save.PerformClick()
            Assert.Contains("Image has been Added to voucher ID:7", d.Texts)
            Assert.Equal({"Receipt scan"}, Cells(f.DataGridView1, f.Title_column).Select(Function(v) CStr(v)).ToArray())
            Click(f.DataGridView1, f.Column_delete, 0)
            Assert.Empty(Cells(f.DataGridView1, f.Title_column))
        End Using
        Assert.Equal(0, CInt(TestDb.Scalar("select count(*) from images where voucherid = 7")))
    End Sub

    ' A new ticket takes the next voucher number, and the sales person chosen is shown by name.
    <Fact>
    Public Sub Ticket_entry_starts_a_voucher_with_its_sales_person()
        TestDb.NewBook()
        Assert.True(Class_center.AddNewSalesperson(2, "Sara", "Lind", "", "", 5D, ""))
        Using d As New Dialogs(), f As New Form_ticket()
            f.Show()
            f.BT_NEW_TICKET.PerformClick()
            Assert.Equal(CStr(Class_center.LastIDforticketVoucher()), f.tx_voucherid.Text)
            f.ComboBox_salesperson.SelectedItem = "2"
            Assert.Equal("Sara Lind", f.Label_salespersons.Text)
        End Using
    End Sub

    ' A language chosen in the main window becomes the active one (the program asks to be run again), the language
    ' list marks it, and the sales form's captions come in it.
    <Fact>
    Public Sub Chosen_language_becomes_active_and_translates_the_sales_form()
        TestDb.NewBook()
        Assert.True(Class_center.AddTranslate("Invoice No:", "Rechnungsnr.:", "No facture:", "", "", "", ""))
        Using d As New Dialogs(), m As New MDIParent1()
            m.Show()
            m.ComboBox_language.SelectedItem = "Deutch - Germany"
            Assert.Contains("Select language has been changed, Please run iGreen again", d.Texts)
        End Using
        Assert.Equal(4, Class_center.ActiveLang())
        Using d As New Dialogs(), f As New form_sellang()
            f.Show()
            Dim active = f.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) CBool(r.Cells(f.IsActiveDataGridViewCheckBoxColumn.Index).Value))
            Assert.Equal("Deutch - Germany", CStr(active.Single().Cells(f.TextDataGridViewTextBoxColumn.Index).Value).Trim())
        End Using
        Using d As New Dialogs(), f As New Form_sales()
            f.Show()
            Assert.Equal("Rechnungsnr.:", f.Label1.Text)
        End Using
    End Sub

    ' The items list: X deletes the item (it leaves the list), Print list opens the items print, Ra fills a barcode
    ' no item holds, and deleting a serial lowers the serial total.
    <Fact>
    Public Sub Items_list_deletes_prints_fills_a_random_barcode_and_counts_serials_left()
        TestDb.NewBook()
        Dim cover As Integer = NewItem("Cover", 5), phone As Integer = NewItem("Phone", 100)
        Assert.True(Class_center.Save_SerialNoforItemID(phone, "SN1", 1, "356938035643809", "", "", "", phone, True, 120D, 0, 0))
        Assert.True(Class_center.Save_SerialNoforItemID(phone, "SN2", 2, "356938035643817", "", "", "", phone, True, 120D, 0, 0))
        Dim printing As Form = Nothing
        Using d As New Dialogs(Sub(w)                              ' closed once shown, after its Load's message
                                   If printing Is Nothing Then AddHandler w.Shown, Sub() w.Close()
                                   printing = w
                               End Sub) With {.Answer = DialogResult.Yes}, f As New Form_goods()
            f.Show()
            Click(f.DataGridView1, f.Column_delete, Cells(f.DataGridView1, f.IdData_Column).FindIndex(Function(v) CInt(v) = cover))
            Assert.Equal({phone}, Cells(f.DataGridView1, f.IdData_Column).Select(Function(v) CInt(v)).ToArray())
            Assert.False(Class_center.ItemID_exists(cover))
            f.Bt_printList.PerformClick()
            Assert.IsType(Of Form_items_print)(printing)
            f.Bt_New.PerformClick()
            f.Button_random.PerformClick()
            Assert.Matches("^[0-9]{8}$", f.TX_Barcode1.Text)
            Assert.False(Class_center.ItemBarcode_exists(f.TX_Barcode1.Text))
            Click(f.DataGridView1, f.Column_Edit, 0)
            Assert.Equal("2", f.TextBox_serials_total.Text)
            f.Button6.PerformClick()
            Click(f.DataGridView_serials, f.Serial_delete_column, 0)
            Assert.Equal("1", f.TextBox_serials_total.Text)
        End Using
    End Sub

    ' The purchased units (opened from the sales invoice) list a purchase line with its uid; the one picked comes into
    ' the invoice line, which is saved with the unit's uid and leaves the list. The invoice edited, the other unit
    ' picked into its line and saved again, the first unit is offered again.
    <Fact>
    Public Sub Purchased_unit_is_listed_picked_into_the_sales_invoice_and_sold()
        TestDb.NewBook()
        Dim widget As Integer = NewItem("Widget", 80)
        For i As Integer = 0 To 1
            Assert.True(Class_invoices.PostNewInvoice_rows(Today, 1, Class_vouchers.VoucherType_purchase, 1, i, widget, 3, 50D, "Widget", "", 0, 1, "", "", 0, False, 0, Today, Today, 0, 1, Nothing))
        Next
        Dim ds As New DataSet_invoice(), ta As New DataSet_invoiceTableAdapters.invoice_detailsTableAdapter()
        ta.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Dim offered = Function()
                          ta.FillByNotSold(ds.invoice_details)
                          Return ds.Tables("invoice_details").Rows.Cast(Of DataRow).Select(Function(l) CInt(l("uid"))).ToArray()
                      End Function
        Using d As New Dialogs(Sub(w)
                                   Dim p = TryCast(w, Form_purchasedItems)
                                   If p Is Nothing Then w.Close() : Exit Sub        ' the print after saving
                                   p.Button1.PerformClick()                         ' Update UID, as its activation does
                                   Click(p.DataGridView1, p.Column_select, 0)
                               End Sub), f As New Form_sales()
            f.Show()
            f.RadioButton_cashInvoice.Checked = True
            f.Button11.PerformClick()
            Dim r As DataGridViewRow = f.DataGridView1.Rows(0)
            Assert.Equal(widget, CInt(r.Cells(f.ItemID_Column.Index).Value))
            Assert.Equal(3D, CDec(r.Cells(f.Qty_Column.Index).Value))
            Assert.Equal(1, CInt(r.Cells(f.uid_columns.Index).Value))
            Dim vno As Integer = CInt(f.tx_voucherNo.Text)
            f.BT_post.PerformClick()
            Assert.Contains("Invoice has been saved", d.Texts)
            Assert.Equal(1, CInt(TestDb.Scalar("select SoldOutNo from invoice_details where invoiceID = @v and vtype = 2", "@v", vno)))
            Assert.Equal({2}, offered())
            f.BT_list.PerformClick()
            Dim row As Integer = Cells(f.DataGridView2, f.Id_Column_invoice_lists).FindIndex(Function(v) CInt(v) = vno)
            GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView2, {New DataGridViewCellEventArgs(f.SalesLoad_Column.Index, row)})
            f.Button11.PerformClick()
            f.BT_post.PerformClick()
        End Using
        Assert.Equal({1}, offered())
    End Sub

    ' An IMEI bought, then sold on an invoice, is marked sold with the invoice and its price: the trace shows both
    ' vouchers and the profit, and the IMEI can't be sold again.
    <Fact>
    Public Sub IMEI_sold_on_an_invoice_leaves_the_stock_and_its_trace_shows_both_vouchers()
        TestDb.NewBook()
        Dim phone As Integer = NewItem("Phone", 150)
        Assert.True(Class_center.Save_SerialNoforItemID(phone, "", 1, "356938035643809", "", "", "", phone, True, 120D, 0, 0, "", "PUR-1", 0, 1))
        Dim invno As String
        Using d As New Dialogs(), f As New Form_sales()
            f.Show()
            f.RadioButton_cashInvoice.Checked = True
            f.Button9.PerformClick()
            Type(f.DataGridView1, f.DataGridView1.CurrentRow.Index, f.Column_imei, "356938035643809")
            invno = f.tx_invoiceno.Text
            f.BT_post.PerformClick()
            Assert.Contains("Invoice has been saved", d.Texts)
            f.Button9.PerformClick()
            Type(f.DataGridView1, f.DataGridView1.CurrentRow.Index, f.Column_imei, "356938035643809")
            Assert.Contains("IMEI: 356938035643809 is not exists for sales", d.Texts)
        End Using
        Dim t As Form_imei_report = Forms.Form_imei_report
        Using d As New Dialogs()
            t.Show()
            t.TextBox1.Text = "356938035643809"
            t.Button1.PerformClick()
            Assert.Equal({"PUR-1", invno}, {t.DataGridView1.Rows(0).Cells(t.PurnoDataGridViewTextBoxColumn.Index).Value, t.DataGridView1.Rows(0).Cells(t.InvnoDataGridViewTextBoxColumn.Index).Value})
            Assert.Equal(30D, CDec(t.TextBox_total_profit.Text))
            t.Close()
        End Using
    End Sub

    ' A sales invoice loaded from the list, its quantity changed from 2 to 1 and saved again, leaves the stock at -1:
    ' what its old line took is given back first.
    <Fact>
    Public Sub Sales_invoice_edited_and_saved_again_takes_its_stock_once()
        TestDb.NewBook()
        Dim widget As Integer = NewItem("Widget", 80)
        Dim vno As Integer = Sale(72001, "Cash customer", 1, widget, 2, 80D, 0, 160D)
        Using d As New Dialogs(), f As New Form_sales()
            f.Show()
            f.BT_list.PerformClick()
            Dim row As Integer = Cells(f.DataGridView2, f.Id_Column_invoice_lists).FindIndex(Function(v) CInt(v) = vno)
            GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView2, {New DataGridViewCellEventArgs(f.SalesLoad_Column.Index, row)})
            Type(f.DataGridView1, 0, f.Qty_Column, 1D)
            f.BT_post.PerformClick()
            Assert.Contains("Invoice has been saved", d.Texts)
        End Using
        Assert.Equal(-1D, Class_center.ItemID_to_QtyOnHand(widget))
    End Sub
End Class
