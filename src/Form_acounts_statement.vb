''' <summary>
''' Shows a statement of account for one account number, or for a block of accounts given by a
''' two-digit prefix, in a display currency chosen in ComboBox1. It starts from the balance before
''' the from date, then lists the voucher detail rows for the period. Each row gets a converted
''' amount, a running balance, a description that depends on the voucher type, and cell colours.
''' Every entry point ends in showstatement, which calls totaler when it finishes: picking a client,
''' a chart account or a buyer name, changing the currency, the statement button, the all-dates
''' button, a delete, and date changes once a statement is loaded. CheckBox_loaded is shared state.
''' showstatement clears it on entry and sets it only after the rows are processed, so the picker
''' changes it makes itself never re-enter datefilter. The table adapter's connection is opened in
''' Load and closed in FormClosed.
''' </summary>
Public Class Form_acounts_statement
    ''' <summary>
    ''' Opening balance of the selected account range before the from date, refreshed by each
    ''' showstatement. A positive value is labelled Debit and a negative one Credit, and it seeds
    ''' the running balance of the first row.
    ''' </summary>
    Public firstBalance As Decimal = 0
    ''' <summary>
    ''' Period bounds passed to the voucher fill. showstatement reloads them from the pickers on
    ''' entry, so values set elsewhere last only until the next statement.
    ''' </summary>
    Public fromDater As DateTime
    Public ToDater As DateTime

    Private Sub Form_acounts_statement_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The title bar acts as a progress line while loading and is blanked at the end.
        Me.Text = "Connect to server.."
        ' The connection string of an ADO.NET connection can only be changed while the connection
        ' is closed, so it is closed first. It then stays open until FormClosed.
        Me.Voucher_dtlsTableAdapter.Connection.Close()
        Me.Voucher_dtlsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.Voucher_dtlsTableAdapter.Connection.Open()

        Me.Text = "List of currencies..."

        ' The base currency symbol is used to find its position in the list, so all three currency
        ' combos start on it.
        Dim basecurrency As String = Class_center.BaseCurrencySymbol
        Dim currencylist As List(Of String) = Class_center.listofCurrencies()
        Dim basecurrency_id As Integer = 0

        yw_ComboBox_from.Items.Clear()
        yw_ComboBox_toCurrency.Items.Clear()
        ComboBox1.Items.Clear()
        ' The three combos get the same list in the same order, so one index selects the same
        ' currency in each. basecurrency_id ends on the last match and stays 0 if the base symbol
        ' is absent.
        For i = 0 To currencylist.Count - 1
            ComboBox1.Items.Add(currencylist(i))
            yw_ComboBox_from.Items.Add(currencylist(i))
            yw_ComboBox_toCurrency.Items.Add(currencylist(i))
            If currencylist(i) = basecurrency Then basecurrency_id = i
        Next
        ' Setting SelectedIndex raises each combo's SelectedIndexChanged handler synchronously.
        ' Any exception is swallowed so Load continues, whether it comes from the setter (an empty
        ' list makes index 0 out of range) or from a handler it raises.
        Try
            ComboBox1.SelectedIndex = basecurrency_id
            yw_ComboBox_from.SelectedIndex = basecurrency_id
            yw_ComboBox_toCurrency.SelectedIndex = basecurrency_id
        Catch ex As Exception
        End Try

        ' Fills the buyer combo with client names. Choosing one resolves the name to an account id
        ' and loads that statement.
        Dim clientlist As List(Of String) = Class_center.Listofclients()
        ComboBox_buyers.Items.Clear()
        For i = 0 To clientlist.Count - 1
            ComboBox_buyers.Items.Add(clientlist(i))
        Next

        ' The default period runs from the first day of the current month to today.
        Dim NowDate1 As New DateTime(Now.Year, Now.Month, 1)
        DateTimePicker_from.Value = NowDate1
        DateTimePicker_to.Value = Now.Date

        ' CheckBox_loaded is still unchecked here, so setting the pickers above did not trigger
        ' datefilter.
        fromDater = DateTimePicker_from.Value
        ToDater = DateTimePicker_to.Value

        Me.Text = ""

    End Sub
    Private Sub Form_acounts_statement_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Releases the connection opened in Load.
        Me.Voucher_dtlsTableAdapter.Connection.Close()
    End Sub
    Private Sub tx_CashID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_CashID.KeyPress
        If e.KeyChar = Chr(13) AndAlso CDbl(tx_CashID.Text) = 0 Then
        End If

    End Sub

    ''' <summary>
    ''' Builds the whole statement. It works out the account range from tx_CashID, queries the
    ''' opening balance, and fills voucher_dtls for the range and period. It may append a hotel-stay
    ''' row. It then walks every grid row to convert amounts, accumulate the balance, annotate
    ''' descriptions and colour cells. Finally it sets the report title, shows the grid and
    ''' recomputes totals. Callers check tx_CashID &gt; 0 before calling, except datefilter and the
    ''' all-dates button.
    ''' </summary>
    Public Sub showstatement()

        fromDater = DateTimePicker_from.Value
        ToDater = DateTimePicker_to.Value
        DataGridView1.Visible = False
        Me.Label_messages.Visible = True
        Me.Label_messages.Text = "Please wait ..."
        Label_messages.Refresh()

        ' Clearing the flag blocks the picker handlers while this method narrows the dates. An
        ' empty filter makes every filled row visible.
        Me.CheckBox_loaded.Checked = False
        VoucherdtlsBindingSource.Filter = ""

        ' A text longer than two characters is one account, so st = ed. Exactly two characters is
        ' a block: "12" gives st 12000 and ed 12999. Anything shorter, such as "0" left by
        ' TextChanged, leaves the range 0..0.
        Dim st As Integer = 0
        Dim ed As Integer = 0
        If tx_CashID.Text.Length > 2 Then
            st = CInt(tx_CashID.Text)
            ed = CInt(tx_CashID.Text)
        ElseIf tx_CashID.Text.Length = 2 Then
            st = Val(tx_CashID.Text.ToString & "000")
            ed = Val(tx_CashID.Text.ToString & "999")
        End If


        '=======================Last balance before date
        Label_balance_Todate.Text = ""
        ' The query covers every account from st to ed, with movements strictly before the from
        ' date, as the label wording shows.
        firstBalance = Class_center.AccountBalanceToDate(st, ed, DateTimePicker_from.Value)
        If firstBalance > 0 Then
            Label_balance_Todate.ForeColor = Color.Green
            Label_balance_Todate.Text = "Balace Before Date :(" & DateTimePicker_from.Value.ToShortDateString & ") is:" & firstBalance.ToString & " " & "Debit"
        ElseIf firstBalance < 0 Then
            Label_balance_Todate.ForeColor = Color.Red
            Label_balance_Todate.Text = "Balace Before Date :(" & DateTimePicker_from.Value.ToShortDateString & ") is:" & firstBalance.ToString & " " & "Credit"
        Else
            Label_balance_Todate.Text = "Balace Before Date :(" & DateTimePicker_from.Value.ToShortDateString & ") is:" & " 0"
        End If

        '=======================Load Vouchers
        Me.Label_messages.Text = "Please wait ... Load vouchers"
        Me.Label_messages.Refresh()
        ' The grid rows read below come from this table through VoucherdtlsBindingSource, in the
        ' order the fill returns them. fromDater and ToDater were captured above, so narrowing the
        ' pickers later does not change this fill.
        Me.Voucher_dtlsTableAdapter.FillBy_accountID_st_end(Me.DataSet_journal.voucher_dtls, st, ed, fromDater, ToDater)

        '===========================load nights of hotel
        Dim accountid2 As Integer = CInt(tx_CashID.Text)
        If Class_center.AccountisInHotel(accountid2) Then
            Dim price_night As Decimal
            Dim from_date As DateTime
            Dim total_nights As Integer
            Dim total_price As Decimal
            ' The four outputs are filled by reference. A row is added only when the total price
            ' is positive.
            Call Class_center.AccountisInHotelNights(accountid2, price_night, from_date, total_nights, total_price)
            If total_price > 0 Then
                ' AddNew appends a blank row through the binding source, and the last grid index
                ' points at that new row.
                VoucherdtlsBindingSource.AddNew()
                VoucherdtlsBindingSource.MoveLast()
                Dim lastline2 As Integer = DataGridView1.Rows.Count - 1
                DataGridView1.Rows(lastline2).Cells(_column_Vdate.Index).Value = Now.Date
                ' Only ids above 50000 get the stay text. Others get an empty description that the
                ' loop below still extends.
                If accountid2 > 50000 Then
                    DataGridView1.Rows(lastline2).Cells(_column_Description.Index).Value = "Stays in Hostel for:" & total_nights.ToString & " Nights X Rate:" & price_night.ToString & " AED" & " From:" & from_date.ToShortDateString
                Else
                    DataGridView1.Rows(lastline2).Cells(_column_Description.Index).Value = ""
                End If

                DataGridView1.Rows(lastline2).Cells(_column_Description.Index).Style.ForeColor = Color.Red
                DataGridView1.Rows(lastline2).Cells(_column_Description.Index).Style.SelectionForeColor = Color.Yellow
                ' Both the original and the converted columns get the total. The loop below
                ' recomputes the converted pair from the original pair anyway.
                DataGridView1.Rows(lastline2).Cells(_Column_OrgCurency_debit.Index).Value = total_price
                DataGridView1.Rows(lastline2).Cells(_Column_OrgCurency_credit.Index).Value = 0
                DataGridView1.Rows(lastline2).Cells(_column_Debit.Index).Value = total_price
                DataGridView1.Rows(lastline2).Cells(_column_Credit.Index).Value = 0

                ' Voucher id 0 and an empty voucher type mark this row as synthetic. The loop
                ' turns the type into 0, so the final Else branch appends VoucherHdr2Comments(0).
                DataGridView1.Rows(lastline2).Cells(_column_VoucherID.Index).Value = 0
            End If
        End If

        '==========================================================

        Dim totals As Integer = DataGridView1.Rows.Count
        If totals = 1 Then
            DataGridView1.Rows(0).Cells(_column_balance.Index).Value = DataGridView1.Rows(0).Cells(_column_Credit.Index).Value + DataGridView1.Rows(0).Cells(_column_Debit.Index).Value
            If IsDBNull(DataGridView1.Rows(0).Cells(_column_balance.Index).Value) Then DataGridView1.Rows(0).Cells(_column_balance.Index).Value = 0
            TextBox_lastbalance.Text = DataGridView1.Rows(0).Cells(_column_balance.Index).Value + firstBalance
        End If

        '================================================
        If DataSet_journal.voucher_dtls.Rows.Count > 0 Then

            ' Index of the last grid row. With a hotel row appended, that is the row dated today.
            Dim last_row As Integer = DataGridView1.Rows.Count - 1

            ' Narrows the pickers to the first and last row dates. The loaded flag is off, so this
            ' raises no reload. A row whose date cannot be converted leaves that picker unchanged.
            Try
                DateTimePicker_from.Value = CDate(DataGridView1.Rows(0).Cells(_column_Vdate.Name).Value)
            Catch ex As Exception
            End Try

            Try
                DateTimePicker_to.Value = CDate(DataGridView1.Rows(last_row).Cells(_column_Vdate.Name).Value)
            Catch ex As Exception
            End Try

            ' Running balance in the display currency. Example: opening 100, then a debit of 50
            ' gives 150, then a credit of 30 gives 120.
            Dim sum_balance As Decimal = firstBalance
            Dim current_curency_rate As Decimal = 0.0
            Dim conversion_failed As Boolean = False

            Dim totals2 As Integer = DataGridView1.Rows.Count
            If IsDBNull(DataGridView1.Rows(0).Cells(_column_balance.Index).Value) Then DataGridView1.Rows(0).Cells(_column_balance.Index).Value = 0
            TextBox_lastbalance.Text = DataGridView1.Rows(0).Cells(_column_balance.Index).Value + firstBalance


            For i = 0 To DataGridView1.Rows.Count - 1

                Me.Label_messages.Text = "Sorting data... " & i.ToString & " Of " & totals2.ToString
                ' A 1-based position is stored so the PDF export can sort on sortno and keep this
                ' order.
                DataGridView1.Rows(i).Cells(sortno_column.Index).Value = (i + 1).ToString

                If IsDBNull(DataGridView1.Rows(i).Cells(_column_CurrencyID.Name).Value) Then
                    ' Rows without a currency are treated as base-currency amounts.
                    DataGridView1.Rows(i).Cells(_column_CurrencyID.Name).Value = Class_center.CurrencySymbol2id(Class_center.BaseCurrencySymbol)
                End If

                DataGridView1.Rows(i).Cells(_column_CurrencyName.Name).Value = Class_center.id2CurrencySymbol(DataGridView1.Rows(i).Cells(_column_CurrencyID.Name).Value)

                Dim currency As String = Class_center.id2CurrencySymbol(DataGridView1.Rows(i).Cells(_column_CurrencyID.Index).Value)
                ' Rate for one unit of the row's currency against the display currency, used as
                ' the divisor below. Example: an original debit of 200 with a rate of 4 shows a
                ' converted debit of 50.
                current_curency_rate = Class_center.currencyRateToRate(currency, 1, ComboBox1.Text)

                ' Null original and converted amounts become 0, so Decimal.Parse below always
                ' receives a value.
                If IsDBNull(DataGridView1.Rows(i).Cells(_Column_OrgCurency_debit.Name).Value) Or IsNothing(DataGridView1.Rows(i).Cells(_Column_OrgCurency_debit.Name).Value) Then
                    DataGridView1.Rows(i).Cells(_Column_OrgCurency_debit.Name).Value = 0
                End If
                If IsDBNull(DataGridView1.Rows(i).Cells(_column_Credit.Name).Value) Or IsNothing(DataGridView1.Rows(i).Cells(_column_Credit.Name).Value) Then
                    DataGridView1.Rows(i).Cells(_column_Credit.Name).Value = 0
                End If

                If IsDBNull(DataGridView1.Rows(i).Cells(_Column_OrgCurency_credit.Name).Value) Then
                    DataGridView1.Rows(i).Cells(_Column_OrgCurency_credit.Name).Value = 0
                End If
                If IsDBNull(DataGridView1.Rows(i).Cells(_Column_OrgCurency_debit.Name).Value) Then
                    DataGridView1.Rows(i).Cells(_Column_OrgCurency_debit.Name).Value = 0
                End If
                Try
                    ' Converted amounts are the original amounts divided by the rate. A zero rate
                    ' makes Decimal division throw; the Catch then sets Debit and Credit to 0
                    ' and the user is warned once after the loop.
                    DataGridView1.Rows(i).Cells(_column_Debit.Name).Value = Decimal.Parse(DataGridView1.Rows(i).Cells(_Column_OrgCurency_debit.Name).Value) / current_curency_rate
                    DataGridView1.Rows(i).Cells(_column_Credit.Name).Value = Decimal.Parse(DataGridView1.Rows(i).Cells(_Column_OrgCurency_credit.Name).Value) / current_curency_rate

                Catch ex As Exception
                    DataGridView1.Rows(i).Cells(_column_Debit.Name).Value = 0
                    DataGridView1.Rows(i).Cells(_column_Credit.Name).Value = 0
                    conversion_failed = True
                End Try

                '==================================== add up
                If IsDBNull(DataGridView1.Rows(i).Cells(_column_Debit.Name).Value) Then DataGridView1.Rows(i).Cells(_column_Debit.Name).Value = 0
                If IsDBNull(DataGridView1.Rows(i).Cells(_column_Credit.Name).Value) Then DataGridView1.Rows(i).Cells(_column_Credit.Name).Value = 0

                ' Debits add and credits subtract, so a positive balance is on the debit side,
                ' matching the label rule for firstBalance.
                If (IsDBNull(DataGridView1.Rows(i).Cells(_column_Debit.Name).Value) = False) And (IsNothing(DataGridView1.Rows(i).Cells(_column_Debit.Name).Value) = False) Then
                    sum_balance = Decimal.Add(sum_balance, Decimal.Parse(DataGridView1.Rows(i).Cells(_column_Debit.Name).Value))
                End If
                If (IsDBNull(DataGridView1.Rows(i).Cells(_column_Credit.Name).Value) = False) And (IsNothing(DataGridView1.Rows(i).Cells(_column_Credit.Name).Value) = False) Then
                    sum_balance = Decimal.Subtract(sum_balance, Decimal.Parse(DataGridView1.Rows(i).Cells(_column_Credit.Name).Value))
                End If


                ' Each row shows the balance after its own amounts, including the opening balance.
                DataGridView1.Rows(i).Cells(_column_balance.Name).Value = sum_balance

                ' An empty type becomes 0 so the type comparisons below do not fail on DBNull.
                If IsDBNull(DataGridView1.Rows(i).Cells(_column_vouchertype.Name).Value) Then
                    DataGridView1.Rows(i).Cells(_column_vouchertype.Name).Value = 0
                End If

                ' The first matching branch wins. Each branch rewrites the description for its
                ' voucher type and colours the cell.
                If DataGridView1.Rows(i).Cells(_column_vouchertype.Name).Value = Class_vouchers.VoucherType_purchase Then
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Value = "Purchase :: " + DataGridView1.Rows(i).Cells(_column_Description.Name).Value
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Style.ForeColor = Color.Blue

                ElseIf DataGridView1.Rows(i).Cells(_column_vouchertype.Name).Value = Class_vouchers.VoucherType_invoice Then
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Value = "Sales :: " + DataGridView1.Rows(i).Cells(_column_Description.Name).Value
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Style.ForeColor = Color.Green

                ElseIf (DataGridView1.Rows(i).Cells(_column_vouchertype.Name).Value = 6 And DataGridView1.Rows(i).Cells(_column_Debit.Name).Value > 0) Then

                    Dim booking_voucherID As Integer = DataGridView1.Rows(i).Cells(_column_VoucherID.Index).Value
                    Dim booked_accountID As Integer = 0

                    Dim price_cell As Decimal
                    Dim in_date, out_date As Date
                    Dim nights_cell As Integer
                    Dim booking_as_price As Decimal

                    ' Fills the booking price, dates, nights, booked account and a further price
                    ' by reference from the voucher id.
                    Call Class_center.Booking_voucherID(booking_voucherID, price_cell, in_date, out_date, nights_cell, booking_as_price, booked_accountID)
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Value = DataGridView1.Rows(i).Cells(_column_Description.Name).Value + " From: " + Class_center.AccountID2Name(booked_accountID) + "(IN:" + in_date.ToShortDateString + " OUT:" + out_date.ToShortDateString + ") Nights: " + nights_cell.ToString + "x" + price_cell.ToString + " AED"
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Style.ForeColor = Color.Blue
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Style.SelectionBackColor = Color.White
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Style.SelectionForeColor = Color.Blue
                ElseIf DataGridView1.Rows(i).Cells(_column_vouchertype.Name).Value = Class_vouchers.VoucherType_Cash_payment Then
                    '====================================================================subject the payee
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Style.ForeColor = Color.OrangeRed
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Style.BackColor = Color.White

                    ' The payee comes from the cash payment and is shown by name and id, after the
                    ' voucher header comments.
                    Dim voucherid As Integer = DataGridView1.Rows(i).Cells(_column_VoucherID.Index).Value
                    Dim payeeID As Integer = Class_center.PayeeID4CashPayment(voucherid)
                    Dim payee As String = Class_center.AccountID2Name(payeeID)

                    DataGridView1.Rows(i).Cells(_column_Description.Name).Value = DataGridView1.Rows(i).Cells(_column_Description.Name).Value + " : " + Class_center.VoucherHdr2Comments(CInt(DataGridView1.Rows(i).Cells(_column_VoucherID.Index).Value)) + " Paid to:(" + payee + "#" + payeeID.ToString + ")"

                ElseIf DataGridView1.Rows(i).Cells(_column_vouchertype.Name).Value = Class_vouchers.VoucherType_Cash_Receive Then
                    '================================================================================================subject the recipient
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Style.ForeColor = Color.Blue
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Style.BackColor = Color.White

                    Dim voucherid As Integer = DataGridView1.Rows(i).Cells(_column_VoucherID.Index).Value
                    ' Same pattern as the cash payment branch, but the account comes from the
                    ' receipt's payer lookup.
                    Dim payeeID As Integer = Class_center.PayerID4CashReceipt(voucherid)
                    Dim payee As String = Class_center.AccountID2Name(payeeID)
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Value = DataGridView1.Rows(i).Cells(_column_Description.Name).Value + " : " + Class_center.VoucherHdr2Comments(CInt(DataGridView1.Rows(i).Cells(_column_VoucherID.Index).Value)) + " Received From:(" + payee + "#" + payeeID.ToString + ")"
                ElseIf DataGridView1.Rows(i).Cells(_column_vouchertype.Name).Value = Class_vouchers.VoucherType_expense_payment Then
                    '================================================================================================subject the expense
                    Dim voucherid As Integer = DataGridView1.Rows(i).Cells(_column_VoucherID.Index).Value
                    ' Expense rows get an "Expense:" prefix plus the voucher header comments.
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Value = "Expense: " + DataGridView1.Rows(i).Cells(_column_Description.Name).Value + " : " + Class_center.VoucherHdr2Comments(CInt(DataGridView1.Rows(i).Cells(_column_VoucherID.Index).Value))
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Style.ForeColor = Color.Orange
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Style.BackColor = Color.White
                ElseIf DataGridView1.Rows(i).Cells(_column_vouchertype.Name).Value = Class_vouchers.VoucherType_warehouse_OUT Then
                    ' Maps the voucher to its warehousing record, loads that record, and prefixes
                    ' a summary of size, rate and charges to the description.
                    Dim voucherid As Integer = DataGridView1.Rows(i).Cells(_column_VoucherID.Index).Value
                    Dim warehousingid As Integer = Class_center.warehousing_voucher2ID(voucherid)

                    Dim id_warehousing_rent As Integer
                    Dim pr_serial_no As String
                    Dim pr_sqft As Integer
                    Dim pr_enter_date As Date
                    Dim pr_rate_rentTosqft As Decimal
                    Dim pr_rate_period As String
                    Dim pr_LoadingConstruction_charge As Decimal
                    Dim pr_Loading_charge As Decimal
                    Dim pr_Packing_charge As Decimal
                    Dim pr_out_method As Integer
                    Dim pr_transport_by As String
                    Dim pr_TransportCustomer_charge As Decimal
                    Dim pr_TransportChief As String
                    Dim pr_TransportOther As String
                    Dim pr_othercharges As Decimal
                    Dim pr_remarks As String
                    Dim pr_exit_date As Date
                    Dim pr_transport_total As Decimal

                    ' In VB, the parentheses around warehousingid pass a copy, so the call cannot
                    ' change the local. The literal 0s and False fill positions this caller does
                    ' not read back.
                    Call Class_center.warehousing_load((warehousingid), id_warehousing_rent, pr_serial_no, pr_sqft, pr_enter_date, pr_rate_rentTosqft, pr_rate_period, pr_LoadingConstruction_charge, pr_Loading_charge, pr_Packing_charge, pr_out_method, pr_transport_by, pr_TransportCustomer_charge, pr_TransportChief, pr_TransportOther, pr_othercharges, pr_remarks, 0, 0, 0, False, 0, pr_exit_date, pr_transport_total)
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Value = ("Warehouse Out ID:" & warehousingid.ToString & " SQFT:" & pr_sqft.ToString & " Enter:" & pr_enter_date.ToShortDateString + "  Exit: Rate:" & pr_rate_rentTosqft.ToString & " Off Loading:" & pr_LoadingConstruction_charge.ToString & " Loading:" & pr_Loading_charge.ToString & " Packing:" & pr_Packing_charge.ToString & " Transport:" & pr_transport_total.ToString & " Other Charges:" & pr_othercharges.ToString & " ") + DataGridView1.Rows(i).Cells(_column_Description.Name).Value
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Style.ForeColor = Color.Black
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Style.BackColor = Color.White
                Else
                    ' Any other type, including 0, gets the voucher header comments appended.
                    DataGridView1.Rows(i).Cells(_column_Description.Name).Value = DataGridView1.Rows(i).Cells(_column_Description.Name).Value + " : " + Class_center.VoucherHdr2Comments(CInt(DataGridView1.Rows(i).Cells(_column_VoucherID.Index).Value))
                End If

                ' Zero amounts are drawn in white. Non-zero debits are green and non-zero credits
                ' blue, in both the converted and the original columns.
                If DataGridView1.Rows(i).Cells(_column_Debit.Name).Value = 0 Then
                    DataGridView1.Rows(i).Cells(_column_Debit.Name).Style.ForeColor = System.Drawing.Color.White
                Else
                    DataGridView1.Rows(i).Cells(_column_Debit.Name).Style.ForeColor = System.Drawing.Color.Green
                End If

                If DataGridView1.Rows(i).Cells(_column_Credit.Name).Value = 0 Then
                    DataGridView1.Rows(i).Cells(_column_Credit.Name).Style.ForeColor = System.Drawing.Color.White
                Else
                    DataGridView1.Rows(i).Cells(_column_Credit.Name).Style.ForeColor = System.Drawing.Color.Blue
                End If

                If DataGridView1.Rows(i).Cells(_Column_OrgCurency_debit.Name).Value = 0 Then
                    DataGridView1.Rows(i).Cells(_Column_OrgCurency_debit.Name).Style.ForeColor = System.Drawing.Color.White
                Else
                    DataGridView1.Rows(i).Cells(_Column_OrgCurency_debit.Name).Style.ForeColor = System.Drawing.Color.Green
                End If

                If DataGridView1.Rows(i).Cells(_Column_OrgCurency_credit.Name).Value = 0 Then
                    DataGridView1.Rows(i).Cells(_Column_OrgCurency_credit.Name).Style.ForeColor = System.Drawing.Color.White
                Else
                    DataGridView1.Rows(i).Cells(_Column_OrgCurency_credit.Name).Style.ForeColor = System.Drawing.Color.Blue
                End If

                ' Non-negative balances are black and negative balances red.
                If DataGridView1.Rows(i).Cells(_column_balance.Name).Value >= 0 Then
                    DataGridView1.Rows(i).Cells(_column_balance.Name).Style.ForeColor = System.Drawing.Color.Black
                End If

                If DataGridView1.Rows(i).Cells(_column_balance.Name).Value < 0 Then
                    DataGridView1.Rows(i).Cells(_column_balance.Name).Style.ForeColor = System.Drawing.Color.Red
                End If

            Next
            TextBox_lastbalance.Text = DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(_column_balance.Name).Value + firstBalance
            ' The final balance is the running sum after the last row, formatted with two
            ' decimals; 1234.5 shows as 1,234.50 under a comma-grouping culture.
            TextBox_lastbalance.Text = FormatNumber(sum_balance, 2)
            ' Any number of failed conversions produce a single warning after the loop.
            If conversion_failed Then MsgBox("Some amounts could not be converted to " + ComboBox1.Text + " and were counted as 0.")
            DataGridView1.Refresh()


            ' Set only after every row is processed, which enables the date pickers to reload
            ' through datefilter.
            Me.CheckBox_loaded.Checked = True
        Else
            ' No message is shown while the form is not visible.
            If Me.Visible Then
                MsgBox(Tx_CashAccountName.Text + " has no transaction or vouccher !")
            End If
        End If

        ' The report title is built from the loaded account's name and the picker dates as they
        ' stand after narrowing.
        Dim ReportParameter_accountName As New Microsoft.Reporting.WinForms.ReportParameter("ReportParameter_accountName", "Statement of: " + Class_center.AccountID2Name(accountid2) + " From:" + DateTimePicker_from.Value.ToShortDateString + " To:" + DateTimePicker_to.Value.ToShortDateString, True)
        ' The parameter is built with visible = True and applied before RefreshReport, so the
        ' rendered title uses the current account and dates.
        Me.ReportViewer1.LocalReport.SetParameters(ReportParameter_accountName)
        Me.ReportViewer1.RefreshReport()

        ' Export is enabled once any statement has been built, even one with no rows.
        Button_export.Enabled = True
        Button_export_xsl.Enabled = True

        Label_messages.Visible = False
        Label_messages.Refresh()
        DataGridView1.Visible = True
        ' Totals are computed last, from the final converted Debit and Credit cells.
        Call totaler()
    End Sub

    Private Sub tx_CashID_TextChanged(sender As Object, e As EventArgs) Handles tx_CashID.TextChanged

        ' An empty text becomes "0", so the numeric conversions in the other handlers get a
        ' number. The assignment raises TextChanged once more, and that second pass changes
        ' nothing.
        If IsDBNull(tx_CashID.Text) Then tx_CashID.Text = 0
        If tx_CashID.Text = "" Then tx_CashID.Text = 0

    End Sub

    ''' <summary>
    ''' Relabels the columns: the original pair in the base currency, the converted pair and the
    ''' balance in the selected currency. It then reloads so every row is converted again.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        _Column_OrgCurency_debit.HeaderText = "Debit (" + Class_center.BaseCurrencySymbol + ")"
        _Column_OrgCurency_credit.HeaderText = "Credit (" + Class_center.BaseCurrencySymbol + ")"

        _column_Debit.HeaderText = "Debit (" + ComboBox1.Text + ")"
        _column_Credit.HeaderText = "Credit (" + ComboBox1.Text + ")"
        _column_balance.HeaderText = "Balance (" + ComboBox1.Text + ")"
        Label_lastbalance.Text = "Final Balance: " + ComboBox1.Text

        ' When the display currency is the base currency, the converted pair is hidden and the
        ' description widens from 450 to 600.
        If ComboBox1.Text.Trim = Class_center.BaseCurrencySymbol Then
            DataGridView1.Columns(_column_Debit.Index).Visible = False
            DataGridView1.Columns(_column_Credit.Index).Visible = False
            _column_Description.Width = 600
        Else
            DataGridView1.Columns(_column_Debit.Index).Visible = True
            DataGridView1.Columns(_column_Credit.Index).Visible = True
            _column_Description.Width = 450
        End If
        If Convert.ToDouble(tx_CashID.Text) > 0 Then Call showstatement()
    End Sub

    Private Sub Button_S_Client_Click(sender As Object, e As EventArgs) Handles Button_S_Client.Click
        ' Old rows are cleared before the dialog opens, so the grid stays empty if nothing loads.
        Me.DataSet_journal.Clear()
        Form_buyer_list.CheckBox_selected.Checked = False
        Form_buyer_list.CheckBox_Customers.Checked = True
        Form_buyer_list.CheckBox_Vendors.Checked = True
        Form_buyer_list.Text = "Accounts list"
        Form_buyer_list.ShowDialog()
        ' The dialog reports a choice through its CheckBox_selected flag. It is cleared before
        ' ShowDialog so a stale choice is not read.
        If Form_buyer_list.CheckBox_selected.Checked Then

            Me.tx_CashID.Text = Form_buyer_list.tx_customerCode.Text
            Me.Tx_CashAccountName.Text = Form_buyer_list.tx_customerName.Text
        Else
            MessageBox.Show("Please select a client", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            Button_S_Client.Focus()
        End If
        ' Runs whether or not a client was picked, so after a cancel the previous account id, if
        ' above 0, is reloaded.
        If Convert.ToDouble(tx_CashID.Text) > 0 Then Call showstatement()
    End Sub

    Private Sub Button_S_chartofAccounts_Click(sender As Object, e As EventArgs) Handles Button_S_chartofAccounts.Click
        Me.DataSet_journal.Clear()

        Form_list_accounts.ShowDialog()
        ' Only a confirmed pick from the chart of accounts replaces the id and loads the
        ' statement.
        If Form_list_accounts.CheckBox_selected.Checked Then
            Me.tx_CashID.Text = Form_list_accounts.TextBox_accountID.Text
            Me.Tx_CashAccountName.Text = Form_list_accounts.TextBox_AccountName.Text
            If Convert.ToDouble(tx_CashID.Text) > 0 Then Call showstatement()
        End If

    End Sub

    Private Sub yw_ComboBox_from_SelectedIndexChanged(sender As Object, e As EventArgs) Handles yw_ComboBox_from.SelectedIndexChanged
        ' The rate for one unit of the from currency is shown only when both combos have a
        ' selection. During Load the target combo is still at -1 when the first combo is set, so
        ' this guard skips that moment.
        If (yw_ComboBox_from.SelectedIndex > -1) And (yw_ComboBox_toCurrency.SelectedIndex > -1) Then
            yw_rate.Text = Class_center.currencyRateToRate(yw_ComboBox_from.SelectedItem.ToString(), 1, yw_ComboBox_toCurrency.SelectedItem.ToString())
        End If
    End Sub

    Private Sub yw_ComboBox_toCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles yw_ComboBox_toCurrency.SelectedIndexChanged
        ' Same calculation as the from-currency handler, so either combo change refreshes the
        ' rate.
        If (yw_ComboBox_from.SelectedIndex > -1) And (yw_ComboBox_toCurrency.SelectedIndex > -1) Then
            yw_rate.Text = Class_center.currencyRateToRate(yw_ComboBox_from.SelectedItem.ToString(), 1, yw_ComboBox_toCurrency.SelectedItem.ToString())
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' The view column opens the saved voucher for invoice and purchase types; a header click
        ' (RowIndex -1) is ignored.
        If e.ColumnIndex = _column_seeVoucher.Index AndAlso e.RowIndex >= 0 Then
            Dim voucher2edit As Integer = DataGridView1.Rows(e.RowIndex).Cells(_column_VoucherID.Name).Value
            Dim voucher_type As Integer = DataGridView1.Rows(e.RowIndex).Cells(_column_vouchertype.Name).Value

            If voucher_type = Class_vouchers.VoucherType_invoice Then
                Class_invoices.Load_Saved_Purchase(voucher2edit)
            End If

            If voucher_type = Class_vouchers.VoucherType_purchase Then
                Class_invoices.Load_Saved_Purchase(voucher2edit)
            End If
        End If

        ' The print column opens the invoice report for voucher types 1 to 4, passing the voucher
        ' id and type through the report form's text boxes.
        If e.ColumnIndex = _column_PrintVoucher.Index Then
            If DataGridView1.Rows(e.RowIndex).Cells(_column_vouchertype.Name).Value = 1 Or DataGridView1.Rows(e.RowIndex).Cells(_column_vouchertype.Name).Value = 2 Or DataGridView1.Rows(e.RowIndex).Cells(_column_vouchertype.Name).Value = 3 Or DataGridView1.Rows(e.RowIndex).Cells(_column_vouchertype.Name).Value = 4 Then
                Form_report_invoice.Tx_invoiceID.Text = DataGridView1.Rows(e.RowIndex).Cells(_column_VoucherID.Name).Value
                Form_report_invoice.TextBox_voucherTypre.Text = DataGridView1.Rows(e.RowIndex).Cells(_column_vouchertype.Name).Value
                Form_report_invoice.ShowDialog()
            End If

        End If

        'delete
        If e.ColumnIndex = Column_delete.Index Then

            ' A delete needs two confirmations, each defaulting to No. Only a successful delete
            ' shows the message and reloads.
            Dim voucher2delete As Integer = DataGridView1.Rows(e.RowIndex).Cells(_column_VoucherID.Name).Value
            Dim vouchertype As Integer = DataGridView1.Rows(e.RowIndex).Cells(_column_vouchertype.Name).Value

            If MessageBox.Show("Are you sure to delete voucher No:" + voucher2delete.ToString, "Delete Vocuher !!", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If MessageBox.Show("Are you sure to delete voucher No:" + voucher2delete.ToString, "Delete Vocuher !!", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    If Class_vouchers.Delete_vouchers(voucher2delete) Then
                        MsgBox("Voucher No:" + voucher2delete.ToString + " has been deleted")
                        ' The statement of the current account is reloaded without the deleted
                        ' voucher.
                        If Convert.ToDouble(tx_CashID.Text) > 0 Then Call showstatement()
                    End If
                End If
            End If

        End If
    End Sub

    Private Sub ComboBox_buyers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_buyers.SelectedIndexChanged
        ' -1 means the name matched no account. On a match, the id is written to tx_CashID and the
        ' statement is loaded.
        If Class_center.NameWildToIDAccounts(ComboBox_buyers.Text.Trim) > -1 Then
            fromDater = CDate("01/01/1900")
            ToDater = CDate("01/01/3900")
            tx_CashID.Text = Class_center.NameWildToIDAccounts(ComboBox_buyers.Text.Trim)
            If Convert.ToDouble(tx_CashID.Text) > 0 Then Call showstatement()
        End If
    End Sub

    Private Sub Button_statement_Click(sender As Object, e As EventArgs) Handles Button_statement.Click
        ' Reloads using the current id and picker dates.
        If Convert.ToDouble(tx_CashID.Text) > 0 Then Call showstatement()
    End Sub
    ''' <summary>
    ''' Rejects a from date later than the to date. Equal dates are accepted and load a single day.
    ''' </summary>
    Public Sub datefilter()
        If DateTimePicker_from.Value > DateTimePicker_to.Value Then
            MsgBox("FROM Date should be before To Date !")
        Else
            fromDater = DateTimePicker_from.Value
            ToDater = DateTimePicker_to.Value
            Call showstatement()
        End If
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Call datefilter()

    End Sub

    Private Sub DateTimePicker_from_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker_from.ValueChanged
        ' Runs only once a statement is loaded and not while showstatement is rebuilding it.
        If Me.CheckBox_loaded.Checked Then Call datefilter()
    End Sub

    Private Sub DateTimePicker_to_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker_to.ValueChanged
        If Me.CheckBox_loaded.Checked Then Call datefilter()
    End Sub

    Private Sub tx_credit_total_TextChanged(sender As Object, e As EventArgs) Handles tx_credit_total.TextChanged

    End Sub
    ''' <summary>
    ''' Sums the converted Debit and Credit cells of every grid row. Each running total is kept in
    ''' its text box: every step adds the cell to the text's current number and reformats it to two
    ''' decimals.
    ''' </summary>
    Public Sub totaler()
        tx_debit_total.Text = 0
        tx_credit_total.Text = 0
        For i As Integer = 0 To DataGridView1.RowCount - 1
            If Not IsDBNull(DataGridView1.Rows(i).Cells(_column_Debit.Name).Value) Then tx_debit_total.Text = FormatNumber(tx_debit_total.Text + DataGridView1.Rows(i).Cells(_column_Debit.Name).Value, 2)
            If Not IsDBNull(DataGridView1.Rows(i).Cells(_column_Credit.Name).Value) Then
                tx_credit_total.Text = FormatNumber((tx_credit_total.Text + DataGridView1.Rows(i).Cells(_column_Credit.Name).Value), 2)
            End If
        Next

        tx_debit_total.Refresh()
        tx_credit_total.Refresh()
    End Sub

    Private Sub DataGridView1_RowLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.RowLeave
        ' Recomputes the totals whenever the current row changes, so edited cells show up in them.
        Call totaler()

    End Sub

    Private Sub DataGridView1_RowStateChanged(sender As Object, e As DataGridViewRowStateChangedEventArgs) Handles DataGridView1.RowStateChanged
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button_export.Click

        ' Sorts on the position numbers written by showstatement so the report keeps the
        ' statement's order.
        VoucherdtlsBindingSource.Sort = "sortno"

        Try
            Dim renderingExtensions As Microsoft.Reporting.WinForms.RenderingExtension() = Me.ReportViewer1.LocalReport.ListRenderingExtensions()
            Dim myExtension As Microsoft.Reporting.WinForms.RenderingExtension = Nothing
            ' Takes the renderer at a fixed position in the report's list and offers a .pdf file
            ' name. Any failure, such as a shorter list, is reported by the Catch.
            myExtension = renderingExtensions(3)

            If myExtension IsNot Nothing Then
                SaveFileDialog1.FileName = "SOA Of " + Class_center.AccountID2Name(CInt(tx_CashID.Text)) + ".pdf"
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Dim fileName As String = SaveFileDialog1.FileName
                    ' ExportDialog renders to the chosen file name. "Done!" appears only when the
                    ' dialog returns OK.
                    Dim result As DialogResult = ReportViewer1.ExportDialog(myExtension, "", fileName)

                    If result = Windows.Forms.DialogResult.OK Then MessageBox.Show("Done!")
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hides the report viewer; nothing here shows it again.
        Me.ReportViewer1.Visible = False
    End Sub

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button_export_xsl.Click
        Try
            Dim renderingExtensions As Microsoft.Reporting.WinForms.RenderingExtension() = Me.ReportViewer1.LocalReport.ListRenderingExtensions()
            Dim myExtension As Microsoft.Reporting.WinForms.RenderingExtension = Nothing
            ' Same flow as the PDF export, using another fixed renderer position and an .xls name.
            ' The sort on sortno is not applied first here.
            myExtension = renderingExtensions(1)

            If myExtension IsNot Nothing Then
                SaveFileDialog1.FileName = "SOA Of " + Class_center.AccountID2Name(CInt(tx_CashID.Text)) + ".xls"
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Dim fileName As String = SaveFileDialog1.FileName
                    Dim result As DialogResult = ReportViewer1.ExportDialog(myExtension, "", fileName)

                    If result = Windows.Forms.DialogResult.OK Then MessageBox.Show("Done!")
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button_AllDates_Click(sender As Object, e As EventArgs) Handles Button_AllDates.Click
        ' With a statement already loaded, each picker assignment also runs datefilter and
        ' showstatement before the explicit call. showstatement then narrows the pickers to the
        ' first and last voucher dates found.
        DateTimePicker_from.Value = CDate("01/01/1900")
        DateTimePicker_to.Value = CDate("01/01/3900")
        Call showstatement()


    End Sub
End Class
