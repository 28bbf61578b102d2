' Builds, totals, saves, lists and prints quotations on a Windows Forms form whose grid rows
' (item, quantity, price, discount) are bound through InvoicedetailsBindingSource. calculate_total
' turns the grid into row totals and a subtotal, then adds tax, extra and discount into the footer
' text boxes; Leave, TextChanged and currency handlers run it again after each edit. AddRow
' appends a row filled with defaults and enables posting. BT_post_Click checks the last row and
' the buyer, creates or updates the client, then deletes and rewrites the header, rows and voucher
' for the number in tx_voucherNo, and may print and reset the form. BT_list_Click and
' search_invoices load and filter saved quotations into DataGridView2.
Partial Public Class Form_qutation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes every row total and the footer from the grid. Running sums are kept as text and
    ''' parsed back, and the summary boxes end up currency-formatted, so they are reset to plain 0
    ''' before a pass.
    ''' </summary>
    Public Sub calculate_total()


        Tx_subTotal.Text = 0
        Tx_subTotal_digit.Text = 0
        Tx_Total.Text = 0

        For i As Integer = 0 To DataGridView1.Rows.Count - 1

            ' Sort numbers are rewritten as 1..n on every pass, so deleted rows leave no gaps.
            DataGridView1.Rows(i).Cells(Sortno_Column.Name).Value = i + 1

            ' A row needs both quantity and price, and a null discount counts as 0. Example: qty
            ' 3, price 12.50, discount 2 gives 3 × 12.50 − 2 = 35.50.
            If Not IsDBNull(DataGridView1.Rows(i).Cells(Qty_Column.Name).Value) And Not IsDBNull(DataGridView1.Rows(i).Cells(Price_Column.Name).Value) Then

                Dim subtotal As Decimal = 0
                subtotal = DataGridView1.Rows(i).Cells(Qty_Column.Name).Value * (DataGridView1.Rows(i).Cells(Price_Column.Name).Value) - IIf(IsDBNull(DataGridView1.Rows(i).Cells(Discount_Column.Name).Value), 0, DataGridView1.Rows(i).Cells(Discount_Column.Name).Value)
                DataGridView1.Rows(i).Cells(Total_Column.Name).Value = subtotal
            Else
                ' Incomplete rows get 0, so the Decimal.Parse below always has a number to add.
                DataGridView1.Rows(i).Cells(Total_Column.Name).Value = 0
            End If

            ' Decimal.Parse uses the current culture, which ComboBox1_SelectedIndexChanged can
            ' replace.
            Tx_subTotal.Text = Decimal.Parse(Tx_subTotal.Text) + Decimal.Parse(DataGridView1.Rows(i).Cells(Total_Column.Name).Value)


        Next

        ' Keeps an unformatted copy of the subtotal, because Tx_subTotal is passed through
        ' FormatCurrency at the end and tax is computed from this copy.
        Tx_subTotal_digit.Text = Tx_subTotal.Text

        tx_taxAmount.Text = 0
        ' An empty rate becomes 0. A rate of 0 is then replaced by the VAT value from
        ' Form_invoice_header, so entering 0 yields that default rate.
        If tx_taxAmountPercent.Text = "" Then
            tx_taxAmountPercent.Text = 0
        End If
        If CDbl(tx_taxAmountPercent.Text) = 0 Then
            tx_taxAmountPercent.Text = Decimal.Parse(Form_invoice_header.TextBox_sales_VAT_Amount.Text)
        End If

        ' The Decimal round trip normalises the text, e.g. "07" becomes "7".
        tx_taxAmountPercent.Text = Decimal.Parse(tx_taxAmountPercent.Text)
        tx_taxAmountPercent.Refresh()

        If CDbl(tx_taxAmountPercent.Text) > 0 Then

            ' Example: rate 9 on a subtotal of 200 gives 9 × 200 / 100 = 18.
            tx_taxAmount.Text = CDbl(tx_taxAmountPercent.Text) * CDbl(Tx_subTotal_digit.Text) / 100
        Else

            tx_taxAmount.Text = 0
        End If


        Tx_Total.Text = 0

        ' Only a positive subtotal produces a total and formatting. Otherwise Tx_Total stays 0 and
        ' the net-to-pay box keeps its earlier text.
        If CDbl(Tx_subTotal.Text) > 0 Then
            ' A blank extra or discount counts as 0. If extra, tax or discount does not parse, the
            ' exception is swallowed and the total stays 0.
            Try


                ' Example: subtotal 200 + extra 10 + tax 18 − discount 5 = 223.
                Tx_Total.Text = Decimal.Parse(Tx_subTotal.Text) + AmountOrZero(Tx_extra.Text) + Decimal.Parse(tx_taxAmount.Text) - AmountOrZero(tx_discount.Text)
            Catch ex As Exception

            End Try

            Tx_Total_net_to_pay.Text = Tx_Total.Text

            ' FormatCurrency uses the thread culture's currency symbol, which is set from
            ' ComboBox1.
            Tx_Total_net_to_pay.Text = FormatCurrency(Tx_Total_net_to_pay.Text)

            Tx_Total.Text = FormatCurrency(Tx_Total.Text)
            Tx_subTotal.Text = FormatCurrency(Tx_subTotal.Text)


        End If

    End Sub


    ''' <summary>
    ''' Appends a bound row and commits it. Every numeric cell gets a value, so calculate_total and
    ''' the post checks see numbers rather than DBNull. The grid row is reached through the binding
    ''' source's Position after MoveLast.
    ''' </summary>
    Public Sub AddRow()

        BT_post.Enabled = True
        InvoicedetailsBindingSource.AddNew()
        InvoicedetailsBindingSource.MoveLast()

        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Id_Column.Index).Value = 10
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(ItemID_Column.Index).Value = 0
        ' This sort number is provisional. calculate_total and sortRow renumber rows from 1.
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Sortno_Column.Index).Value = DataGridView1.Rows.Count + 1
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(ItemDescrption_Column.Index).Value = ""
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(StoreID_Column.Index).Value = 1
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Price_Column.Index).Value = 0
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Qty_Column.Index).Value = 0
        ' Mono's grid shows a new line twice when it is committed with list events on, so it is committed quietly.
        InvoicedetailsBindingSource.RaiseListChangedEvents = False
        InvoicedetailsBindingSource.EndEdit()
        InvoicedetailsBindingSource.RaiseListChangedEvents = True

        CheckBox1.Checked = True
    End Sub

    ''' <summary>
    ''' Maps each character that IsNumeric accepts to the code point 1728 higher, e.g. '7' (55)
    ''' becomes code point 1783. Other characters are copied unchanged, and an empty input returns
    ''' an empty string.
    ''' </summary>
    Function FarsiNumber(str As String) As String

        Dim s As String = ""
        Dim c As Char()

        c = str.ToCharArray
        For Each ch As Char In c

            If IsNumeric(ch) Then
                s &= ChrW(1728 + AscW(ch))
            Else
                s &= ch.ToString

            End If

        Next
        FarsiNumber = s



    End Function

    ''' <summary>
    ''' With two or more rows, renumbers them 1..n. With zero or one row, it adds a row through
    ''' AddRow instead and leaves the existing row's number as is.
    ''' </summary>
    Sub sortRow()
        If InvoicedetailsBindingSource.Count > 1 Then
            For i As Integer = 0 To InvoicedetailsBindingSource.Count - 1
                DataGridView1.Rows(i).Cells(Sortno_Column.Index).Value = i + 1
            Next
        Else
            AddRow()
        End If

    End Sub

    ''' <summary>
    ''' Walks backwards so that RemoveAt does not shift the rows still to be visited. OrElse stops
    ''' at a null item ID before any comparison with 0.
    ''' </summary>
    Sub RemoveBadRows()
        If DataGridView1.Rows.Count > 0 Then
            For i As Integer = DataGridView1.Rows.Count - 1 To 0 Step -1
                ' A row is removed when its item ID is null or 0, or when its price or quantity is
                ' 0.
                If (IsDBNull(DataGridView1.Rows(i).Cells(ItemID_Column.Index).Value) OrElse DataGridView1.Rows(i).Cells(ItemID_Column.Index).Value = 0 OrElse DataGridView1.Rows(i).Cells(Price_Column.Index).Value = 0 OrElse DataGridView1.Rows(i).Cells(Qty_Column.Index).Value = 0) Then
                    DataGridView1.Rows.RemoveAt(i)
                End If
            Next
        End If


    End Sub
    Private Sub BT_post_Click(sender As Object, e As EventArgs) Handles BT_post.Click

        ' The button is disabled against a second post and is enabled again by AddRow or when the
        ' save stops early.
        BT_post.Enabled = False
        ' Only the last row is checked here. Earlier rows with item ID 0 are skipped later in the
        ' save loop.
        InvoicedetailsBindingSource.MoveLast()

        ' Or does not short-circuit, so all four cells are read and compared.
        If DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(ItemID_Column.Index).Value = 0 Or DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(ItemDescrption_Column.Index).Value = "" Or
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Price_Column.Index).Value = 0 Or DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Qty_Column.Index).Value = 0 Then
            InvoicedetailsBindingSource.RemoveCurrent()
        End If



        ' If removing the last row left nothing, a fresh row is added, and AddRow enables the
        ' button again.
        If InvoicedetailsBindingSource.Count = 0 Then

            MsgBox("Minimum one item should be entered in Invoice")
            AddRow()
            Exit Sub
        End If

        ' A missing buyer and a zero total each get their own message. Both are reported before
        ' the post is abandoned.
        If tx_buyerID.Text = 0 Or Tx_Total.Text = 0 Then

            If tx_buyerID.Text = 0 Then
                MsgBox("Who is the buyer of this invoice?")
                tx_buyerID.SelectAll()
                tx_buyerID.Focus()

            End If

            If Tx_Total.Text = 0 Then
                MsgBox("Minimum one item should be entered in Invoice")

                DataGridView1.Focus()
            End If
            BT_post.Enabled = True
            Exit Sub
        End If

        ' -1 means no account has this name. The new client and account use the ID already in
        ' tx_buyerID, which the buyer handlers fill from LastIDforAccounts. A known name only
        ' updates phone and addresses.
        If Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim) = -1 Then 'new customer

            Class_clients.Save_CLient(11000, 1, 0, tx_buyerID.Text, ComboBox_buyers.Text.Trim, "", "", False, False, 0, "", Tx_Buyer_phone.Text, "", "", "", "", "", Tx_Buyer_address.Text, "", "", "", "", Tx_deliveryAddress.Text, "", Nothing, 0, "")
            Class_center.AddAccounts(tx_buyerID.Text, ComboBox_buyers.Text.Trim, 11000, 2, 1, "", Class_vouchers.Type_details_account_customer, False)

        Else ' old customer
            Class_clients.Update_Client_tel_mobile(tx_buyerID.Text, Tx_Buyer_phone.Text, Tx_Buyer_address.Text, Tx_deliveryAddress.Text)
        End If

        ' Deleting the header with this voucher number and type 3 first makes a re-save replace
        ' the stored quotation rather than duplicate it. The same type value 3 is used for the
        ' rows and the report.
        Class_invoices.DeleteInvoice_header(Integer.Parse(tx_voucherNo.Text), 3, 0)
        ' When PostNewInvoice returns False, rows and voucher are left alone and only the button
        ' is re-enabled.
        If Class_invoices.PostNewInvoice(Integer.Parse(tx_voucherNo.Text), tx_customer_name.Text, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), 3, DateTimePicker1.Value, "", tx_invoiceno.Text.ToString, "", tx_comments.Text.ToString, Integer.Parse(tx_buyerID.Text), Tx_deliveryAddress.Text, Val(tx_salesperson_id.Text), "", "", Decimal.Parse(tx_taxAmount.Text), AmountOrZero(Tx_extra.Text), AmountOrZero(tx_discount.Text), "", 0, 0, 0, "", "", 0, 0, "", "", "", 0, 0) Then
            ' The old rows are removed before the grid is written out, so rows deleted in the grid
            ' do not survive the save.
            Class_invoices.DeleteInvoice_rows(tx_voucherNo.Text, 3)

            'Save details


            For D As Integer = 0 To DataGridView1.Rows.Count - 1

                ' Rows with item ID 0 are skipped. D serves as both the row position and the sort
                ' value passed to PostNewInvoice_rows.
                Dim itemID As Integer = DataGridView1.Rows(D).Cells(ItemID_Column.Name).Value
                If itemID = 0 Then
                    Continue For
                End If

                Dim qty As Decimal = DataGridView1.Rows(D).Cells(Qty_Column.Name).Value
                Dim price As Decimal = DataGridView1.Rows(D).Cells(Price_Column.Name).Value

                ' The stored item text is built from the name, brand, model and description
                ' lookups, joined by single spaces.
                Dim itemName As String = Class_center.ItemID_to_name(itemID) & " " & Class_center.ItemID_to_brand(itemID) & " " & Class_center.ItemID_to_model(itemID) & " " & Class_center.ItemID_to_description(itemID)

                ' A DBNull serial or comment becomes an empty string through ToString.
                Dim serialno As String = DataGridView1.Rows(D).Cells(SerialnoDataGridViewTextBoxColumn.Name).Value.ToString
                Dim comment As String = DataGridView1.Rows(D).Cells(Description_Column.Name).Value.ToString
                ' A null year is written back into the cell as 0, so the Integer conversion below
                ' succeeds.
                If IsDBNull(DataGridView1.Rows(D).Cells(itemyear_column.Name).Value) Then
                    DataGridView1.Rows(D).Cells(itemyear_column.Name).Value = 0
                End If
                Dim itemyear As Integer = DataGridView1.Rows(D).Cells(itemyear_column.Name).Value

                Class_invoices.PostNewInvoice_rows(DateTimePicker1.Value, tx_voucherNo.Text, 3, tx_voucherNo.Text, D, itemID, qty, price, itemName, serialno, itemyear, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), "", comment, 0, False, D,
                    Date.MinValue, Date.MinValue, 0, 1, Nothing)
            Next


            ' The voucher header follows the same delete-then-insert pattern as the invoice, and
            ' receives the value from LastIDforQuotation.
            Class_vouchers.Delete_vouchers(tx_voucherNo.Text)
            Dim Lastquo As Integer = Class_center.LastIDforQuotation()
            Dim user As Integer = 0

            Class_vouchers.insertvouchersHeader(tx_voucherNo.Text, tx_voucherNo.Text, tx_invoiceno.Text, False, DateTimePicker1.Value.Date,
        Now.Date, Class_users.Talvovio_userid, tx_comments.Text,
        Class_vouchers.VoucherType_Quotation, 1, 1, 1,
        "", 0, 0, 0, 0, 0, 0, Lastquo, 0, 0)

            ' Printing runs before the reset by Bt_new_Click, so the report still reads the
            ' voucher number from tx_voucherNo.
            If CheckBox_printAfterSave.Checked = True Then

                BT_Print_Click(e, e)
                MsgBox("The Quotation has been saved")

                Bt_new_Click(sender, e)

            Else
                MsgBox("The Quotation has been saved")
                Bt_new_Click(sender, e)


            End If
        Else
            BT_post.Enabled = True
        End If



    End Sub

    ''' <summary>
    ''' The connection string is reapplied on each call, so the list comes from whatever database
    ''' ActiveDBConnection currently names.
    ''' </summary>
    Private Sub BT_list_Click(sender As Object, e As EventArgs) Handles BT_list.Click


        Invoice_headerTableAdapter.Connection.Close()
        Invoice_headerTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Invoice_headerTableAdapter.Connection.Open()
        DataSet_invoice.Clear()

        Invoice_headerTableAdapter.ClearBeforeFill = True
        Invoice_headerTableAdapter.FillByQuotation(DataSet_invoice.Invoice_header)
        Invoice_headerTableAdapter.Connection.Close()

        ' With the list sorted by date, row 0 holds the earliest quotation and the last row the
        ' latest, and these set the search date range.
        InvoiceheaderBindingSource.Sort = "date"
        DataGridView2.Refresh()
        Dim totalRows As Integer = DataGridView2.Rows.Count
        If totalRows > 0 Then
            GroupBox_list.BringToFront()
            GroupBox_list.Left = 0
            GroupBox_list.Top = 0
            GroupBox_list.Visible = True
            If totalRows = 1 Then
                DateTimePicker_fromSearch.Value = DataGridView2.Rows(0).Cells(Date_Column_invoice_lists.Name).Value
                DateTimePicker_ToSearch.Value = DataGridView2.Rows(0).Cells(Date_Column_invoice_lists.Name).Value

            Else
                DateTimePicker_fromSearch.Value = DataGridView2.Rows(0).Cells(Date_Column_invoice_lists.Name).Value
                DateTimePicker_ToSearch.Value = DataGridView2.Rows(totalRows - 1).Cells(Date_Column_invoice_lists.Name).Value
            End If
            DataGridView2.Visible = True
            DataGridView2.Focus()
        Else
            MsgBox("There is no saved Quotation !")
        End If

    End Sub

    ''' <summary>
    ''' Printing needs at least one installed printer and a saved quotation with this voucher
    ''' number. Without a printer, print-after-save is switched off.
    ''' </summary>
    Private Sub BT_Print_Click(sender As Object, e As EventArgs) Handles BT_Print.Click
        If System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count = 0 Then
            CheckBox_printAfterSave.Checked = False
            MessageBox.Show("There is no pritner is ready or installed!")

        Else

            If Class_center.invID2Exits(tx_voucherNo.Text) = False Then
                MessageBox.Show("There is no quotation saved with this voucher number")
            Else
                Form_report_invoice.Tx_invoiceID.Text = tx_voucherNo.Text
                ' The report form gets the voucher number and the type value 3 that the save uses.
                Form_report_invoice.TextBox_voucherTypre.Text = 3
                Form_report_invoice.ShowDialog()
            End If
        End If
    End Sub

    ''' <summary>
    ''' A known name fills the ID and contact fields. A blank name sets ID 0. An unknown name takes
    ''' the next account ID, which BT_post_Click later uses to create the client.
    ''' </summary>
    Private Sub Tx_BuyerName_TextChanged(sender As Object, e As EventArgs)


        If Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim) > -1 Then
            tx_buyerID.Text = Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim)
            Tx_Buyer_phone.Text = Class_clients.AccountID_to_tel(tx_buyerID.Text)
            Tx_Buyer_address.Text = Class_clients.AccountID_to_address(tx_buyerID.Text)
            Tx_deliveryAddress.Text = Class_clients.AccountID_to_DeliveryAddress(tx_buyerID.Text)
        Else
            If ComboBox_buyers.Text.Trim.Trim.Length = 0 Then
                tx_buyerID.Text = 0
            Else
                tx_buyerID.Text = Class_center.LastIDforAccounts()
            End If

        End If

    End Sub

    ''' <summary>
    ''' The Enter handlers form a chain: invoice number → date → comments → buyer ID, and delivery
    ''' address → grid.
    ''' </summary>
    Private Sub DateTimePicker1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DateTimePicker1.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            tx_comments.Focus()
        End If
    End Sub

    Private Sub Tx_deliveryAddress_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tx_deliveryAddress.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            DataGridView1.Focus()
        End If
    End Sub

    Private Sub tx_invoiceno_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_invoiceno.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            DateTimePicker1.Focus()
        End If
    End Sub

    Private Sub tx_comments_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_comments.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            tx_buyerID.Focus()
        End If
    End Sub

    Private Sub Tx_Buyer_phone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tx_Buyer_phone.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            ' Moves to the next control in tab order, wrapping to the first after the last.
            Me.SelectNextControl(sender, True, True, True, True)
        End If
    End Sub

    Private Sub Tx_Buyer_address_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tx_Buyer_address.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            Me.SelectNextControl(sender, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Leaving any of these footer boxes recalculates, so edits typed into them are folded into the
    ''' total.
    ''' </summary>
    Private Sub Tx_subTotal_Leave(sender As Object, e As EventArgs) Handles Tx_subTotal.Leave
        calculate_total()
    End Sub

    Private Sub Tx_extra_Leave(sender As Object, e As EventArgs) Handles Tx_extra.Leave
        calculate_total()
    End Sub

    Private Sub tx_discount_Leave(sender As Object, e As EventArgs) Handles tx_discount.Leave
        calculate_total()

    End Sub

    Private Sub tx_taxAmount_Leave(sender As Object, e As EventArgs) Handles tx_taxAmount.Leave
        calculate_total()

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        GroupBox_list.Visible = False
    End Sub

    ''' <summary>
    ''' The current culture is cloned so its currency symbol can be changed. Setting both thread
    ''' cultures makes the FormatCurrency calls in calculate_total show the chosen symbol.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        Label_selectedCurrency.Text = "Selected currency for this invoice is: " & ComboBox1.SelectedItem.ToString.Trim
        Dim ci As Globalization.CultureInfo = System.Globalization.CultureInfo.CurrentCulture.Clone()
        ci.NumberFormat.CurrencySymbol = ComboBox1.SelectedItem.ToString.Trim
        Threading.Thread.CurrentThread.CurrentCulture = ci
        Threading.Thread.CurrentThread.CurrentUICulture = ci
        calculate_total()
    End Sub

    ''' <summary>
    ''' A new row is allowed only when the last row has both a total and an item ID. Total is filled
    ''' only by calculate_total, so a freshly added row blocks another until a recalculation has
    ''' run.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        If DataGridView1.Rows.Count > 0 Then
            Dim i As Integer = DataGridView1.Rows.Count - 1
            If Not IsDBNull(DataGridView1.Rows(i).Cells(Total_Column.Name).Value) And Not IsDBNull(DataGridView1.Rows(i).Cells(ItemID_Column.Index).Value) Then
                AddRow()

            Else
                MsgBox("To add new row, Please complete last row")
                DataGridView1.Focus()
            End If
        Else
            AddRow()
        End If

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' A value the item-ID column cannot accept is replaced by 0 and the exception is suppressed.
    ''' Errors in other columns take the grid's default handling.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        If e.ColumnIndex = ItemID_Column.Index Then
            DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 0
            e.ThrowException = False
        End If
    End Sub

    ''' <summary>
    ''' For a known buyer, the contact fields are filled and the cursor is moved to the first row's
    ''' item cell. The empty Catch covers a grid with no rows.
    ''' </summary>
    Private Sub ComboBox_buyers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_buyers.SelectedIndexChanged
        If Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim) > -1 Then
            tx_buyerID.Text = Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim)
            Tx_Buyer_phone.Text = Class_clients.AccountID_to_phone_(tx_buyerID.Text)
            Tx_Buyer_address.Text = Class_clients.AccountID_to_address(tx_buyerID.Text)
            Tx_deliveryAddress.Text = Class_clients.AccountID_to_DeliveryAddress(tx_buyerID.Text)
            Try
                DataGridView1.CurrentCell = Me.DataGridView1.Rows(0).Cells(ItemID_Column.Name)

            Catch ex As Exception

            End Try
            DataGridView1.Focus()
        End If


    End Sub

    ''' <summary>
    ''' Enter has three outcomes: a known name fills the contact fields, a blank name opens the
    ''' buyer picker, and an unknown name creates the client and account immediately.
    ''' </summary>
    Private Sub ComboBox_buyers_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox_buyers.KeyDown
        If e.KeyCode = Keys.Enter Then

            If Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim) > -1 Then
                tx_buyerID.Text = Class_center.NameToIDAccounts(ComboBox_buyers.Text.Trim)
                Tx_Buyer_phone.Text = Class_clients.AccountID_to_phone_(tx_buyerID.Text)
                Tx_Buyer_address.Text = Class_clients.AccountID_to_address(tx_buyerID.Text)
                Tx_deliveryAddress.Text = Class_clients.AccountID_to_DeliveryAddress(tx_buyerID.Text)
            Else
                If ComboBox_buyers.Text.Trim.Length = 0 Then
                    tx_buyerID.Text = 0
                    ' CheckBox_selected serves as the picker's result flag. It is cleared before
                    ' the dialog opens, so it is checked afterwards only if a client was chosen.
                    Form_buyer_list.CheckBox_selected.Checked = False
                    Form_buyer_list.CheckBox_Customers.Checked = True
                    Form_buyer_list.ShowDialog()
                    If Form_buyer_list.CheckBox_selected.Checked Then
                        tx_buyerID.Text = Form_buyer_list.tx_customerCode.Text
                        ComboBox_buyers.Text = Form_buyer_list.tx_customerName.Text
                        AddRow()
                        Me.SelectNextControl(sender, True, True, True, True)
                    Else
                        MessageBox.Show("Please select a client", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
                        ComboBox_buyers.Focus()
                        ' Leaving here skips the final move of focus to the phone box.
                        Exit Sub
                    End If
                Else

                    ' The new client gets the next account ID, the same one that BT_post_Click
                    ' would otherwise create.
                    tx_buyerID.Text = Class_center.LastIDforAccounts()
                    Class_clients.Save_CLient(11000, 1, 0, tx_buyerID.Text, ComboBox_buyers.Text.Trim, "", "", False, False, 0, "", Tx_Buyer_phone.Text, "", "", "", "", "", Tx_Buyer_address.Text, "", "", "", "", Tx_deliveryAddress.Text, "", Nothing, 0, "")

                    Class_center.AddAccounts(tx_buyerID.Text, ComboBox_buyers.Text.Trim, 11000, 2, 1, "", Class_vouchers.Type_details_account_customer, False)
                End If

            End If
            Tx_Buyer_phone.Focus()

        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' calculate_total reads this dialog's VAT box as its default tax rate.
        Form_invoice_header.ShowDialog()
    End Sub

    Private Sub tx_taxAmountPercent_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_taxAmountPercent.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            calculate_total()

        End If
    End Sub

    Private Sub tx_taxAmountPercent_TextChanged(sender As Object, e As EventArgs) Handles tx_taxAmountPercent.TextChanged

    End Sub

    ''' <summary>
    ''' Recalculates on every keystroke. A blank box counts as 0, and unparseable text is swallowed
    ''' by calculate_total.
    ''' </summary>
    Private Sub tx_discount_TextChanged(sender As Object, e As EventArgs) Handles tx_discount.TextChanged
        calculate_total()

    End Sub

    Private Sub Tx_extra_TextChanged(sender As Object, e As EventArgs) Handles Tx_extra.TextChanged
        calculate_total()
        ' When the text changes while the box lacks focus, for example when it is set from code,
        ' focus moves to the buyer combo.
        If Not Tx_extra.Focused Then ComboBox_buyers.Focus()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        RemoveBadRows()
    End Sub

    Private Sub Button_search_Click(sender As Object, e As EventArgs) Handles Button_search.Click
        search_invoices()
        DataGridView2.Focus()

    End Sub


    Private Sub TX_search_invoice_no_TextChanged(sender As Object, e As EventArgs) Handles TX_search_invoice_no.TextChanged
        search_invoices()

    End Sub


    ''' <summary>
    ''' The filter applies to InvoiceheaderBindingSource, so DataGridView2 shows only matches. An
    ''' empty search becomes '%%' and matches every row.
    ''' </summary>
    Sub search_invoices()

        ' Single quotes are doubled and brackets and wildcards are bracketed, as the DataView
        ' filter syntax requires. The text matches anywhere in the invoice number.
        InvoiceheaderBindingSource.Filter = "invno like '%" + EscapeLike(TX_search_invoice_no.Text.ToString.Trim) + "%'"

    End Sub

    ''' <summary>
    ''' Blank or whitespace-only text gives 0. Anything else goes to Decimal.Parse under the current
    ''' culture and throws if it is not a number, leaving the caller to decide what happens.
    ''' </summary>
    Private Function AmountOrZero(text As String) As Decimal
        If text.Trim = "" Then
            Return 0
        End If
        Return Decimal.Parse(text)
    End Function
End Class
