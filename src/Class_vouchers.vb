Imports System.Data.SqlClient

''' <summary>
''' Journal vouchers: one voucher_hdr row per voucher and its debit and credit lines in
''' voucher_dtls. The statement of account, the balances and the AP/AR list read only lines with
''' deleted = 0, so every line is written with deleted = 0 and a delete only sets deleted = 1.
''' </summary>
Public Class Class_vouchers

    ' Voucher types, kept in voucher_hdr.VoucherType, voucher_dtls.vouchertype, Invoice_header.type
    ' and invoice_details.vtype. 1, 2 and 3 are also written as literals by the forms and by the
    ' invoice queries (Form_report_invoice, DataSet_invoice); 4 is what FillBySalesReturn reads;
    ' 6 is a hostel booking in the statement; 50, 51 and 61 are what the voucher_hdr queries
    ' FillByCashPayments, FillByCashReceipt and FillByExpenseVouchers_61 read; 70 is the general
    ' journal.
    Public Const VoucherType_purchase As Integer = 1
    Public Const VoucherType_invoice As Integer = 2
    Public Const VoucherType_Quotation As Integer = 3
    Public Const VoucherType_SalesReturn As Integer = 4
    Public Const VoucherType_Cash_payment As Integer = 50
    Public Const VoucherType_Cash_Receive As Integer = 51
    Public Const VoucherType_expense_payment As Integer = 61
    Public Const VoucherType_warehouse_IN As Integer = 80
    Public Const VoucherType_warehouse_OUT As Integer = 81

    ''' <summary>accounts.TypeDetails of a customer or supplier account made by the invoice forms.</summary>
    Public Const Type_details_account_customer As Integer = 1

    ''' <summary>
    ''' Writes the header of voucher _voucherid. A header of the same voucherid and type saved before
    ''' is deleted first, with its lines, so saving a voucher again replaces it. The nine ids at the
    ''' end say which document the voucher belongs to (cash receipt, invoice, purchase, cash payment,
    ''' journal, expense, quotation, cheque, POS).
    ''' </summary>
    Public Shared Function insertvouchersHeader(ByVal _id As Integer, ByVal _voucherid As Integer, ByVal _RefID As String, ByVal _isTemp As Boolean, _
                                                ByVal _date As Date, ByVal _EntryDate As Date, ByVal _operatorID As Integer, ByVal _comments As String, _
                                                ByVal _VoucherType As Integer, ByVal _StoreID As Integer, ByVal _currencyID As Integer, ByVal _CurrencyRate As Decimal, _
                                                ByVal _PrintHeader As String, ByVal _crID As Integer, ByVal _invid As Integer, ByVal _purid As Integer, _
                                                ByVal _cpid As Integer, ByVal _GJID As Integer, ByVal _EXID As Integer, ByVal _QoutID As Integer, _
                                                ByVal _ChequenID As Integer, ByVal _POSID As Integer) As Boolean
        Deletevoucher(_voucherid, _VoucherType)
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            .CommandText = "insert into voucher_hdr ([id], [voucherid], [RefID], [isTemp], [date], [EntryDate], [operatorID], [comments], [VoucherType], [StoreID], [currencyID], [CurrencyRate], [PrintHeader], [crID], [invid], [purid], [cpid], [GJID], [EXID], [QoutID], [ChequenID], [POSID], [deleted]) " _
                & "values (@id, @voucherid, @RefID, @isTemp, @date, @EntryDate, @operatorID, @comments, @VoucherType, @StoreID, @currencyID, @CurrencyRate, @PrintHeader, @crID, @invid, @purid, @cpid, @GJID, @EXID, @QoutID, @ChequenID, @POSID, 0)"
            .Parameters.AddWithValue("@id", _id)
            .Parameters.AddWithValue("@voucherid", _voucherid)
            .Parameters.AddWithValue("@RefID", If(_RefID, ""))
            .Parameters.AddWithValue("@isTemp", _isTemp)
            .Parameters.Add("@date", SqlDbType.Date).Value = _date
            .Parameters.Add("@EntryDate", SqlDbType.Date).Value = _EntryDate
            .Parameters.AddWithValue("@operatorID", _operatorID)
            .Parameters.AddWithValue("@comments", If(_comments, ""))
            .Parameters.AddWithValue("@VoucherType", _VoucherType)
            .Parameters.AddWithValue("@StoreID", _StoreID)
            .Parameters.AddWithValue("@currencyID", _currencyID)
            .Parameters.AddWithValue("@CurrencyRate", _CurrencyRate)
            .Parameters.AddWithValue("@PrintHeader", If(_PrintHeader, ""))
            .Parameters.AddWithValue("@crID", _crID)
            .Parameters.AddWithValue("@invid", _invid)
            .Parameters.AddWithValue("@purid", _purid)
            .Parameters.AddWithValue("@cpid", _cpid)
            .Parameters.AddWithValue("@GJID", _GJID)
            .Parameters.AddWithValue("@EXID", _EXID)
            .Parameters.AddWithValue("@QoutID", _QoutID)
            .Parameters.AddWithValue("@ChequenID", _ChequenID)
            .Parameters.AddWithValue("@POSID", _POSID)
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>
    ''' Writes one debit or credit line of voucher _voucherid. _ID is the line's ID column (the
    ''' sales forms pass 1). _OrgCurency_debit/_credit are the amounts in the voucher's currency,
    ''' which the statement of account converts. voucher_dtls has no column for the user, who is
    ''' kept in the header's operatorID.
    ''' </summary>
    Public Shared Function insertvouchersdetails(ByVal _ID As Integer, ByVal _sortno As Integer, ByVal _accountID As Integer, ByVal _accountName As String, _
                                                 ByVal _description As String, ByVal _debit As Decimal, ByVal _credit As Decimal, ByVal _StoreID As Integer, _
                                                 ByVal _CurrencyID As Integer, ByVal _CurrencyRate As Decimal, ByVal _CurrencyName As Object, ByVal _voucherid As Integer, _
                                                 ByVal _vdate As Date, ByVal _userID As Integer, ByVal _op_accountName As String, ByVal _vouchertype As Integer, _
                                                 ByVal _OrgCurency_debit As Decimal, ByVal _OrgCurency_credit As Decimal) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            .CommandText = "insert into voucher_dtls ([ID], [sortno], [accountID], [accountName], [description], [debit], [credit], [StoreID], [CurrencyID], [CurrencyRate], [CurrencyName], [voucherid], [vdate], [op_accountName], [vouchertype], [OrgCurency_debit], [OrgCurency_credit], [deleted]) " _
                & "values (@ID, @sortno, @accountID, @accountName, @description, @debit, @credit, @StoreID, @CurrencyID, @CurrencyRate, @CurrencyName, @voucherid, @vdate, @op_accountName, @vouchertype, @OrgCurency_debit, @OrgCurency_credit, 0)"
            .Parameters.AddWithValue("@ID", _ID)
            .Parameters.AddWithValue("@sortno", _sortno)
            .Parameters.AddWithValue("@accountID", _accountID)
            .Parameters.AddWithValue("@accountName", If(_accountName, ""))
            .Parameters.AddWithValue("@description", If(_description, ""))
            .Parameters.AddWithValue("@debit", _debit)
            .Parameters.AddWithValue("@credit", _credit)
            .Parameters.AddWithValue("@StoreID", _StoreID)
            .Parameters.AddWithValue("@CurrencyID", _CurrencyID)
            .Parameters.AddWithValue("@CurrencyRate", _CurrencyRate)
            .Parameters.AddWithValue("@CurrencyName", If(_CurrencyName, "").ToString.Trim)
            .Parameters.AddWithValue("@voucherid", _voucherid)
            .Parameters.Add("@vdate", SqlDbType.Date).Value = _vdate
            .Parameters.AddWithValue("@op_accountName", If(_op_accountName, ""))
            .Parameters.AddWithValue("@vouchertype", _vouchertype)
            .Parameters.AddWithValue("@OrgCurency_debit", _OrgCurency_debit)
            .Parameters.AddWithValue("@OrgCurency_credit", _OrgCurency_credit)
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>
    ''' Marks the header and the lines of voucher _voucherid deleted, whatever their type. False when
    ''' no undeleted header or line had this voucherid.
    ''' </summary>
    Public Shared Function Delete_vouchers(ByVal _voucherid As Integer) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            .CommandText = "update voucher_hdr set deleted = 1, deldate = @deldate where voucherid = @voucherid and deleted = 0; " _
                & "update voucher_dtls set deleted = 1, deldate = @deldate where voucherid = @voucherid and deleted = 0"
            .Parameters.AddWithValue("@voucherid", _voucherid)
            .Parameters.Add("@deldate", SqlDbType.Date).Value = Today
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>
    ''' Marks the header and the lines of voucher _voucherid of type _vouchertype deleted.
    ''' </summary>
    Public Shared Function Deletevoucher(ByVal _voucherid As Integer, ByVal _vouchertype As Integer) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            .CommandText = "update voucher_hdr set deleted = 1, deldate = @deldate where voucherid = @voucherid and VoucherType = @vouchertype and deleted = 0; " _
                & "update voucher_dtls set deleted = 1, deldate = @deldate where voucherid = @voucherid and vouchertype = @vouchertype and deleted = 0"
            .Parameters.AddWithValue("@voucherid", _voucherid)
            .Parameters.AddWithValue("@vouchertype", _vouchertype)
            .Parameters.Add("@deldate", SqlDbType.Date).Value = Today
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>
    ''' Removes the serials rows a purchase (or a sales return) saved under this purchase number, so
    ''' saving it again writes them anew.
    ''' </summary>
    Public Shared Function DeleteSerialsofPurchase(ByVal _purno As String) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            .CommandText = "delete from serials where purno = @purno"
            .Parameters.AddWithValue("@purno", If(_purno, "").Trim)
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>
    ''' Balance of an account: its debits less its credits over the undeleted voucher lines, as the
    ''' statement of account adds them up. 0 for an account with no lines.
    ''' </summary>
    Public Shared Function AccountinID2Balance(ByVal _accountID As Integer) As Decimal
        Dim _command As New SqlCommand
        Dim _balance As Decimal = 0
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            .CommandText = "select sum(debit), sum(credit) from voucher_dtls where accountID = @accountID and deleted = 0"
            .Parameters.AddWithValue("@accountID", _accountID)
            Dim _reader As SqlDataReader = .ExecuteReader()
            If _reader.Read() Then
                If Not IsDBNull(_reader(0)) Then _balance = _reader(0)
                If Not IsDBNull(_reader(1)) Then _balance = _balance - _reader(1)
            End If
            _reader.Close()
        End With
        _conn22.Close()
        Return _balance
    End Function
End Class
