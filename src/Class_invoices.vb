Imports System.Data.SqlClient

''' <summary>
''' Invoice headers and rows (Invoice_header, invoice_details) of purchases, sales invoices,
''' quotations and sales returns, told apart by their type (Class_vouchers.VoucherType_*), and the
''' price codes (pricecodes) and item prices the purchase and sales forms keep. The header id, the
''' rows' id and invoiceID and the voucher number are one number. The forms and the DataSet_invoice
''' queries read only rows with deleted = 0, so rows are written with deleted = 0 and a delete sets
''' deleted = 1.
''' </summary>
Partial Public Class Class_invoices

    ''' <summary>
    ''' Inserts the header of invoice _id of type _type. _tokenIDinSave is kept with it; the
    ''' Total is the sum of the rows before tax, extra and discount.
    ''' </summary>
    Public Shared Function PostNewInvoice(ByVal _id As Integer, ByVal _customer_name As String, ByVal _CurrencyID As Integer, ByVal _type As Integer, _
                                          ByVal _date As Date, ByVal _fdate As String, ByVal _invno As String, ByVal _refno As String, _
                                          ByVal _description As String, ByVal _clientID As Integer, ByVal _deliveryAddress As String, ByVal _SalesPersonID As Integer, _
                                          ByVal _BillingAddress As String, ByVal _clientName As String, ByVal _TaxAmount As Decimal, ByVal _ExtraAmount As Decimal, _
                                          ByVal _DiscountAmount As Decimal, ByVal _porder As String, ByVal _CashAmountt As Decimal, ByVal _CheckAmountt As Decimal, _
                                          ByVal _ATMAmountt As Decimal, ByVal _PosCardType As String, ByVal _POSCardName As String, ByVal _posID As Integer, _
                                          ByVal _cashAccountID As Integer, ByVal _BankOfCheque As String, ByVal _BankAccOfCheque As String, ByVal _SnOFCheque As String, _
                                          ByVal _tokenIDinSave As Integer, ByVal _Total As Decimal) As Boolean
        ' Like every method here, this opens its own connection from
        ' Class_center.ActiveDBConnection and closes it before returning, with no transaction
        ' spanning calls.
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' deleted is written as the literal 0, so the new header is at once visible to the
            ' forms and queries.
            .CommandText = "insert into Invoice_header ([id], [customer_name], [CurrencyID], [type], [date], [fdate], [invno], [refno], [description], [clientID], [deliveryAddress], [SalesPersonID], [BillingAddress], [clientName], [TaxAmount], [ExtraAmount], [DiscountAmount], [porder], [CashAmountt], [CheckAmountt], [ATMAmountt], [PosCardType], [POSCardName], [posID], [cashAccountID], [BankOfCheque], [BankAccOfCheque], [SnOFCheque], [tokenIDinSave], [Total], [deleted]) " _
                & "values (@id, @customer_name, @CurrencyID, @type, @date, @fdate, @invno, @refno, @description, @clientID, @deliveryAddress, @SalesPersonID, @BillingAddress, @clientName, @TaxAmount, @ExtraAmount, @DiscountAmount, @porder, @CashAmountt, @CheckAmountt, @ATMAmountt, @PosCardType, @POSCardName, @posID, @cashAccountID, @BankOfCheque, @BankAccOfCheque, @SnOFCheque, @tokenIDinSave, @Total, 0)"
            ' The header id is the caller's voucher number and is not generated here. The same
            ' number goes into the rows' invoiceID.
            .Parameters.AddWithValue("@id", _id)
            .Parameters.AddWithValue("@customer_name", If(_customer_name, ""))
            .Parameters.AddWithValue("@CurrencyID", _CurrencyID)
            .Parameters.AddWithValue("@type", _type)
            ' @date is typed as SqlDbType.Date, so any time of day on _date is dropped. _fdate is
            ' separate text stored as given.
            .Parameters.Add("@date", SqlDbType.Date).Value = _date
            .Parameters.AddWithValue("@fdate", If(_fdate, ""))
            .Parameters.AddWithValue("@invno", If(_invno, ""))
            .Parameters.AddWithValue("@refno", If(_refno, ""))
            .Parameters.AddWithValue("@description", If(_description, ""))
            .Parameters.AddWithValue("@clientID", _clientID)
            .Parameters.AddWithValue("@deliveryAddress", If(_deliveryAddress, ""))
            .Parameters.AddWithValue("@SalesPersonID", _SalesPersonID)
            .Parameters.AddWithValue("@BillingAddress", If(_BillingAddress, ""))
            .Parameters.AddWithValue("@clientName", If(_clientName, ""))
            .Parameters.AddWithValue("@TaxAmount", _TaxAmount)
            .Parameters.AddWithValue("@ExtraAmount", _ExtraAmount)
            .Parameters.AddWithValue("@DiscountAmount", _DiscountAmount)
            .Parameters.AddWithValue("@porder", If(_porder, ""))
            .Parameters.AddWithValue("@CashAmountt", _CashAmountt)
            .Parameters.AddWithValue("@CheckAmountt", _CheckAmountt)
            .Parameters.AddWithValue("@ATMAmountt", _ATMAmountt)
            .Parameters.AddWithValue("@PosCardType", If(_PosCardType, ""))
            .Parameters.AddWithValue("@POSCardName", If(_POSCardName, ""))
            .Parameters.AddWithValue("@posID", _posID)
            .Parameters.AddWithValue("@cashAccountID", _cashAccountID)
            .Parameters.AddWithValue("@BankOfCheque", If(_BankOfCheque, ""))
            .Parameters.AddWithValue("@BankAccOfCheque", If(_BankAccOfCheque, ""))
            .Parameters.AddWithValue("@SnOFCheque", If(_SnOFCheque, ""))
            .Parameters.AddWithValue("@tokenIDinSave", _tokenIDinSave)
            ' _Total is stored as passed, not computed here. Example: row totals of 20 and 5 with
            ' a tax of 3 should pass 25, not 28.
            .Parameters.AddWithValue("@Total", _Total)
            ' True when the header row was inserted. An error such as a duplicate key raises an
            ' exception rather than returning False.
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>
    ''' Inserts one row of invoice _invoiceID of type _vtype. _itemDescrption is the item's full name,
    ''' _description the text of the row's description cell, _imei01 its IMEI. Total is qty x price.
    ''' _SFromDate/_SToDate are the service period of the row.
    ''' </summary>
    Public Shared Function PostNewInvoice_rows(ByVal _eDate As Date, ByVal _id As Integer, ByVal _vtype As Integer, ByVal _invoiceID As Integer, _
                                               ByVal _sortno As Integer, ByVal _itemID As Integer, ByVal _qty As Decimal, ByVal _price As Decimal, _
                                               ByVal _itemDescrption As String, ByVal _serialno As String, ByVal _itemyear As Integer, ByVal _currencyID As Integer, _
                                               ByVal _imei01 As String, ByVal _description As String, ByVal _pricecode As Integer, ByVal _shand As Boolean, _
                                               ByVal _ssort As Integer, ByVal _SFromDate As Date, ByVal _SToDate As Date, ByVal _SoldOutNo As Integer, _
                                               ByVal _StoreID As Integer, ByVal _image1 As Image) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' sold and deleted are written as literal 0 for every new row.
            .CommandText = "insert into invoice_details ([id], [eDate], [vtype], [invoiceID], [sortno], [itemID], [qty], [price], [Total], [itemDescrption], [serialno], [itemyear], [currencyID], [imei01], [description], [pricecode], [shand], [ssort], [SFromDate], [SToDate], [SoldOutNo], [StoreID], [image1], [sold], [deleted]) " _
                & "values (@id, @eDate, @vtype, @invoiceID, @sortno, @itemID, @qty, @price, @Total, @itemDescrption, @serialno, @itemyear, @currencyID, @imei01, @description, @pricecode, @shand, @ssort, @SFromDate, @SToDate, @SoldOutNo, @StoreID, @image1, 0, 0)"
            .Parameters.AddWithValue("@id", _id)
            ' eDate, SFromDate and SToDate are sent as SqlDbType.Date, so their time parts are
            ' dropped and all three are always written.
            .Parameters.Add("@eDate", SqlDbType.Date).Value = _eDate
            .Parameters.AddWithValue("@vtype", _vtype)
            .Parameters.AddWithValue("@invoiceID", _invoiceID)
            .Parameters.AddWithValue("@sortno", _sortno)
            .Parameters.AddWithValue("@itemID", _itemID)
            .Parameters.AddWithValue("@qty", _qty)
            .Parameters.AddWithValue("@price", _price)
            ' Total is computed here rather than taken from the caller. Example: qty 2.5 at price
            ' 4.00 stores 10.
            .Parameters.AddWithValue("@Total", _qty * _price)
            .Parameters.AddWithValue("@itemDescrption", If(_itemDescrption, ""))
            .Parameters.AddWithValue("@serialno", If(_serialno, ""))
            .Parameters.AddWithValue("@itemyear", _itemyear)
            .Parameters.AddWithValue("@currencyID", _currencyID)
            .Parameters.AddWithValue("@imei01", If(_imei01, ""))
            .Parameters.AddWithValue("@description", If(_description, ""))
            .Parameters.AddWithValue("@pricecode", _pricecode)
            .Parameters.AddWithValue("@shand", _shand)
            .Parameters.AddWithValue("@ssort", _ssort)
            .Parameters.Add("@SFromDate", SqlDbType.Date).Value = _SFromDate
            .Parameters.Add("@SToDate", SqlDbType.Date).Value = _SToDate
            .Parameters.AddWithValue("@SoldOutNo", _SoldOutNo)
            .Parameters.AddWithValue("@StoreID", _StoreID)
            ' A missing image is stored as NULL. Otherwise ImageConverter turns it into its
            ' encoded bytes.
            If _image1 Is Nothing Then
                .Parameters.Add("@image1", SqlDbType.Image).Value = DBNull.Value
            Else
                Dim myConverter22 As New ImageConverter
                .Parameters.Add("@image1", SqlDbType.Image).Value = myConverter22.ConvertTo(_image1, GetType(Byte()))
            End If
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>
    ''' Marks the undeleted header of invoice _id of type _type deleted and keeps _tokenIDinSave
    ''' with it, so Class_center.Recover_Invoice_header(_id, _type, _tokenIDinSave) can bring it
    ''' back when the new header fails to post.
    ''' </summary>
    Public Shared Function DeleteInvoice_header(ByVal _id As Integer, ByVal _type As Integer, ByVal _tokenIDinSave As Integer) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' Only a header that is not yet deleted matches, so a second call for the same id and
            ' type returns False. deldate is set to today, and tokenIDinSave is overwritten with
            ' the given token.
            .CommandText = "update Invoice_header set deleted = 1, deldate = @deldate, tokenIDinSave = @tokenIDinSave where id = @id and [type] = @type and deleted = 0"
            .Parameters.Add("@deldate", SqlDbType.Date).Value = Today
            .Parameters.AddWithValue("@tokenIDinSave", _tokenIDinSave)
            .Parameters.AddWithValue("@id", _id)
            .Parameters.AddWithValue("@type", _type)
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>Marks the undeleted rows of invoice _invoiceID of type _vtype deleted.</summary>
    Public Shared Function DeleteInvoice_rows(ByVal _invoiceID As Integer, ByVal _vtype As Integer) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' Rows of other types that share this invoiceID are untouched. The result is False
            ' when there were no undeleted rows, for example an invoice saved without rows.
            .CommandText = "update invoice_details set deleted = 1, deldate = @deldate where invoiceID = @invoiceID and vtype = @vtype and deleted = 0"
            .Parameters.Add("@deldate", SqlDbType.Date).Value = Today
            .Parameters.AddWithValue("@invoiceID", _invoiceID)
            .Parameters.AddWithValue("@vtype", _vtype)
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>Keeps _price as the item's last sales price (items.LastSalesPrice).</summary>
    Public Shared Function LastSalesofItem(ByVal _itemID As Integer, ByVal _price As Decimal) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' The stored price is replaced with no comparison to the old one. The result is False
            ' when no item has the id.
            .CommandText = "update items set LastSalesPrice = @price where id = @id"
            .Parameters.AddWithValue("@price", _price)
            .Parameters.AddWithValue("@id", _itemID)
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>Keeps _price as the item's last purchase price (items.LastPurchasePrice).</summary>
    Public Shared Function LastPurchaseofItem(ByVal _itemID As Integer, ByVal _price As Decimal) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' The stored price is replaced with no comparison to the old one. The result is False
            ' when no item has the id.
            .CommandText = "update items set LastPurchasePrice = @price where id = @id"
            .Parameters.AddWithValue("@price", _price)
            .Parameters.AddWithValue("@id", _itemID)
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>The next free price code id: the largest id in pricecodes plus 1, or 1.</summary>
    Public Shared Function LastIDforpricecode() As Integer
        Dim _command As New SqlCommand
        Dim _lastid As Integer = 0
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            .CommandText = "select max(id) from pricecodes"
            Dim r = .ExecuteScalar()
            ' r is converted to Integer through late binding. max over an empty table gives
            ' DBNull, which leaves _lastid at 0.
            If r IsNot Nothing AndAlso Not IsDBNull(r) Then _lastid = r
        End With
        _conn22.Close()
        ' Example: a largest id of 57 gives 58, and an empty table gives 1. Nothing is written
        ' here, so the id is taken only when PostNewpricecode_purchase inserts it.
        Return _lastid + 1
    End Function

    ''' <summary>
    ''' Inserts price code _id of an item bought (or returned) under voucher _purchaseno. A new code
    ''' is not printed yet, so its label shows among those still to print (printed = 0).
    ''' </summary>
    Public Shared Function PostNewpricecode_purchase(ByVal _id As Integer, ByVal _itemid As Integer, ByVal _existsqty As Decimal, ByVal _purchaseno As Integer, _
                                                     ByVal _invno As Integer, ByVal _purchasePrice As Decimal, ByVal _salesPrice As Decimal, ByVal _Currency As Integer, _
                                                     ByVal _comments As String, ByVal _exists As Boolean, ByVal _printed As Boolean, ByVal _Qtyprint As Decimal) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' exists is bracketed because EXISTS is a SQL keyword.
            .CommandText = "insert into pricecodes ([id], [itemid], [existsqty], [purchaseno], [invno], [purchasePrice], [salesPrice], [Currency], [comments], [exists], [printed], [Qtyprint]) " _
                & "values (@id, @itemid, @existsqty, @purchaseno, @invno, @purchasePrice, @salesPrice, @Currency, @comments, @exists, @printed, @Qtyprint)"
            .Parameters.AddWithValue("@id", _id)
            .Parameters.AddWithValue("@itemid", _itemid)
            .Parameters.AddWithValue("@existsqty", _existsqty)
            .Parameters.AddWithValue("@purchaseno", _purchaseno)
            .Parameters.AddWithValue("@invno", _invno)
            .Parameters.AddWithValue("@purchasePrice", _purchasePrice)
            .Parameters.AddWithValue("@salesPrice", _salesPrice)
            .Parameters.AddWithValue("@Currency", _Currency)
            .Parameters.AddWithValue("@comments", If(_comments, ""))
            ' exists and printed are stored exactly as the caller passes them, so keeping a new
            ' code unprinted depends on the caller passing False for _printed.
            .Parameters.AddWithValue("@exists", _exists)
            .Parameters.AddWithValue("@printed", _printed)
            .Parameters.AddWithValue("@Qtyprint", _Qtyprint)
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>Puts the label of price code _id of item _itemid back among those to print.</summary>
    Public Shared Function UpdatePricecode_purchase(ByVal _id As Integer, ByVal _itemid As Integer) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' The match is on both the code id and the item id, so a code with the same id under
            ' another item is not reset. Only printed changes.
            .CommandText = "update pricecodes set printed = 0 where id = @id and itemid = @itemid"
            .Parameters.AddWithValue("@id", _id)
            .Parameters.AddWithValue("@itemid", _itemid)
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>
    ''' Sets the purchase price and the quantity (in stock and of labels) of an existing price code
    ''' from the row that bought it again.
    ''' </summary>
    Public Shared Function UpdatePricecode_QtyPPrice(ByVal _id As Integer, ByVal _itemid As Integer, ByVal _purchasePrice As Decimal, ByVal _qty As Decimal) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' The quantities are replaced, not added. Example: a code with 3 in stock updated with
            ' qty 5 ends with existsqty 5 and 5 labels to print, and it is marked as existing.
            .CommandText = "update pricecodes set purchasePrice = @purchasePrice, existsqty = @qty, Qtyprint = @qty, [exists] = 1 where id = @id and itemid = @itemid"
            .Parameters.AddWithValue("@purchasePrice", _purchasePrice)
            .Parameters.AddWithValue("@qty", _qty)
            .Parameters.AddWithValue("@id", _id)
            .Parameters.AddWithValue("@itemid", _itemid)
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>
    ''' Sets the number of barcode labels waiting to be printed for an item (items.blabeltop, which
    ''' the label list reads with blabeltop > 0).
    ''' </summary>
    Public Shared Function AddBarcodeLabelToPrint(ByVal _itemid As Integer, ByVal _labels As Integer) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' blabeltop is replaced by _labels rather than increased, and blabelp is set to 1 on
            ' every call.
            .CommandText = "update items set blabeltop = @labels, blabelp = 1 where id = @id"
            .Parameters.AddWithValue("@labels", _labels)
            .Parameters.AddWithValue("@id", _itemid)
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>Writes _subtotal as the Total of sales invoice _id.</summary>
    Public Shared Function UpdateInvoice_Subtotal(ByVal _id As Integer, ByVal _subtotal As Decimal) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' The match is limited to undeleted sales invoices, so a purchase or return sharing
            ' the id keeps its Total.
            .CommandText = "update Invoice_header set Total = @Total where id = @id and [type] = @type and deleted = 0"
            .Parameters.AddWithValue("@Total", _subtotal)
            .Parameters.AddWithValue("@id", _id)
            .Parameters.AddWithValue("@type", Class_vouchers.VoucherType_invoice)
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>The ids of all undeleted sales invoices, as text, in id order.</summary>
    Public Shared Function ListOfSalesInvoices() As List(Of String)
        Dim _list As New List(Of String)
        Dim _command As New SqlCommand
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' The ids are turned into text but keep the order the database returns them in.
            .CommandText = "select id from Invoice_header where [type] = @type and deleted = 0 order by id"
            .Parameters.AddWithValue("@type", Class_vouchers.VoucherType_invoice)
            Dim _reader As SqlDataReader = .ExecuteReader()
            While _reader.Read()
                ' A NULL id is skipped rather than added as "".
                If Not IsDBNull(_reader(0)) Then _list.Add(_reader(0).ToString)
            End While
            _reader.Close()
        End With
        _conn22.Close()
        Return _list
    End Function

    ''' <summary>The sum of the row totals of sales invoice _id, 0 when it has no rows.</summary>
    Public Shared Function load_total_items_invoice(ByVal _id As Integer) As Decimal
        Dim _command As New SqlCommand
        Dim _sum As Decimal = 0
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' The sum covers only undeleted rows of the sales invoice type. Example: row totals of
            ' 20 and 5 give 25.
            .CommandText = "select sum(Total) from invoice_details where invoiceID = @id and vtype = @vtype and deleted = 0"
            .Parameters.AddWithValue("@id", _id)
            .Parameters.AddWithValue("@vtype", Class_vouchers.VoucherType_invoice)
            Dim r = .ExecuteScalar()
            ' SUM over no rows returns NULL, so _sum stays 0. Otherwise the value is converted to
            ' Decimal through late binding.
            If r IsNot Nothing AndAlso Not IsDBNull(r) Then _sum = r
        End With
        _conn22.Close()
        Return _sum
    End Function
End Class
