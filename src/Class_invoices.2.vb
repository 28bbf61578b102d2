Imports System.Data.SqlClient

Partial Public Class Class_invoices

    ''' <summary>
    ''' Opens invoice _invid (a voucher of the statement of account) in its form: a sales invoice
    ''' through Form_sales.Load_Saved_sales, a purchase in Form_purchase_new01 with its header and
    ''' rows, marked as an update so saving it again keeps its purchase id. The form is shown first,
    ''' so that its Load does not clear what is filled in.
    ''' </summary>
    Public Shared Sub Load_Saved_Purchase(ByVal _invid As Integer)
        ' The header fields are held in locals so that the connection can be closed before any
        ' form is shown or filled.
        Dim _type, _clientID, _salespersonID, _cashAccountID, _currencyID As Integer
        Dim _invno, _porder, _description, _deliveryAddress As String
        Dim _date As Date
        Dim _tax, _extra, _discount, _cash, _cheque, _atm As Decimal
        Dim _command As New SqlCommand
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' The id must belong to a purchase or a sales invoice that is not deleted. A quotation
            ' or sales return with the same id is not matched and gets the message below.
            .CommandText = "select [type], invno, porder, description, [date], clientID, deliveryAddress, SalesPersonID, TaxAmount, ExtraAmount, DiscountAmount, CashAmountt, CheckAmountt, ATMAmountt, cashAccountID, CurrencyID " _
                & "from Invoice_header where id = @id and ([type] = @purchase or [type] = @invoice) and deleted = 0"
            .Parameters.AddWithValue("@id", _invid)
            .Parameters.AddWithValue("@purchase", Class_vouchers.VoucherType_purchase)
            .Parameters.AddWithValue("@invoice", Class_vouchers.VoucherType_invoice)
            Dim r As SqlDataReader = .ExecuteReader()
            ' With no matching header, nothing is opened and the user is told so.
            If Not r.Read() Then
                r.Close()
                _conn22.Close()
                MsgBox("There is no invoice saved with this voucher number")
                Exit Sub
            End If
            ' NULL columns fall back to 0, or to Today for the date. Text columns use ToString,
            ' which gives "" for NULL.
            _type = If(IsDBNull(r("type")), 0, r("type"))
            _invno = r("invno").ToString
            _porder = r("porder").ToString
            _description = r("description").ToString
            _date = If(IsDBNull(r("date")), Today, r("date"))
            _clientID = If(IsDBNull(r("clientID")), 0, r("clientID"))
            _deliveryAddress = r("deliveryAddress").ToString
            _salespersonID = If(IsDBNull(r("SalesPersonID")), 0, r("SalesPersonID"))
            _tax = If(IsDBNull(r("TaxAmount")), 0, r("TaxAmount"))
            _extra = If(IsDBNull(r("ExtraAmount")), 0, r("ExtraAmount"))
            _discount = If(IsDBNull(r("DiscountAmount")), 0, r("DiscountAmount"))
            _cash = If(IsDBNull(r("CashAmountt")), 0, r("CashAmountt"))
            _cheque = If(IsDBNull(r("CheckAmountt")), 0, r("CheckAmountt"))
            _atm = If(IsDBNull(r("ATMAmountt")), 0, r("ATMAmountt"))
            _cashAccountID = If(IsDBNull(r("cashAccountID")), 0, r("cashAccountID"))
            _currencyID = If(IsDBNull(r("CurrencyID")), 0, r("CurrencyID"))
            r.Close()
        End With
        _conn22.Close()

        ' A sales invoice is handed to Form_sales, which loads it by id itself. In that case the
        ' header read here only decides which form opens.
        If _type = Class_vouchers.VoucherType_invoice Then
            Form_sales.Show()
            Form_sales.Load_Saved_sales(_invid)
            Exit Sub
        End If

        Form_purchase_new01.Show()
        With Form_purchase_new01
            .GroupBox_list.Visible = False
            .CheckBox_update.Checked = True
            ' Numbers reach the Text properties through implicit conversion to string, so a tax of
            ' 12.50 shows as "12.50".
            .tx_voucherNo.Text = _invid
            .tx_invoiceno.Text = _invno
            .Tx_purchaseOrderNo.Text = _porder
            .tx_comments.Text = _description
            .DateTimePicker1.Value = _date
            ' clientID is an account id. The name comes from accounts, while the phone and address
            ' come from the clients row of that account, which are "" when no client matches.
            .ComboBox_buyers.Text = Class_center.IDtoaccName(_clientID)
            .tx_buyerID.Text = _clientID
            .Tx_Buyer_phone.Text = Class_clients.AccountID_to_tel(_clientID)
            .Tx_Buyer_address.Text = Class_clients.AccountID_to_address(_clientID)
            .Tx_deliveryAddress.Text = _deliveryAddress
            .tx_salesperson_id.Text = _salespersonID
            .tx_taxAmount.Text = _tax
            .Tx_extra.Text = _extra
            .tx_discount.Text = _discount
            .tx_cash_payment.Text = _cash
            .tx_cheque_payment.Text = _cheque
            .tx_ATM_payment.Text = _atm
            ' A cash account id of 0, which includes NULL, leaves tx_CashID with whatever the form
            ' already holds.
            If _cashAccountID > 0 Then .tx_CashID.Text = _cashAccountID
            .ComboBox1.Text = Class_center.id2CurrencySymbol(_currencyID)
            ' The adapter's connection is closed and pointed at the active database before
            ' filling, so the rows come from the same database as the header.
            .Invoice_detailsTableAdapter.Connection.Close()
            .Invoice_detailsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
            .Invoice_detailsTableAdapter.Connection.Open()
            ' ClearBeforeFill drops the rows of any voucher loaded earlier, so the grid holds only
            ' this purchase's rows.
            .Invoice_detailsTableAdapter.ClearBeforeFill = True
            ' The rows are filled by invoice id with the purchase type fixed, so rows of a sales
            ' invoice with the same id are not loaded here.
            .Invoice_detailsTableAdapter.FillByVoucherType(.DataSet_invoice.invoice_details, _invid, Class_vouchers.VoucherType_purchase)
            .Invoice_detailsTableAdapter.Connection.Close()
            .DataGridView1.Refresh()
        End With
    End Sub
End Class
