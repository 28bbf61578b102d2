Imports System.Data.SqlClient

''' <summary>
''' Accounts, clients, currencies, the active profile, print settings (setting01), translations,
''' invoice counters and lookups, sales persons and voucher images. Every member opens its own
''' connection from ActiveDBConnection() in the same way as the rest of this class, through the
''' center_ helpers at the end of this part.
''' </summary>
Partial Public Class Class_center

#Region "accounts and clients"
    ''' <summary>
    ''' Adds one accounts row. The last flag marks a bank account (Form_bankAccounts passes True,
    ''' the customer and supplier forms False). deleted is written as 0 so the account shows in the
    ''' lists that read only rows with deleted = 0.
    ''' </summary>
    Public Shared Function AddAccounts(ByVal _id As Integer, ByVal _accname As String, ByVal _parent As Integer, ByVal _acclevel As Integer, _
                                       ByVal _acctype As Integer, ByVal _description As String, ByVal _TypeDetails As Integer, ByVal _isBank As Boolean) As Boolean
        Return center_Execute("insert into accounts (id, accname, parent, acclevel, accType, description, TypeDetails, isBank, deleted) " _
                               & "values (@id, @accname, @parent, @acclevel, @accType, @description, @TypeDetails, @isBank, 0)",
                               center_Par("@id", _id), center_Par("@accname", If(_accname, "")), center_Par("@parent", _parent),
                               center_Par("@acclevel", _acclevel), center_Par("@accType", _acctype), center_Par("@description", If(_description, "")),
                               center_Par("@TypeDetails", _TypeDetails), center_Par("@isBank", _isBank))
    End Function

    ''' <summary>The id of the account with exactly this name, or -1 when there is none.</summary>
    Public Shared Function NameToIDAccounts(ByVal _name As String) As Integer
        Dim r As Object = center_FirstValue("select id from accounts where accname = @accname and (deleted = 0 or deleted is null)", center_Par("@accname", If(_name, "")))
        Return IIf(IsDBNull(r), -1, r)
    End Function

    ''' <summary>The id of the first account whose name contains this text, or -1 when there is none.</summary>
    Public Shared Function NameWildToIDAccounts(ByVal _name As String) As Integer
        Dim r As Object = center_FirstValue("select id from accounts where accname like '%' + @accname + '%' and (deleted = 0 or deleted is null) order by id", center_Par("@accname", If(_name, "")))
        Return IIf(IsDBNull(r), -1, r)
    End Function

    ''' <summary>The name of the account, or "" for an unknown id.</summary>
    Public Shared Function IDtoaccName(ByVal _id As Integer) As String
        Dim r As Object = center_FirstValue("select accname from accounts where id = @id", center_Par("@id", _id))
        Return IIf(IsDBNull(r), "", r)
    End Function

    ''' <summary>The acclevel of the account (0 for the seven groups), or 0 for an unknown id.</summary>
    Public Shared Function IDtoacclevel(ByVal _id As Integer) As Integer
        Dim r As Object = center_FirstValue("select acclevel from accounts where id = @id", center_Par("@id", _id))
        Return IIf(IsDBNull(r), 0, r)
    End Function

    ''' <summary>The name of the account, or "" for an unknown id.</summary>
    Public Shared Function AccountID2Name(ByVal _id As Integer) As String
        Dim r As Object = center_FirstValue("select accname from accounts where id = @id", center_Par("@id", _id))
        Return IIf(IsDBNull(r), "", r)
    End Function

    ''' <summary>The next free account id: the highest id of all accounts plus 1.</summary>
    Public Shared Function LastIDforAccounts() As Integer
        Dim r As Object = center_FirstValue("select max(id) from accounts")
        Return IIf(IsDBNull(r), 0, r) + 1
    End Function

    ''' <summary>
    ''' The next id under a group account: the highest id among its sub-accounts plus 1, or the
    ''' group id followed by 01 when it has none yet (10200 gives 1020001).
    ''' </summary>
    Public Shared Function LastIDforAccounts_modern(ByVal _parent As Integer) As String
        Dim r As Object = center_FirstValue("select max(id) from accounts where parent = @parent", center_Par("@parent", _parent))
        If IsDBNull(r) Then
            Return (_parent * 100 + 1).ToString
        End If
        Return (CInt(r) + 1).ToString
    End Function

    ''' <summary>Names of the customer (under 11000) and supplier (under 20000) accounts.</summary>
    Public Shared Function Listofclients() As List(Of String)
        Return center_List("select accname from accounts where (parent = 11000 or parent = 20000) and (deleted = 0 or deleted is null) order by accname")
    End Function

    ''' <summary>Names of the customer accounts, which sit under 11000.</summary>
    Public Shared Function listofBuyers() As List(Of String)
        Return center_List("select accname from accounts where parent = 11000 and (deleted = 0 or deleted is null) order by accname")
    End Function

    ''' <summary>Names of the supplier accounts, which sit under 20000.</summary>
    Public Shared Function listofSuppliers() As List(Of String)
        Return center_List("select accname from accounts where parent = 20000 and (deleted = 0 or deleted is null) order by accname")
    End Function

    ''' <summary>The address of the client tied to this account, or "".</summary>
    Public Shared Function ClientAccountID2address(ByVal _accountID As Integer) As String
        Dim r As Object = center_FirstValue("select address from clients where AccountID = @AccountID", center_Par("@AccountID", _accountID))
        Return IIf(IsDBNull(r), "", r)
    End Function

    ''' <summary>The delivery address of the client tied to this account, or "".</summary>
    Public Shared Function ClientAccountID2DeliveryAddress(ByVal _accountID As Integer) As String
        Dim r As Object = center_FirstValue("select DeliveryAddress from clients where AccountID = @AccountID", center_Par("@AccountID", _accountID))
        Return IIf(IsDBNull(r), "", r)
    End Function

    ''' <summary>The telephone of the client tied to this account, or "".</summary>
    Public Shared Function ClientAccountID2tel(ByVal _accountID As Integer) As String
        Dim r As Object = center_FirstValue("select tel from clients where AccountID = @AccountID", center_Par("@AccountID", _accountID))
        Return IIf(IsDBNull(r), "", r)
    End Function

    ''' <summary>Debits minus credits of all live voucher lines of the account; positive is a debit balance.</summary>
    Public Shared Function AccountBalance_Balancesheet(ByVal _id As Integer) As Decimal
        Dim r() As Object = center_FirstRow("select sum(debit), sum(credit) from voucher_dtls where accountID = @accountID and deleted = 0", center_Par("@accountID", _id))
        If r Is Nothing Then Return 0
        Return CDec(IIf(IsDBNull(r(0)), 0, r(0))) - CDec(IIf(IsDBNull(r(1)), 0, r(1)))
    End Function

    ''' <summary>
    ''' Debits minus credits of the accounts from _idStart to _idEnd on the days before _date: the
    ''' opening balance of the statement, which lists the same range from _date on.
    ''' </summary>
    Public Shared Function AccountBalanceToDate(ByVal _idStart As Integer, ByVal _idEnd As Integer, ByVal _date As Date) As Decimal
        Dim r() As Object = center_FirstRow("select sum(debit), sum(credit) from voucher_dtls where accountID >= @accountID_start and accountID <= @accountID_end and deleted = 0 and vdate < @vdate",
                                             center_Par("@accountID_start", _idStart), center_Par("@accountID_end", _idEnd), center_Par("@vdate", _date.Date))
        If r Is Nothing Then Return 0
        Return CDec(IIf(IsDBNull(r(0)), 0, r(0))) - CDec(IIf(IsDBNull(r(1)), 0, r(1)))
    End Function

    ''' <summary>The account debited in a cash payment voucher (the one paid), or 0.</summary>
    Public Shared Function PayeeID4CashPayment(ByVal _voucherid As Integer) As Integer
        Dim r As Object = center_FirstValue("select top 1 accountID from voucher_dtls where voucherid = @voucherid and deleted = 0 and debit > 0 order by sortno", center_Par("@voucherid", _voucherid))
        Return IIf(IsDBNull(r), 0, r)
    End Function

    ''' <summary>The account credited in a cash receipt voucher (the one that paid), or 0.</summary>
    Public Shared Function PayerID4CashReceipt(ByVal _voucherid As Integer) As Integer
        Dim r As Object = center_FirstValue("select top 1 accountID from voucher_dtls where voucherid = @voucherid and deleted = 0 and credit > 0 order by sortno", center_Par("@voucherid", _voucherid))
        Return IIf(IsDBNull(r), 0, r)
    End Function

    ''' <summary>The comments of the voucher header, or "".</summary>
    Public Shared Function VoucherHdr2Comments(ByVal _voucherid As Integer) As String
        Dim r As Object = center_FirstValue("select comments from voucher_hdr where voucherid = @voucherid and deleted = 0", center_Par("@voucherid", _voucherid))
        Return IIf(IsDBNull(r), "", r)
    End Function
#End Region

#Region "currencies"
    Public Shared Function listofCurrencies() As List(Of String)
        Return center_List("select symbol from currency order by id")
    End Function

    ''' <summary>The symbol of the currency marked isbase, or "".</summary>
    Public Shared Function BaseCurrencySymbol() As String
        Dim r As Object = center_FirstValue("select symbol from currency where isbase = 1")
        Return IIf(IsDBNull(r), "", r)
    End Function

    ''' <summary>The id of the currency with this symbol, or 0.</summary>
    Public Shared Function CurrencySymbol2id(ByVal _symbol As String) As Integer
        Dim r As Object = center_FirstValue("select id from currency where symbol = @symbol", center_Par("@symbol", If(_symbol, "")))
        Return IIf(IsDBNull(r), 0, r)
    End Function

    ''' <summary>The symbol of the currency with this id, or "".</summary>
    Public Shared Function id2CurrencySymbol(ByVal _id As Integer) As String
        Dim r As Object = center_FirstValue("select symbol from currency where id = @id", center_Par("@id", _id))
        Return IIf(IsDBNull(r), "", r)
    End Function

    ''' <summary>
    ''' What _amount of the first currency is worth in the second. currency.rate holds the units of
    ''' a currency per base unit (USD 1, AED 3.68), so 1 AED to USD gives 3.68 / 1: the statement
    ''' divides an AED amount by it to show USD. An unknown symbol or a zero rate gives 0.
    ''' </summary>
    Public Shared Function currencyRateToRate(ByVal _fromSymbol As String, ByVal _amount As Decimal, ByVal _toSymbol As String) As Decimal
        Dim _fromRate As Object = center_FirstValue("select rate from currency where symbol = @symbol", center_Par("@symbol", If(_fromSymbol, "")))
        Dim _toRate As Object = center_FirstValue("select rate from currency where symbol = @symbol", center_Par("@symbol", If(_toSymbol, "")))
        If IsDBNull(_fromRate) Or IsDBNull(_toRate) Then Return 0
        If CDec(_toRate) = 0 Then Return 0
        Return _amount * CDec(_fromRate) / CDec(_toRate)
    End Function
#End Region

#Region "active profile"
    Public Shared Function ActiveProfile_to_name() As String
        Return center_ActiveProfileText("Business")
    End Function
    Public Shared Function ActiveProfile_to_tel() As String
        Return center_ActiveProfileText("tel")
    End Function
    Public Shared Function ActiveProfile_to_tel2() As String
        Return center_ActiveProfileText("tel2")
    End Function
    Public Shared Function ActiveProfile_to_fax() As String
        Return center_ActiveProfileText("fax")
    End Function
    Public Shared Function ActiveProfile_to_email() As String
        Return center_ActiveProfileText("email")
    End Function
    Public Shared Function ActiveProfile_to_website() As String
        Return center_ActiveProfileText("website")
    End Function
    Public Shared Function ActiveProfile_to_about() As String
        Return center_ActiveProfileText("about")
    End Function
    Public Shared Function ActiveProfile_to_city() As String
        Return center_ActiveProfileText("city")
    End Function
    Public Shared Function ActiveProfile_to_country() As String
        Return center_ActiveProfileText("country")
    End Function
    Public Shared Function ActiveProfile_to_pobox() As String
        Return center_ActiveProfileText("pobox")
    End Function
    Public Shared Function ActiveProfile_to_OfficeAddress() As String
        Return center_ActiveProfileText("OfficeAddress")
    End Function
    ''' <summary>The second address line, kept in ShowroomAddress.</summary>
    Public Shared Function ActiveProfile_to_OfficeAddress1() As String
        Return center_ActiveProfileText("ShowroomAddress")
    End Function
    Public Shared Function ActiveProfile_to_vatno() As String
        Return center_ActiveProfileText("vatno")
    End Function
    ''' <summary>The sales tax percentage of the active profile, 0 when not set.</summary>
    Public Shared Function ActiveProfile_to_salestax() As Decimal
        Dim r As Object = center_FirstValue("select salestax from profiles where isActive = 1")
        Return IIf(IsDBNull(r), 0, r)
    End Function
    ''' <summary>The same percentage as text, for the tax boxes of the invoice forms.</summary>
    Public Shared Function ActiveProfile_to_SalesTaxAmount() As String
        Return ActiveProfile_to_salestax().ToString
    End Function
    ''' <summary>The logo, or Nothing when none is stored.</summary>
    Public Shared Function ActiveProfile_to_logo_image() As Image
        Return center_Image(center_FirstValue("select logo from profiles where isActive = 1"))
    End Function
    ''' <summary>The invoice header picture, or Nothing when none is stored.</summary>
    Public Shared Function ActiveProfile_to_header_image() As Image
        Return center_Image(center_FirstValue("select Print_invoice_header from profiles where isActive = 1"))
    End Function
    ''' <summary>True when a profiles row has isActive = 1.</summary>
    Public Shared Function ActiveProfile_to_exist() As Boolean
        Return center_FirstRow("select Business from profiles where isActive = 1") IsNot Nothing
    End Function

    ''' <summary>Stores the logo of the active profile; Nothing clears it.</summary>
    Public Shared Function Save_Profile_image_To_active(ByVal _logoImage As Image) As Boolean
        Return center_Save_Profile_image("logo", _logoImage)
    End Function

    ''' <summary>Stores the invoice header picture of the active profile; Nothing clears it.</summary>
    Public Shared Function Save_header_image_To_active(ByVal _headerImage As Image) As Boolean
        Return center_Save_Profile_image("Print_invoice_header", _headerImage)
    End Function
#End Region

#Region "print settings (setting01, row ID 1)"
    ''' <summary>Stores the index of the paper size chosen for invoices (0 A5, 1 A4, 2 letter, 3 7 cm).</summary>
    Public Shared Function Save_to_seting01_papersize_inv(ByVal _papersize As Integer) As Boolean
        center_seting01_row()
        Return center_Execute("update setting01 set print_size_invoice = @size where ID = 1", center_Par("@size", _papersize))
    End Function

    ''' <summary>Stores the printer of each paper size, [0prnt] to [3prnt], and the default paper size, given in the
    ''' order of Form_invoice_header's list (7 cm, A5, A4, A3) and kept as Form_report_invoice reads it (A5, A4, letter, 7 cm).</summary>
    Public Shared Function Save_to_seting01_PrinterofPsize_inv(ByVal _printer0 As String, ByVal _printer1 As String, ByVal _printer2 As String, ByVal _printer3 As String, ByVal _papersize As Integer) As Boolean
        center_seting01_row()
        Return center_Execute("update setting01 set [0prnt] = @p0, [1prnt] = @p1, [2prnt] = @p2, [3prnt] = @p3, print_size_invoice = @size where ID = 1",
                               center_Par("@p0", If(_printer0, "")), center_Par("@p1", If(_printer1, "")), center_Par("@p2", If(_printer2, "")),
                               center_Par("@p3", If(_printer3, "")), center_Par("@size", If(_papersize = 0, 3, Math.Min(_papersize - 1, 1))))
    End Function

    ''' <summary>Stores the ten letters that stand for the digits 0 to 9 on price labels.</summary>
    Public Shared Function Save_to_seting01_secretCodes(ByVal _c0 As Char, ByVal _c1 As Char, ByVal _c2 As Char, ByVal _c3 As Char, ByVal _c4 As Char,
                                                        ByVal _c5 As Char, ByVal _c6 As Char, ByVal _c7 As Char, ByVal _c8 As Char, ByVal _c9 As Char) As Boolean
        center_seting01_row()
        Return center_Execute("update setting01 set [0_slabel] = @c0, [1_slabel] = @c1, [2_slabel] = @c2, [3_slabel] = @c3, [4_slabel] = @c4, " _
                               & "[5_slabel] = @c5, [6_slabel] = @c6, [7_slabel] = @c7, [8_slabel] = @c8, [9_slabel] = @c9 where ID = 1",
                               center_Par("@c0", CStr(_c0)), center_Par("@c1", CStr(_c1)), center_Par("@c2", CStr(_c2)), center_Par("@c3", CStr(_c3)),
                               center_Par("@c4", CStr(_c4)), center_Par("@c5", CStr(_c5)), center_Par("@c6", CStr(_c6)), center_Par("@c7", CStr(_c7)),
                               center_Par("@c8", CStr(_c8)), center_Par("@c9", CStr(_c9)))
    End Function

    ''' <summary>
    ''' Reads the printer stored for each paper size into the four arguments. An argument whose
    ''' printer was never stored keeps the value passed in. False when no settings row exists.
    ''' </summary>
    Public Shared Function seting01_printerofPsize(ByRef _printer0 As String, ByRef _printer1 As String, ByRef _printer2 As String, ByRef _printer3 As String) As Boolean
        Dim r() As Object = center_FirstRow("select [0prnt], [1prnt], [2prnt], [3prnt] from setting01 where ID = 1")
        If r Is Nothing Then Return False
        If Not IsDBNull(r(0)) AndAlso r(0).ToString.Trim.Length > 0 Then _printer0 = r(0).ToString.Trim
        If Not IsDBNull(r(1)) AndAlso r(1).ToString.Trim.Length > 0 Then _printer1 = r(1).ToString.Trim
        If Not IsDBNull(r(2)) AndAlso r(2).ToString.Trim.Length > 0 Then _printer2 = r(2).ToString.Trim
        If Not IsDBNull(r(3)) AndAlso r(3).ToString.Trim.Length > 0 Then _printer3 = r(3).ToString.Trim
        Return True
    End Function

    ''' <summary>Reads the fore and back colour of the invoice header; an unset colour keeps the value passed in.</summary>
    Public Shared Function seting01_printcolors(ByRef _forecolor As String, ByRef _backcolor As String) As Boolean
        Dim r() As Object = center_FirstRow("select inv_p_hdr_f_clr, inv_p_hdr_b_clr from setting01 where ID = 1")
        If r Is Nothing Then Return False
        If Not IsDBNull(r(0)) AndAlso r(0).ToString.Trim.Length > 0 Then _forecolor = r(0).ToString.Trim
        If Not IsDBNull(r(1)) AndAlso r(1).ToString.Trim.Length > 0 Then _backcolor = r(1).ToString.Trim
        Return True
    End Function

    Public Shared Function UpdateSetting01_Color(ByVal _forecolor As String, ByVal _backcolor As String) As Boolean
        center_seting01_row()
        Return center_Execute("update setting01 set inv_p_hdr_f_clr = @fore, inv_p_hdr_b_clr = @back where ID = 1",
                               center_Par("@fore", If(_forecolor, "")), center_Par("@back", If(_backcolor, "")))
    End Function

    ''' <summary>Stores which item texts print on invoices, and 1 or 0 for printing item images.</summary>
    Public Shared Function UpdateSetting01_printTexts(ByVal _itemID As Boolean, ByVal _color As Boolean, ByVal _country As Boolean, ByVal _comments As Boolean,
                                                      ByVal _category As Boolean, ByVal _image As Integer) As Boolean
        center_seting01_row()
        Return center_Execute("update setting01 set print_item_ID = @id, print_item_color = @color, print_item_country = @country, " _
                               & "print_item_comments = @comments, print_item_category = @category, print_img_invoice = @img where ID = 1",
                               center_Par("@id", _itemID), center_Par("@color", _color), center_Par("@country", _country),
                               center_Par("@comments", _comments), center_Par("@category", _category), center_Par("@img", _image))
    End Function

    ''' <summary>Names of the POS devices in id order.</summary>
    Public Shared Function listofPOS() As List(Of String)
        Return center_List("select name from poslist order by id")
    End Function
#End Region

#Region "languages (langs, tlangs)"
    ''' <summary>The id of the active interface language; 1 (English) when none is active.</summary>
    Public Shared Function ActiveLang() As Integer
        Dim r As Object = center_FirstValue("select id from langs where isActive = 1")
        Return IIf(IsDBNull(r), 1, r)
    End Function

    ''' <summary>
    ''' The text in language _langID (2 Arabic, 3 Persian, 4 German, 5 French, 6 Indian, 7
    ''' Chinese, held in id1_text to id6_text). English, an unknown language or a missing or empty
    ''' translation gives the text back unchanged.
    ''' </summary>
    Public Shared Function Translate(ByVal _text As String, ByVal _langID As Integer) As String
        If _langID < 2 Or _langID > 7 Then Return _text
        Dim r As Object = center_FirstValue("select id" & (_langID - 1).ToString & "_text from tlangs where org_text_eng = @org", center_Par("@org", If(_text, "")))
        If IsDBNull(r) OrElse r.ToString.Length = 0 Then Return _text
        Return r
    End Function

    Public Shared Function AddTranslate(ByVal _eng As String, ByVal _german As String, ByVal _france As String, ByVal _farsi As String,
                                        ByVal _arabic As String, ByVal _indian As String, ByVal _china As String) As Boolean
        Return center_Execute("insert into tlangs (org_text_eng, id1_text, id2_text, id3_text, id4_text, id5_text, id6_text) values (@org, @ar, @fa, @de, @fr, @in, @cn)",
                               center_Par("@org", If(_eng, "")), center_Par("@ar", If(_arabic, "")), center_Par("@fa", If(_farsi, "")), center_Par("@de", If(_german, "")),
                               center_Par("@fr", If(_france, "")), center_Par("@in", If(_indian, "")), center_Par("@cn", If(_china, "")))
    End Function

    Public Shared Function UpdateTranslate(ByVal _eng As String, ByVal _german As String, ByVal _france As String, ByVal _farsi As String,
                                           ByVal _arabic As String, ByVal _indian As String, ByVal _china As String) As Boolean
        Return center_Execute("update tlangs set id1_text = @ar, id2_text = @fa, id3_text = @de, id4_text = @fr, id5_text = @in, id6_text = @cn where org_text_eng = @org",
                               center_Par("@org", If(_eng, "")), center_Par("@ar", If(_arabic, "")), center_Par("@fa", If(_farsi, "")), center_Par("@de", If(_german, "")),
                               center_Par("@fr", If(_france, "")), center_Par("@in", If(_indian, "")), center_Par("@cn", If(_china, "")))
    End Function

    ''' <summary>Fills the six translations of the English text; False (arguments unchanged) when it has none.</summary>
    Public Shared Function findTranslate(ByVal _eng As String, ByRef _farsi As String, ByRef _german As String, ByRef _france As String,
                                         ByRef _arabic As String, ByRef _indian As String, ByRef _china As String) As Boolean
        Dim r() As Object = center_FirstRow("select id1_text, id2_text, id3_text, id4_text, id5_text, id6_text from tlangs where org_text_eng = @org", center_Par("@org", If(_eng, "")))
        If r Is Nothing Then Return False
        _arabic = IIf(IsDBNull(r(0)), "", r(0))
        _farsi = IIf(IsDBNull(r(1)), "", r(1))
        _german = IIf(IsDBNull(r(2)), "", r(2))
        _france = IIf(IsDBNull(r(3)), "", r(3))
        _indian = IIf(IsDBNull(r(4)), "", r(4))
        _china = IIf(IsDBNull(r(5)), "", r(5))
        Return True
    End Function

    ''' <summary>True when the English text already has a tlangs row.</summary>
    Public Shared Function FindOrg_Engi_Translate(ByVal _eng As String) As Boolean
        Return center_FirstRow("select org_text_eng from tlangs where org_text_eng = @org", center_Par("@org", If(_eng, ""))) IsNot Nothing
    End Function
#End Region

#Region "invoices"
    ''' <summary>The number shown after "INV-": the highest number any sales invoice (type 2) has held, deleted ones included, plus 1.</summary>
    Public Shared Function LastIDforinvoice() As Integer
        Dim r As Object = center_FirstValue("select max(cast(substring(invno, 5, 20) as int)) from Invoice_header where type = 2 and invno like 'INV-%'")
        Return IIf(IsDBNull(r), 0, r) + 1
    End Function

    ''' <summary>
    ''' The next sales invoice id: the highest id of all sales invoice headers (type 2), deleted
    ''' ones included, plus 1. The trial check compares it with 10.
    ''' </summary>
    Public Shared Function LastIDforSalesInvoice() As Integer
        Dim r As Object = center_FirstValue("select max(id) from Invoice_header where type = 2")
        Return IIf(IsDBNull(r), 0, r) + 1
    End Function

    ''' <summary>The next purchase number ("PUR-"), kept in voucher_hdr.purid.</summary>
    Public Shared Function LastIDforPurchase() As Integer
        Dim r As Object = center_FirstValue("select max(purid) from voucher_hdr")
        Return IIf(IsDBNull(r), 0, r) + 1
    End Function

    ''' <summary>The next quotation number ("QTN-"), kept in voucher_hdr.QoutID.</summary>
    Public Shared Function LastIDforQuotation() As Integer
        Dim r As Object = center_FirstValue("select max(QoutID) from voucher_hdr")
        Return IIf(IsDBNull(r), 0, r) + 1
    End Function

    ''' <summary>The next voucher id: the highest voucher_hdr id plus 1.</summary>
    Public Shared Function LastIDforJournalEntry() As Integer
        Dim r As Object = center_FirstValue("select max(id) from voucher_hdr")
        Return IIf(IsDBNull(r), 0, r) + 1
    End Function

    ''' <summary>The next general journal number ("GJ-"), kept in voucher_hdr.GJID.</summary>
    Public Shared Function LastIDforJournalEntyNo() As Integer
        Dim r As Object = center_FirstValue("select max(GJID) from voucher_hdr")
        Return IIf(IsDBNull(r), 0, r) + 1
    End Function

    ''' <summary>The date of the invoice, or today for an unknown id.</summary>
    Public Shared Function invID2date(ByVal _invid As Integer) As Date
        Dim r As Object = center_FirstValue("select [date] from Invoice_header where id = @id and deleted = 0", center_Par("@id", _invid))
        Return IIf(IsDBNull(r), Today, r)
    End Function

    Public Shared Function invID2DiscountAmount(ByVal _invid As Integer) As Decimal
        Dim r As Object = center_FirstValue("select DiscountAmount from Invoice_header where id = @id and deleted = 0", center_Par("@id", _invid))
        Return IIf(IsDBNull(r), 0, r)
    End Function

    Public Shared Function invID2ExtraAmount(ByVal _invid As Integer) As Decimal
        Dim r As Object = center_FirstValue("select ExtraAmount from Invoice_header where id = @id and deleted = 0", center_Par("@id", _invid))
        Return IIf(IsDBNull(r), 0, r)
    End Function

    ''' <summary>True when a live invoice header has this id.</summary>
    Public Shared Function invID2Exits(ByVal _invid As Integer) As Boolean
        Return center_FirstRow("select id from Invoice_header where id = @id and deleted = 0", center_Par("@id", _invid)) IsNot Nothing
    End Function

    ''' <summary>
    ''' Fills the arguments from the invoice header with this id and deleted flag (0 for a live
    ''' invoice). Null columns give "" or 0; an unknown invoice leaves the arguments unchanged.
    ''' </summary>
    Public Shared Function invID2informationByRef(ByVal _invid As Integer, ByVal _deleted As Integer, ByRef _invno As String, ByRef _description As String,
                                                  ByRef _ExtraAmount As String, ByRef _TaxAmount As String, ByRef _DiscountAmount As String, ByRef _date As Date,
                                                  ByRef _clientID As String, ByRef _SalesPersonID As String, ByRef _porder As String, ByRef _CashAmount As String,
                                                  ByRef _CheckAmount As String, ByRef _ATMAmount As String, ByRef _refno As String, ByRef _CurrencyID As Integer) As Boolean
        Dim r() As Object = center_FirstRow("select invno, description, ExtraAmount, TaxAmount, DiscountAmount, [date], clientID, SalesPersonID, porder, " _
                                             & "CashAmountt, CheckAmountt, ATMAmountt, refno, CurrencyID from Invoice_header where id = @id and deleted = @deleted",
                                             center_Par("@id", _invid), center_Par("@deleted", _deleted))
        If r Is Nothing Then Return False
        _invno = IIf(IsDBNull(r(0)), "", r(0))
        _description = IIf(IsDBNull(r(1)), "", r(1))
        _ExtraAmount = IIf(IsDBNull(r(2)), 0, r(2))
        _TaxAmount = IIf(IsDBNull(r(3)), 0, r(3))
        _DiscountAmount = IIf(IsDBNull(r(4)), 0, r(4))
        If Not IsDBNull(r(5)) Then _date = r(5)
        _clientID = IIf(IsDBNull(r(6)), 0, r(6))
        _SalesPersonID = IIf(IsDBNull(r(7)), 0, r(7))
        _porder = IIf(IsDBNull(r(8)), "", r(8))
        _CashAmount = IIf(IsDBNull(r(9)), 0, r(9))
        _CheckAmount = IIf(IsDBNull(r(10)), 0, r(10))
        _ATMAmount = IIf(IsDBNull(r(11)), 0, r(11))
        _refno = IIf(IsDBNull(r(12)), "", r(12))
        _CurrencyID = IIf(IsDBNull(r(13)), 0, r(13))
        Return True
    End Function

    ''' <summary>The purchase number (purid) stored on the voucher with this id, or 0.</summary>
    Public Shared Function PurchaseIDtopurID(ByVal _voucherid As Integer) As Integer
        Dim r As Object = center_FirstValue("select purid from voucher_hdr where voucherid = @voucherid and purid > 0", center_Par("@voucherid", _voucherid))
        Return IIf(IsDBNull(r), 0, r)
    End Function

    ''' <summary>
    ''' Undoes DeleteInvoice_header: the header of this id and type that was marked deleted with
    ''' this token (tokenIDinSave) on its last deleting day is live again, and so are the lines and
    ''' voucher rows deleted that day where the invoice has none live (deleting the invoice took them).
    ''' </summary>
    Public Shared Function Recover_Invoice_header(ByVal _invid As Integer, ByVal _type As Integer, ByVal _token As Integer) As Boolean
        Dim _deldate As Object = center_FirstValue("select max(deldate) from Invoice_header where id = @id and type = @type and tokenIDinSave = @token and deleted = 1",
                                                   center_Par("@id", _invid), center_Par("@type", _type), center_Par("@token", _token))
        If Not center_Execute("update Invoice_header set deleted = 0 where id = @id and type = @type and tokenIDinSave = @token and deleted = 1 and deldate = @deldate",
                               center_Par("@id", _invid), center_Par("@type", _type), center_Par("@token", _token), center_Par("@deldate", _deldate)) Then Return False
        If center_FirstValue("select count(*) from invoice_details where invoiceID = @id and vtype = @type and deleted = 0", center_Par("@id", _invid), center_Par("@type", _type)) = 0 Then
            center_Execute("update invoice_details set deleted = 0 where invoiceID = @id and vtype = @type and deleted = 1 and deldate = @deldate",
                           center_Par("@id", _invid), center_Par("@type", _type), center_Par("@deldate", _deldate))
        End If
        If center_FirstValue("select count(*) from voucher_dtls where voucherid = @id and vouchertype = @type and deleted = 0", center_Par("@id", _invid), center_Par("@type", _type)) = 0 Then
            center_Execute("update voucher_hdr set deleted = 0 where voucherid = @id and VoucherType = @type and deleted = 1 and deldate = @deldate; " _
                           & "update voucher_dtls set deleted = 0 where voucherid = @id and vouchertype = @type and deleted = 1 and deldate = @deldate",
                           center_Par("@id", _invid), center_Par("@type", _type), center_Par("@deldate", _deldate))
        End If
        Return True
    End Function
#End Region

#Region "sales persons and voucher images"
    ''' <summary>The ids of the sales persons as text, in id order.</summary>
    Public Shared Function listofSalespersons() As List(Of String)
        Return center_List("select id from salespersons order by id")
    End Function

    ''' <summary>First and last name of the sales person, or "".</summary>
    Public Shared Function ID2Salesperson(ByVal _id As Integer) As String
        Dim r() As Object = center_FirstRow("select name, family from salespersons where id = @id", center_Par("@id", _id))
        If r Is Nothing Then Return ""
        Return (IIf(IsDBNull(r(0)), "", r(0)) & " " & IIf(IsDBNull(r(1)), "", r(1))).Trim
    End Function

    ''' <summary>The next free images id: the highest id plus 1.</summary>
    Public Shared Function LastIDForImage() As Integer
        Dim r As Object = center_FirstValue("select max(id) from images")
        Return IIf(IsDBNull(r), 0, r) + 1
    End Function

    ''' <summary>The picture of the images row, or Nothing.</summary>
    Public Shared Function id_voucher_to_image(ByVal _id As Integer, ByVal _voucherID As Integer, ByVal _sortno As Integer) As Image
        Return center_Image(center_FirstValue("select [image] from images where id = @id and voucherID = @voucherID and sortno = @sortno",
                                                center_Par("@id", _id), center_Par("@voucherID", _voucherID), center_Par("@sortno", _sortno)))
    End Function

    ''' <summary>The thumbnail of the images row, or Nothing.</summary>
    Public Shared Function id_voucher_to_Thumbimage(ByVal _id As Integer, ByVal _voucherID As Integer, ByVal _sortno As Integer) As Image
        Return center_Image(center_FirstValue("select tumbimage from images where id = @id and voucherID = @voucherID and sortno = @sortno",
                                                center_Par("@id", _id), center_Par("@voucherID", _voucherID), center_Par("@sortno", _sortno)))
    End Function

    Public Shared Function Delete_id_voucher_image(ByVal _id As Integer, ByVal _voucherID As Integer, ByVal _sortno As Integer) As Boolean
        Return center_Execute("delete from images where id = @id and voucherID = @voucherID and sortno = @sortno",
                               center_Par("@id", _id), center_Par("@voucherID", _voucherID), center_Par("@sortno", _sortno))
    End Function
#End Region

#Region "helpers of this part (center_* serve Class_center.6.vb too)"
    Private Shared Function center_Par(ByVal _name As String, ByVal _value As Object) As SqlParameter
        Return New SqlParameter(_name, _value)
    End Function

    ''' <summary>The values of the first row the statement returns, or Nothing when it returns none.</summary>
    Private Shared Function center_FirstRow(ByVal _commandtext As String, ByVal ParamArray _parameters() As SqlParameter) As Object()
        Dim _command As New SqlCommand
        Dim _reader As SqlDataReader
        Dim _row() As Object = Nothing
        Dim _conn2 As New SqlConnection()
        _conn2.ConnectionString = ActiveDBConnection()
        _conn2.Close()
        _conn2.Open()
        With _command
            .Connection = _conn2
            .CommandType = CommandType.Text
            .CommandText = _commandtext
            .Parameters.AddRange(_parameters)
            _reader = .ExecuteReader()
            If _reader.HasRows Then
                _reader.Read()
                _row = New Object(_reader.FieldCount - 1) {}
                _reader.GetValues(_row)
            End If
        End With
        _conn2.Close()
        Return _row
    End Function

    ''' <summary>The first column of the first row, or DBNull.Value when there is no row.</summary>
    Private Shared Function center_FirstValue(ByVal _commandtext As String, ByVal ParamArray _parameters() As SqlParameter) As Object
        Dim _row() As Object = center_FirstRow(_commandtext, _parameters)
        If _row Is Nothing Then Return DBNull.Value
        Return _row(0)
    End Function

    ''' <summary>The first column of every row as text (a null gives "").</summary>
    Private Shared Function center_List(ByVal _commandtext As String, ByVal ParamArray _parameters() As SqlParameter) As List(Of String)
        Dim _list As New List(Of String)
        Dim _command As New SqlCommand
        Dim _reader As SqlDataReader
        Dim _conn2 As New SqlConnection()
        _conn2.ConnectionString = ActiveDBConnection()
        _conn2.Close()
        _conn2.Open()
        With _command
            .Connection = _conn2
            .CommandType = CommandType.Text
            .CommandText = _commandtext
            .Parameters.AddRange(_parameters)
            _reader = .ExecuteReader()
            If _reader.HasRows Then
                While _reader.Read()
                    _list.Add(IIf(IsDBNull(_reader.Item(0)), "", _reader.Item(0).ToString))
                End While
            End If
        End With
        _conn2.Close()
        Return _list
    End Function

    ''' <summary>Runs one statement; True when it changed at least one row.</summary>
    Private Shared Function center_Execute(ByVal _commandtext As String, ByVal ParamArray _parameters() As SqlParameter) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            .CommandText = _commandtext
            .Parameters.AddRange(_parameters)
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>A text column of the active profile, "" when null or when no profile is active.</summary>
    Private Shared Function center_ActiveProfileText(ByVal _column As String) As String
        Dim r As Object = center_FirstValue("select " & _column & " from profiles where isActive = 1")
        Return IIf(IsDBNull(r), "", r)
    End Function

    ''' <summary>Turns the bytes of an image column into an Image; a null gives Nothing.</summary>
    Private Shared Function center_Image(ByVal _value As Object) As Image
        If IsDBNull(_value) Then Return Nothing
        Dim myConverter22 As New ImageConverter
        Return DirectCast(myConverter22.ConvertFrom(_value), Image)
    End Function

    ''' <summary>Writes a picture into an image column of the active profile; Nothing stores NULL.</summary>
    Private Shared Function center_Save_Profile_image(ByVal _column As String, ByVal _image As Image) As Boolean
        Dim _w As Object = DBNull.Value
        If _image IsNot Nothing Then
            Dim myConverter22 As New ImageConverter
            _w = myConverter22.ConvertTo(_image, GetType(Byte()))
        End If
        Dim _p As New SqlParameter("@_image", SqlDbType.Image, 0, ParameterDirection.Input, 0, 0, _column, DataRowVersion.Current, False, _w, "", "", "")
        Return center_Execute("update profiles set " & _column & " = @_image where isActive = 1", _p)
    End Function

    ''' <summary>Adds the settings row ID 1 when setting01 has none yet, so the updates above have a row to change.</summary>
    Private Shared Sub center_seting01_row()
        If center_FirstRow("select ID from setting01 where ID = 1") Is Nothing Then
            center_Execute("insert into setting01 (ID, Active) values (1, 1)")
        End If
    End Sub
#End Region

End Class
