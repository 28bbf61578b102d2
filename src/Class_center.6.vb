Imports System.Data.SqlClient

''' <summary>
''' Items, stock, serials and price codes; stores, branches, POS devices and sales persons; travel
''' and hostel; warehousing; the gold laboratory. Every member opens its own connection from
''' ActiveDBConnection() in the same way as the rest of this class, through the center_ helpers at
''' the end of this part. A LastIDfor… member gives the highest id of its table plus 1 (1 for an
''' empty table), deleted rows included, so an id is never given twice.
''' </summary>
Partial Public Class Class_center

#Region "items, stock, serials, price codes"
    ''' <summary>The next free item id.</summary>
    Public Shared Function LastIDforItems() As Integer
        Return center_NextID("select max(id) from items")
    End Function

    ''' <summary>
    ''' Adds one item. The code goes to barcode2, the comments to description, the last purchase
    ''' price also to beginningPrice (the third price the form passes). deleted is written as 0 so
    ''' the item shows in the lists, which read only rows with deleted = 0, and beginningInventory as 0
    ''' so the profit batch (ItemID_to_Profit) adds no NULL. No picture is stored as NULL.
    ''' </summary>
    Public Shared Function SaveNewItems(ByVal _id As Integer, ByVal _itemCode As String, ByVal _name As String, ByVal _model As String,
                                        ByVal _brand As String, ByVal _barcode1 As String, ByVal _partno As String, ByVal _image As Image,
                                        ByVal _country As String, ByVal _TRAno As String, ByVal _color As String, ByVal _fixedprc As Boolean,
                                        ByVal _description As String, ByVal _service As Boolean, ByVal _lastPurchasePrice As Decimal,
                                        ByVal _lastSalesPrice As Decimal, ByVal _beginningPrice As Decimal) As Boolean
        Return center_Execute("insert into items (id, barcode2, name, model, brand, barcode1, partno, image, country, TRAno, color, fixedprc, " _
                               & "description, Service, LastPurchasePrice, LastSalesPrice, beginningPrice, beginningInventory, deleted) values (@id, @barcode2, " _
                               & "@name, @model, @brand, @barcode1, @partno, @image, @country, @TRAno, @color, @fixedprc, @description, " _
                               & "@Service, @LastPurchasePrice, @LastSalesPrice, @beginningPrice, 0, 0)",
                               center_Par("@id", _id), center_Par("@barcode2", If(_itemCode, "").Trim), center_Par("@name", If(_name, "").Trim),
                               center_Par("@model", If(_model, "").Trim), center_Par("@brand", If(_brand, "").Trim),
                               center_Par("@barcode1", If(_barcode1, "").Trim), center_Par("@partno", If(_partno, "").Trim),
                               center_ImagePar("@image", _image), center_Par("@country", If(_country, "").Trim),
                               center_Par("@TRAno", If(_TRAno, "").Trim), center_Par("@color", If(_color, "").Trim),
                               center_Par("@fixedprc", _fixedprc), center_Par("@description", If(_description, "")),
                               center_Par("@Service", _service), center_Par("@LastPurchasePrice", _lastPurchasePrice),
                               center_Par("@LastSalesPrice", _lastSalesPrice), center_Par("@beginningPrice", _beginningPrice))
    End Function

    ''' <summary>
    ''' Rewrites the same columns SaveNewItems writes, for the item with this id that is not
    ''' deleted. The second argument (the form passes 1) is not stored.
    ''' </summary>
    Public Shared Function UpdateItemsbyID(ByVal _id As Integer, ByVal _flag As Integer, ByVal _itemCode As String, ByVal _name As String,
                                           ByVal _model As String, ByVal _brand As String, ByVal _barcode1 As String, ByVal _partno As String,
                                           ByVal _image As Image, ByVal _country As String, ByVal _TRAno As String, ByVal _color As String,
                                           ByVal _fixedprc As Boolean, ByVal _description As String, ByVal _service As Boolean,
                                           ByVal _lastPurchasePrice As Decimal, ByVal _lastSalesPrice As Decimal, ByVal _beginningPrice As Decimal) As Boolean
        Return center_Execute("update items set barcode2 = @barcode2, name = @name, model = @model, brand = @brand, barcode1 = @barcode1, " _
                               & "partno = @partno, image = @image, country = @country, TRAno = @TRAno, color = @color, fixedprc = @fixedprc, " _
                               & "description = @description, Service = @Service, LastPurchasePrice = @LastPurchasePrice, " _
                               & "LastSalesPrice = @LastSalesPrice, beginningPrice = @beginningPrice where id = @id and deleted = 0",
                               center_Par("@barcode2", If(_itemCode, "").Trim), center_Par("@name", If(_name, "").Trim),
                               center_Par("@model", If(_model, "").Trim), center_Par("@brand", If(_brand, "").Trim),
                               center_Par("@barcode1", If(_barcode1, "").Trim), center_Par("@partno", If(_partno, "").Trim),
                               center_ImagePar("@image", _image), center_Par("@country", If(_country, "").Trim),
                               center_Par("@TRAno", If(_TRAno, "").Trim), center_Par("@color", If(_color, "").Trim),
                               center_Par("@fixedprc", _fixedprc), center_Par("@description", If(_description, "")),
                               center_Par("@Service", _service), center_Par("@LastPurchasePrice", _lastPurchasePrice),
                               center_Par("@LastSalesPrice", _lastSalesPrice), center_Par("@beginningPrice", _beginningPrice),
                               center_Par("@id", _id))
    End Function

    ''' <summary>Marks the item deleted (with today's date), so the lists and pickers, which read deleted = 0, leave it out.</summary>
    Public Shared Function DeleteItem(ByVal _id As Integer) As Boolean
        Return center_Execute("update items set deleted = 1, deldate = @deldate where id = @id and deleted = 0", center_Par("@deldate", Today), center_Par("@id", _id))
    End Function

    ''' <summary>True when an item that is not deleted has this barcode.</summary>
    Public Shared Function ItemBarcode_exists(ByVal _barcode As String) As Boolean
        Return center_FirstRow("select id from items where barcode1 = @barcode1 and deleted = 0", center_Par("@barcode1", If(_barcode, ""))) IsNot Nothing
    End Function

    ''' <summary>True when an item that is not deleted has this id.</summary>
    Public Shared Function ItemID_exists(ByVal _id As Integer) As Boolean
        Return center_FirstRow("select id from items where id = @id and deleted = 0", center_Par("@id", _id)) IsNot Nothing
    End Function

    ''' <summary>The name of the item, or "" for an unknown id.</summary>
    Public Shared Function ItemID_to_name(ByVal _id As Integer) As String
        Dim r As Object = center_FirstValue("select name from items where id = @id", center_Par("@id", _id))
        Return IIf(IsDBNull(r), "", r)
    End Function

    ''' <summary>
    ''' Name, brand, model and colour of the item joined by spaces, for example "Phone Nokia 3310
    ''' Blue". An unknown id gives "", which the forms take as "no such item".
    ''' </summary>
    Public Shared Function ItemID_to_FullNameProduct(ByVal _id As Integer) As String
        Dim r() As Object = center_FirstRow("select name, brand, model, color from items where id = @id", center_Par("@id", _id))
        If r Is Nothing Then Return ""
        Dim _full As String = ""
        For Each v As Object In r
            If Not IsDBNull(v) AndAlso v.ToString.Trim.Length > 0 Then _full = _full & " " & v.ToString.Trim
        Next
        Return _full.Trim
    End Function

    ''' <summary>The description (comments) of the item, or "".</summary>
    Public Shared Function ItemID_to_description(ByVal _id As Integer) As String
        Dim r As Object = center_FirstValue("select description from items where id = @id", center_Par("@id", _id))
        Return IIf(IsDBNull(r), "", r)
    End Function

    ''' <summary>The colour of the item, or "".</summary>
    Public Shared Function ItemID_to_color(ByVal _id As Integer) As String
        Dim r As Object = center_FirstValue("select color from items where id = @id", center_Par("@id", _id))
        Return IIf(IsDBNull(r), "", r)
    End Function

    ''' <summary>The stored picture bytes of the item, or DBNull.Value when it has none or the id is unknown.</summary>
    Public Shared Function ItemID_to_image(ByVal _id As Integer) As Object
        Return center_FirstValue("select image from items where id = @id", center_Par("@id", _id))
    End Function

    ''' <summary>The stored quantity on hand, or 0.</summary>
    Public Shared Function ItemID_to_QtyOnHand(ByVal _id As Integer) As Decimal
        Dim r As Object = center_FirstValue("select QtyOnHand from items where id = @id", center_Par("@id", _id))
        Return IIf(IsDBNull(r), 0, r)
    End Function

    ''' <summary>Writes the quantity on hand of the item.</summary>
    Public Shared Function ItemID_UpdateQtyOnHand(ByVal _id As Integer, ByVal _qty As Decimal) As Boolean
        Return center_Execute("update items set QtyOnHand = @QtyOnHand where id = @id", center_Par("@QtyOnHand", _qty), center_Par("@id", _id))
    End Function

    ''' <summary>Total quantity of the item on purchase lines (vtype 1) that are not deleted, or 0.</summary>
    Public Shared Function ItemID_to_PurchaseQTY(ByVal _id As Integer) As Decimal
        Dim r As Object = center_FirstValue("select sum(qty) from invoice_details where itemid = @itemid and vtype = 1 and deleted = 0", center_Par("@itemid", _id))
        Return IIf(IsDBNull(r), 0, r)
    End Function

    ''' <summary>Total quantity of the item on sales lines (vtype 2) that are not deleted, or 0.</summary>
    Public Shared Function ItemID_to_SalesQTY(ByVal _id As Integer) As Decimal
        Dim r As Object = center_FirstValue("select sum(qty) from invoice_details where itemid = @itemid and vtype = 2 and deleted = 0", center_Par("@itemid", _id))
        Return IIf(IsDBNull(r), 0, r)
    End Function

    ''' <summary>The distinct names of the items that are not deleted (empty ones left out).</summary>
    Public Shared Function listofProductsNames() As List(Of String)
        Return center_NonEmptyList("select distinct [name] from [items] where (deleted = 0)")
    End Function

    ''' <summary>The distinct brands of the items that are not deleted.</summary>
    Public Shared Function listofProductsBrands() As List(Of String)
        Return center_NonEmptyList("select distinct [brand] from [items] where (deleted = 0)")
    End Function

    ''' <summary>The distinct models of the items that are not deleted.</summary>
    Public Shared Function listofProductsmodels() As List(Of String)
        Return center_NonEmptyList("select distinct [model] from [items] where (deleted = 0)")
    End Function

    ''' <summary>The distinct colours of the items that are not deleted.</summary>
    Public Shared Function listofProductsColors() As List(Of String)
        Return center_NonEmptyList("select distinct [color] from [items] where (deleted = 0)")
    End Function

    ''' <summary>The distinct countries of the items that are not deleted.</summary>
    Public Shared Function listofProductsCountry() As List(Of String)
        Return center_NonEmptyList("select distinct [country] from [items] where (deleted = 0)")
    End Function

    ''' <summary>
    ''' The purchase number (purno) of a serial with this IMEI, or "none" when no purchase holds it.
    ''' </summary>
    Public Shared Function IMEIExist(ByVal _imei As String) As String
        Dim r() As Object = center_FirstRow("select purno from serials where imei = @imei", center_Par("@imei", If(_imei, "").Trim))
        If r Is Nothing Then Return "none"
        Return IIf(IsDBNull(r(0)), "", r(0))
    End Function

    ''' <summary>The item id of the serial with this IMEI that is still in stock (exist = 1), or 0.</summary>
    Public Shared Function IMEI2itemid(ByVal _imei As String) As Integer
        Dim r As Object = center_FirstValue("select itemid from serials where imei = @imei and exist = 1", center_Par("@imei", If(_imei, "").Trim))
        Return IIf(IsDBNull(r), 0, r)
    End Function

    ''' <summary>True when a serial with this IMEI is still in stock (exist = 1), so it can be sold.</summary>
    Public Shared Function IMEI2QtyExist(ByVal _imei As String) As Boolean
        Return center_FirstRow("select itemid from serials where imei = @imei and exist = 1", center_Par("@imei", If(_imei, "").Trim)) IsNot Nothing
    End Function

    ''' <summary>Marks the serial in stock with this IMEI sold (exist = 0) by the invoice, with its number, id and sales price.</summary>
    Public Shared Function IMEI_Sold(ByVal _imei As String, ByVal _invno As String, ByVal _invid As Integer, ByVal _salesprice As Decimal) As Boolean
        Return center_Execute("update serials set exist = 0, invno = @invno, invid = @invid, sprice = @sprice where imei = @imei and imei <> '' and exist = 1",
                               center_Par("@invno", If(_invno, "")), center_Par("@invid", _invid), center_Par("@sprice", _salesprice), center_Par("@imei", If(_imei, "").Trim))
    End Function

    ''' <summary>Marks the purchase line with this uid sold, so the purchased units list no longer offers it.</summary>
    Public Shared Function UID_Sold(ByVal _uid As Integer) As Boolean
        Return center_Execute("update invoice_details set sold = 1 where uid = @uid and vtype = 1", center_Par("@uid", _uid))
    End Function

    ''' <summary>
    ''' Gives back what the live lines of an invoice took, before they are replaced: their quantities to the items'
    ''' stock, their serials (sold by IMEI_Sold) to the stock and their purchased units (sold by UID_Sold) to the list.
    ''' </summary>
    Public Shared Function Invoice_rows_BackToStock(ByVal _invoiceID As Integer, ByVal _vtype As Integer) As Boolean
        center_Execute("update serials set exist = 1, invno = '', invid = 0 where invid = @invid and exist = 0", center_Par("@invid", _invoiceID))
        center_Execute("update invoice_details set sold = 0 where vtype = 1 and uid in (select SoldOutNo from invoice_details " _
                       & "where invoiceID = @invoiceID and vtype = @vtype and deleted = 0)", center_Par("@invoiceID", _invoiceID), center_Par("@vtype", _vtype))
        Return center_Execute("update items set QtyOnHand = isnull(QtyOnHand, 0) + (select sum(qty) from invoice_details where itemID = items.id " _
                               & "and invoiceID = @invoiceID and vtype = @vtype and deleted = 0) " _
                               & "where id in (select itemID from invoice_details where invoiceID = @invoiceID and vtype = @vtype and deleted = 0)",
                               center_Par("@invoiceID", _invoiceID), center_Par("@vtype", _vtype))
    End Function

    ''' <summary>The sales price of the price code with this id, or 0.</summary>
    Public Shared Function PriceCodeIDtoSalesPrice(ByVal _id As Integer) As Decimal
        Dim r As Object = center_FirstValue("select salesPrice from pricecodes where id = @id", center_Par("@id", _id))
        Return IIf(IsDBNull(r), 0, r)
    End Function

    ''' <summary>
    ''' Gives every item that is not deleted and has no beginning price (NULL or 0) its last purchase
    ''' price as beginning price, the same fallback the profit calculation uses.
    ''' </summary>
    Public Shared Function Stp_Updateitems_beginningPrice() As Boolean
        Return center_Execute("update items set beginningPrice = LastPurchasePrice where (beginningPrice is null or beginningPrice = 0) " _
                               & "and LastPurchasePrice is not null and deleted = 0")
    End Function

    ''' <summary>The next free uid of the invoice lines.</summary>
    Public Shared Function LastUIDforpurchasediTems() As Integer
        Return center_NextID("select max(uid) from invoice_details")
    End Function

    ''' <summary>
    ''' Numbers the purchase lines (vtype 1, not deleted) that have no uid yet, going on from the
    ''' highest uid: with 7 the highest, three new lines get 8, 9 and 10.
    ''' </summary>
    Public Shared Function UpdateUIDforpurchasediTems() As Boolean
        Return center_Execute("Declare @SRNO INT = @lastuid; " _
                               & "UPDATE invoice_details Set @SRNO = uid = @SRNO + 1 where uid is null and vtype = 1 and deleted = 0;",
                               center_Par("@lastuid", LastUIDforpurchasediTems() - 1))
    End Function
#End Region

#Region "stores, branches, POS devices, sales persons"
    ''' <summary>The next free store id.</summary>
    Public Shared Function LastIDforStores() As Integer
        Return center_NextID("select max(id) from stores")
    End Function

    ''' <summary>Adds one store. Empty texts are stored as "", not NULL, so the stores grid can load them back.</summary>
    Public Shared Function AddNewStores(ByVal _id As Integer, ByVal _storeName As String, ByVal _city As String, ByVal _country As String,
                                        ByVal _manager As String, ByVal _tel As String, ByVal _address As String, ByVal _description As String) As Boolean
        Return center_Execute("insert into stores (id, storeName, city, country, Manager, tel, address, description) " _
                               & "values (@id, @storeName, @city, @country, @Manager, @tel, @address, @description)",
                               center_Par("@id", _id), center_Par("@storeName", If(_storeName, "")), center_Par("@city", If(_city, "")),
                               center_Par("@country", If(_country, "")), center_Par("@Manager", If(_manager, "")), center_Par("@tel", If(_tel, "")),
                               center_Par("@address", If(_address, "")), center_Par("@description", If(_description, "")))
    End Function

    ''' <summary>Rewrites the store with this id.</summary>
    Public Shared Function UpdateStores(ByVal _id As Integer, ByVal _storeName As String, ByVal _city As String, ByVal _country As String,
                                        ByVal _manager As String, ByVal _tel As String, ByVal _address As String, ByVal _description As String) As Boolean
        Return center_Execute("update stores set storeName = @storeName, city = @city, country = @country, Manager = @Manager, tel = @tel, " _
                               & "address = @address, description = @description where id = @id",
                               center_Par("@storeName", If(_storeName, "")), center_Par("@city", If(_city, "")),
                               center_Par("@country", If(_country, "")), center_Par("@Manager", If(_manager, "")), center_Par("@tel", If(_tel, "")),
                               center_Par("@address", If(_address, "")), center_Par("@description", If(_description, "")), center_Par("@id", _id))
    End Function

    ''' <summary>
    ''' One entry per store in id order, written as id-name, for example "1-General Warehouse". The
    ''' sales form reads the store id back from the front of the entry.
    ''' </summary>
    Public Shared Function listofStores() As List(Of String)
        Dim _list As New List(Of String)
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text
        Cmd.CommandText = "select id, storeName from stores order by id"
        Dr = Cmd.ExecuteReader
        If Dr.HasRows = True Then
            While Dr.Read()
                _list.Add(Dr("id").ToString & "-" & IIf(IsDBNull(Dr("storeName")), "", Dr("storeName")).ToString.Trim)
            End While
        End If
        cn.Close()
        Return _list
    End Function

    ''' <summary>The next free branch id.</summary>
    Public Shared Function LastIDforbranch() As Integer
        Return center_NextID("select max(id) from branch")
    End Function

    ''' <summary>Adds one branch with its name.</summary>
    Public Shared Function AddNewBranch(ByVal _id As Integer, ByVal _branchName As String) As Boolean
        Return center_Execute("insert into branch (id, branchName) values (@id, @branchName)",
                               center_Par("@id", _id), center_Par("@branchName", If(_branchName, "")))
    End Function

    ''' <summary>The next free POS device id.</summary>
    Public Shared Function LastIDforPOSList() As Integer
        Return center_NextID("select max(id) from poslist")
    End Function

    ''' <summary>Adds one POS device and the bank account its takings are deposited to.</summary>
    Public Shared Function AddNewPOSDEVICE(ByVal _id As Integer, ByVal _name As String, ByVal _bankAccountID As Integer, ByVal _bankAccountName As String) As Boolean
        Return center_Execute("insert into poslist (id, name, DeposittoBankAccount, DepositToBankAccountName) values (@id, @name, @account, @accountName)",
                               center_Par("@id", _id), center_Par("@name", If(_name, "")), center_Par("@account", _bankAccountID),
                               center_Par("@accountName", If(_bankAccountName, "")))
    End Function

    ''' <summary>The next free sales person id.</summary>
    Public Shared Function LastIDforSalesperson() As Integer
        Return center_NextID("select max(id) from salespersons")
    End Function

    ''' <summary>Adds one sales person with the commission percentage; the last text is the position.</summary>
    Public Shared Function AddNewSalesperson(ByVal _id As Integer, ByVal _name As String, ByVal _family As String, ByVal _mobile As String,
                                             ByVal _email As String, ByVal _percentage As Decimal, ByVal _position As String) As Boolean
        Return center_Execute("insert into salespersons (id, name, family, mobile, email, percentage, position) " _
                               & "values (@id, @name, @family, @mobile, @email, @percentage, @position)",
                               center_Par("@id", _id), center_Par("@name", If(_name, "")), center_Par("@family", If(_family, "")),
                               center_Par("@mobile", If(_mobile, "")), center_Par("@email", If(_email, "")),
                               center_Par("@percentage", _percentage), center_Par("@position", If(_position, "")))
    End Function
#End Region

#Region "travel and hostel"
    ''' <summary>The next free passenger id.</summary>
    Public Shared Function LastIDforpassenger() As Integer
        Return center_NextID("select max(id) from passengers")
    End Function

    ''' <summary>The next free passport id.</summary>
    Public Shared Function LastIDforPassport() As Integer
        Return center_NextID("select max(id) from passports")
    End Function

    ''' <summary>The next free visa voucher id.</summary>
    Public Shared Function LastIDforvisaVoucher() As Integer
        Return center_NextID("select max(voucherID) from visa")
    End Function

    ''' <summary>The next free ticket voucher id.</summary>
    Public Shared Function LastIDforticketVoucher() As Integer
        Return center_NextID("select max(voucherid) from tickets")
    End Function

    ''' <summary>
    ''' Adds one ticket voucher: its date, sales person, remarks, ticket number, the flight (date, number,
    ''' airline, route, class) and the passenger.
    ''' </summary>
    Public Shared Function AddTicket(ByVal _voucherid As Integer, ByVal _entryDate As Date, ByVal _salesperson As Integer, ByVal _remarks As String,
                                     ByVal _ticketID As Integer, ByVal _goDate As Date, ByVal _goFlightNo As String, ByVal _goAirline As Integer,
                                     ByVal _goDestination As String, ByVal _passengerID As Integer, ByVal _goClass As Integer) As Boolean
        Return center_Execute("insert into tickets (voucherid, entryDate, Salesperson, remarks, ticketID, GoDate, GoFlightNo, GoAirline, GoDestination, PassengerID, GoClass) " _
                               & "values (@voucherid, @entryDate, @Salesperson, @remarks, @ticketID, @GoDate, @GoFlightNo, @GoAirline, @GoDestination, @PassengerID, @GoClass)",
                               center_Par("@voucherid", _voucherid), center_Par("@entryDate", _entryDate.Date), center_Par("@Salesperson", _salesperson),
                               center_Par("@remarks", If(_remarks, "")), center_Par("@ticketID", _ticketID), center_Par("@GoDate", _goDate.Date),
                               center_Par("@GoFlightNo", If(_goFlightNo, "")), center_Par("@GoAirline", _goAirline),
                               center_Par("@GoDestination", If(_goDestination, "")), center_Par("@PassengerID", _passengerID), center_Par("@GoClass", _goClass))
    End Function

    ''' <summary>
    ''' Adds one passenger. The form passes the last name before the first name. sex is 1 for male
    ''' and 2 for female.
    ''' </summary>
    Public Shared Function Addpassenger(ByVal _id As Integer, ByVal _lname As String, ByVal _name As String, ByVal _dob As Date,
                                        ByVal _passportID As Integer, ByVal _profession As String, ByVal _father As String,
                                        ByVal _nationality As String, ByVal _sex As Integer, ByVal _passportno As String) As Boolean
        Return center_Execute("insert into passengers (id, name, lname, dob, passportID, profession, father, nationality, sex, passportno) " _
                               & "values (@id, @name, @lname, @dob, @passportID, @profession, @father, @nationality, @sex, @passportno)",
                               center_Par("@id", _id), center_Par("@name", If(_name, "")), center_Par("@lname", If(_lname, "")),
                               center_Par("@dob", _dob.Date), center_Par("@passportID", _passportID), center_Par("@profession", If(_profession, "")),
                               center_Par("@father", If(_father, "")), center_Par("@nationality", If(_nationality, "")), center_Par("@sex", _sex),
                               center_Par("@passportno", If(_passportno, "")))
    End Function

    ''' <summary>Rewrites the passenger with this id; the arguments are those of Addpassenger.</summary>
    Public Shared Function UpdatePassenger(ByVal _id As Integer, ByVal _lname As String, ByVal _name As String, ByVal _dob As Date,
                                           ByVal _passportID As Integer, ByVal _profession As String, ByVal _father As String,
                                           ByVal _nationality As String, ByVal _sex As Integer, ByVal _passportno As String) As Boolean
        Return center_Execute("update passengers set name = @name, lname = @lname, dob = @dob, passportID = @passportID, profession = @profession, " _
                               & "father = @father, nationality = @nationality, sex = @sex, passportno = @passportno where id = @id",
                               center_Par("@name", If(_name, "")), center_Par("@lname", If(_lname, "")),
                               center_Par("@dob", _dob.Date), center_Par("@passportID", _passportID), center_Par("@profession", If(_profession, "")),
                               center_Par("@father", If(_father, "")), center_Par("@nationality", If(_nationality, "")), center_Par("@sex", _sex),
                               center_Par("@passportno", If(_passportno, "")), center_Par("@id", _id))
    End Function

    ''' <summary>Adds one passport: its number (serialno), issue and expiry dates, place and country of issue, and its scan if any.</summary>
    Public Shared Function Addpassport(ByVal _id As Integer, ByVal _serialno As String, ByVal _issue As Date, ByVal _expire As Date,
                                       ByVal _place As String, ByVal _country As String, Optional ByVal _scan As Image = Nothing) As Boolean
        Return center_Execute("insert into passports (id, serialno, issue, expire, place, country, scan) values (@id, @serialno, @issue, @expire, @place, @country, @scan)",
                               center_Par("@id", _id), center_Par("@serialno", If(_serialno, "")), center_Par("@issue", _issue.Date),
                               center_Par("@expire", _expire.Date), center_Par("@place", If(_place, "")), center_Par("@country", If(_country, "")),
                               center_ImagePar("@scan", _scan))
    End Function

    ''' <summary>The next free room id.</summary>
    Public Shared Function LastIDforRooms() As Integer
        Return center_NextID("select max(roomid) from rooms")
    End Function

    ''' <summary>Adds one room with its name, number of beds, floor, description and block.</summary>
    Public Shared Function AddNewRoom(ByVal _roomid As Integer, ByVal _name As String, ByVal _beds As Integer, ByVal _floorno As Integer,
                                      ByVal _description As String, ByVal _blockno As Integer) As Boolean
        Return center_Execute("insert into rooms (roomid, name, beds, floorno, description, blockno) values (@roomid, @name, @beds, @floorno, @description, @blockno)",
                               center_Par("@roomid", _roomid), center_Par("@name", If(_name, "")), center_Par("@beds", _beds),
                               center_Par("@floorno", _floorno), center_Par("@description", If(_description, "")), center_Par("@blockno", _blockno))
    End Function

    ''' <summary>The ids of all rooms in order, for the bed form's room list.</summary>
    Public Shared Function listofRoomID() As List(Of Integer)
        Dim _list As New List(Of Integer)
        For Each s As String In center_NonEmptyList("select roomid from rooms order by roomid")
            _list.Add(CInt(s))
        Next
        Return _list
    End Function

    ''' <summary>The next free bed id.</summary>
    Public Shared Function LastIDforbeds() As Integer
        Return center_NextID("select max(BedID) from beds")
    End Function

    ''' <summary>Adds one bed to a room. A new bed is free (isFull = 0).</summary>
    Public Shared Function AddNewBeds(ByVal _bedID As Integer, ByVal _bedName As String, ByVal _roomid As Integer) As Boolean
        Return center_Execute("insert into beds (BedID, BedName, roomid, isFull) values (@BedID, @BedName, @roomid, 0)",
                               center_Par("@BedID", _bedID), center_Par("@BedName", If(_bedName, "")), center_Par("@roomid", _roomid))
    End Function

    ''' <summary>
    ''' The account id (stays.PassengerID) of the guest who occupies the bed, that is who has a stay
    ''' on it that is not checked out, or 0 when the bed is free.
    ''' </summary>
    Public Shared Function BedID_exist(ByVal _bedID As Integer) As Integer
        Dim r As Object = center_FirstValue("select PassengerID from stays where BedID = @BedID and (CheckedOut = 0 or CheckedOut is null)", center_Par("@BedID", _bedID))
        Return IIf(IsDBNull(r), 0, r)
    End Function

    ''' <summary>True when the account has a stay that is not checked out.</summary>
    Public Shared Function AccountisInHotel(ByVal _accountID As Integer) As Boolean
        Return center_FirstRow("select BookID from stays where PassengerID = @PassengerID and (CheckedOut = 0 or CheckedOut is null)",
                                center_Par("@PassengerID", _accountID)) IsNot Nothing
    End Function

    ''' <summary>
    ''' For the account's stay that is not checked out: the rate per night, the date of entry, the
    ''' nights up to now (whole days since entry, as the current-passengers list counts them) and
    ''' nights × rate, for example 3 nights at 50 give 150. Returns False, leaving the outputs as
    ''' they were, when the account has no such stay.
    ''' </summary>
    Public Shared Function AccountisInHotelNights(ByVal _accountID As Integer, ByRef _ratePerNight As Decimal, ByRef _enterDate As Date,
                                                  ByRef _nights As Integer, ByRef _amount As Decimal) As Boolean
        Dim r() As Object = center_FirstRow("select RatePerNight, EnterDate from stays where PassengerID = @PassengerID and (CheckedOut = 0 or CheckedOut is null) order by EnterDate",
                                             center_Par("@PassengerID", _accountID))
        If r Is Nothing Then Return False
        _ratePerNight = IIf(IsDBNull(r(0)), 0, r(0))
        If Not IsDBNull(r(1)) Then _enterDate = r(1)
        _nights = (Now - _enterDate).Days
        If _nights < 0 Then _nights = 0
        _amount = _nights * _ratePerNight
        Return True
    End Function

    ''' <summary>
    ''' For the stay booked by this voucher: rate per night, entry and exit dates, nights, amount and
    ''' the guest's account id. Returns False, leaving the outputs as they were, when no stay has the
    ''' voucher.
    ''' </summary>
    Public Shared Function Booking_voucherID(ByVal _voucherID As Integer, ByRef _ratePerNight As Decimal, ByRef _enterDate As Date,
                                             ByRef _exitDate As Date, ByRef _nights As Integer, ByRef _amount As Decimal,
                                             ByRef _accountID As Integer) As Boolean
        Dim r() As Object = center_FirstRow("select RatePerNight, EnterDate, ExitDate, nights, Amount, PassengerID from stays where VoucherID = @VoucherID",
                                             center_Par("@VoucherID", _voucherID))
        If r Is Nothing Then Return False
        _ratePerNight = IIf(IsDBNull(r(0)), 0, r(0))
        If Not IsDBNull(r(1)) Then _enterDate = r(1)
        If Not IsDBNull(r(2)) Then _exitDate = r(2)
        _nights = IIf(IsDBNull(r(3)), 0, r(3))
        _amount = IIf(IsDBNull(r(4)), 0, r(4))
        _accountID = IIf(IsDBNull(r(5)), 0, r(5))
        Return True
    End Function
#End Region

#Region "warehousing"
    ''' <summary>The next free warehousing number.</summary>
    Public Shared Function LastIDforWarehousingNo() As Integer
        Return center_NextID("select max(id) from warehouse")
    End Function

    ''' <summary>True when a warehousing record with this number exists and is not deleted.</summary>
    Public Shared Function warehousingNo_Exist(ByVal _id As Integer) As Boolean
        Return center_FirstRow("select id from warehouse where id = @id and deleted = 0", center_Par("@id", _id)) IsNot Nothing
    End Function

    ''' <summary>The warehousing number whose exit was posted with this journal voucher, or 0.</summary>
    Public Shared Function warehousing_voucher2ID(ByVal _voucherID As Integer) As Integer
        Dim r As Object = center_FirstValue("select id from warehouse where voucherID = @voucherID and deleted = 0", center_Par("@voucherID", _voucherID))
        Return IIf(IsDBNull(r), 0, r)
    End Function

    ''' <summary>
    ''' Reads the warehousing record with this number (not deleted) into the outputs: customer
    ''' account, container no, rented size (location_size_sq), entry date, daily rate, barcode,
    ''' off-loading, loading and packaging charges, number of cartons/pallets (goods_size_sq),
    ''' description, weight, kind of goods (goods_model), unit of the quantity (qtytype), other
    ''' charges and their description, journal voucher, old and new numbers, whether it has exited
    ''' (output), total rent (total_payment), exit date and transport charges. A NULL number reads
    ''' as 0 and a NULL text as ""; a NULL date leaves its output as it was. Returns False, changing
    ''' nothing, when there is no such record.
    ''' </summary>
    Public Shared Function warehousing_load(ByVal _id As Integer, ByRef _cusid As Integer, ByRef _containerNo As String, ByRef _sizeSqft As Decimal,
                                            ByRef _enterDate As Date, ByRef _rateDay As Decimal, ByRef _barcode As String,
                                            ByRef _offLoading As Decimal, ByRef _onLoading As Decimal, ByRef _packaging As Decimal,
                                            ByRef _qty As Integer, ByRef _description As String, ByRef _weight As Decimal, ByRef _goodsType As String,
                                            ByRef _qtyType As String, ByRef _otherCharges As Decimal, ByRef _otherChargesDesc As String,
                                            ByRef _voucherID As Integer, ByRef _oldID As Integer, ByRef _newID As Integer, ByRef _exited As Boolean,
                                            ByRef _totalRent As Decimal, ByRef _exitDate As Date, ByRef _transport As Decimal) As Boolean
        Dim r() As Object = center_FirstRow("select cusid, container_no, location_size_sq, enter_date, rate_day, barcode, off_loading, on_loading, " _
                                             & "packaging, goods_size_sq, description, weight, goods_model, qtytype, othercharges, Othercharge_desc, " _
                                             & "voucherID, oldID, newID, output, total_payment, exit_date, TransportCharges " _
                                             & "from warehouse where id = @id and deleted = 0", center_Par("@id", _id))
        If r Is Nothing Then Return False
        _cusid = IIf(IsDBNull(r(0)), 0, r(0))
        _containerNo = IIf(IsDBNull(r(1)), "", r(1))
        _sizeSqft = IIf(IsDBNull(r(2)), 0, r(2))
        If Not IsDBNull(r(3)) Then _enterDate = r(3)
        _rateDay = IIf(IsDBNull(r(4)), 0, r(4))
        _barcode = IIf(IsDBNull(r(5)), "", r(5))
        _offLoading = IIf(IsDBNull(r(6)), 0, r(6))
        _onLoading = IIf(IsDBNull(r(7)), 0, r(7))
        _packaging = IIf(IsDBNull(r(8)), 0, r(8))
        _qty = IIf(IsDBNull(r(9)), 0, r(9))
        _description = IIf(IsDBNull(r(10)), "", r(10))
        _weight = IIf(IsDBNull(r(11)), 0, r(11))
        _goodsType = IIf(IsDBNull(r(12)), "", r(12))
        _qtyType = IIf(IsDBNull(r(13)), "", r(13))
        _otherCharges = IIf(IsDBNull(r(14)), 0, r(14))
        _otherChargesDesc = IIf(IsDBNull(r(15)), "", r(15))
        _voucherID = IIf(IsDBNull(r(16)), 0, r(16))
        _oldID = IIf(IsDBNull(r(17)), 0, r(17))
        _newID = IIf(IsDBNull(r(18)), 0, r(18))
        _exited = IIf(IsDBNull(r(19)), False, r(19))
        _totalRent = IIf(IsDBNull(r(20)), 0, r(20))
        If Not IsDBNull(r(21)) Then _exitDate = r(21)
        _transport = IIf(IsDBNull(r(22)), 0, r(22))
        Return True
    End Function

    ''' <summary>
    ''' Adds one warehousing record. The exit form uses it for the space left after a partial exit:
    ''' input = 1 and output = 0, so it shows again in the list of goods in store, and oldID is the
    ''' record it came from. The second date is the time of input; the date text goes to
    ''' last_settle_date.
    ''' </summary>
    Public Shared Function PostNewWarehouse(ByVal _id As Integer, ByVal _cusid As Integer, ByVal _containerNo As String, ByVal _qty As Integer,
                                            ByVal _sizeSqft As Decimal, ByVal _enterDate As Date, ByVal _inputTime As Date, ByVal _rateDay As Decimal,
                                            ByVal _offLoading As Decimal, ByVal _onLoading As Decimal, ByVal _packaging As Decimal,
                                            ByVal _description As String, ByVal _lastSettleDate As Date, ByVal _barcode As String,
                                            ByVal _packingType As Integer, ByVal _location As String, ByVal _warehouseno As Integer,
                                            ByVal _operator As String, ByVal _truckNo As String, ByVal _imageID As Integer, ByVal _days As Integer,
                                            ByVal _deleted As Boolean, ByVal _settled As Boolean, ByVal _input As Boolean, ByVal _output As Boolean,
                                            ByVal _contSize As Integer, ByVal _oldID As Integer, ByVal _weight As Decimal, ByVal _goodsType As String,
                                            ByVal _qtyType As String, ByVal _otherCharges As Decimal, ByVal _otherChargesDesc As String,
                                            ByVal _totalRent As Decimal) As Boolean
        Return center_Execute("insert into warehouse (id, cusid, container_no, goods_size_sq, location_size_sq, enter_date, inputtime, rate_day, " _
                               & "off_loading, on_loading, packaging, description, last_settle_date, barcode, packing_type, location, warehouseno, " _
                               & "Operator, truck_no, imageID, Days, deleted, settled, input, output, cont_size, oldID, weight, goods_model, qtytype, " _
                               & "othercharges, Othercharge_desc, total_payment) values (@id, @cusid, @container_no, @goods_size_sq, @location_size_sq, " _
                               & "@enter_date, @inputtime, @rate_day, @off_loading, @on_loading, @packaging, @description, @last_settle_date, @barcode, " _
                               & "@packing_type, @location, @warehouseno, @Operator, @truck_no, @imageID, @Days, @deleted, @settled, @input, @output, " _
                               & "@cont_size, @oldID, @weight, @goods_model, @qtytype, @othercharges, @Othercharge_desc, @total_payment)",
                               center_Par("@id", _id), center_Par("@cusid", _cusid), center_Par("@container_no", If(_containerNo, "")),
                               center_Par("@goods_size_sq", _qty), center_Par("@location_size_sq", _sizeSqft), center_Par("@enter_date", _enterDate.Date),
                               center_Par("@inputtime", _inputTime), center_Par("@rate_day", _rateDay), center_Par("@off_loading", _offLoading),
                               center_Par("@on_loading", _onLoading), center_Par("@packaging", _packaging), center_Par("@description", If(_description, "")),
                               center_Par("@last_settle_date", _lastSettleDate.Date), center_Par("@barcode", If(_barcode, "")),
                               center_Par("@packing_type", _packingType), center_Par("@location", If(_location, "")), center_Par("@warehouseno", _warehouseno),
                               center_Par("@Operator", If(_operator, "")), center_Par("@truck_no", If(_truckNo, "")), center_Par("@imageID", _imageID),
                               center_Par("@Days", _days), center_Par("@deleted", _deleted), center_Par("@settled", _settled), center_Par("@input", _input),
                               center_Par("@output", _output), center_Par("@cont_size", _contSize), center_Par("@oldID", _oldID), center_Par("@weight", _weight),
                               center_Par("@goods_model", If(_goodsType, "")), center_Par("@qtytype", If(_qtyType, "")),
                               center_Par("@othercharges", _otherCharges), center_Par("@Othercharge_desc", If(_otherChargesDesc, "")),
                               center_Par("@total_payment", _totalRent))
    End Function

    ''' <summary>
    ''' Posts the exit of a warehousing record (not deleted): exit date, output flag, the number kept
    ''' for the space left (newID), the journal voucher, the charges, the description and the total
    ''' rent. False when there is no such record.
    ''' </summary>
    Public Shared Function PostUpdateWarehouse(ByVal _id As Integer, ByVal _exitDate As Date, ByVal _output As Boolean, ByVal _newID As Integer,
                                               ByVal _voucherID As Integer, ByVal _offLoading As Decimal, ByVal _onLoading As Decimal,
                                               ByVal _packaging As Decimal, ByVal _description As String, ByVal _otherCharges As Decimal,
                                               ByVal _otherChargesDesc As String, ByVal _transport As Decimal, ByVal _transportDesc As String,
                                               ByVal _totalRent As Decimal) As Boolean
        Return center_Execute("update warehouse set exit_date = @exit_date, output = @output, newID = @newID, voucherID = @voucherID, " _
                               & "off_loading = @off_loading, on_loading = @on_loading, packaging = @packaging, description = @description, " _
                               & "othercharges = @othercharges, Othercharge_desc = @Othercharge_desc, TransportCharges = @TransportCharges, " _
                               & "Transport_desc = @Transport_desc, total_payment = @total_payment where id = @id and deleted = 0",
                               center_Par("@exit_date", _exitDate.Date), center_Par("@output", _output), center_Par("@newID", _newID),
                               center_Par("@voucherID", _voucherID), center_Par("@off_loading", _offLoading), center_Par("@on_loading", _onLoading),
                               center_Par("@packaging", _packaging), center_Par("@description", If(_description, "")),
                               center_Par("@othercharges", _otherCharges), center_Par("@Othercharge_desc", If(_otherChargesDesc, "")),
                               center_Par("@TransportCharges", _transport), center_Par("@Transport_desc", If(_transportDesc, "")),
                               center_Par("@total_payment", _totalRent), center_Par("@id", _id))
    End Function

    ''' <summary>Removes the warehousing record with this number, so the number can be posted anew.</summary>
    Public Shared Function DeleteWarehousing(ByVal _id As Integer) As Boolean
        Return center_Execute("delete from warehouse where id = @id", center_Par("@id", _id))
    End Function
#End Region

#Region "gold laboratory"
    ''' <summary>The next free id of the test receipts.</summary>
    Public Shared Function LastIDforTestInvoice() As Integer
        Return center_NextID("select max(id) from Gold_tests")
    End Function

    ''' <summary>The next packet number of the test receipts.</summary>
    Public Shared Function LastTestNoforTestInvoice() As Integer
        Return center_NextID("select max(testno) from Gold_tests")
    End Function

    ''' <summary>
    ''' Adds one test receipt. The date is stored twice: as a date and as the Shamsi number the form
    ''' builds (950715) in FDate. The time of delivery is the form's text "9:5" read as 09:05.
    ''' </summary>
    Public Shared Function AddTestGold(ByVal _id As Integer, ByVal _testno As Integer, ByVal _sampleType As Integer, ByVal _clientID As Integer,
                                       ByVal _mainWeight As Decimal, ByVal _sampleWeight As Decimal, ByVal _date As Date, ByVal _fdate As Integer,
                                       ByVal _metalType As Integer, ByVal _timeIn As String) As Boolean
        Return center_Execute("insert into Gold_tests (id, testno, SampleType, clientID, MainWeight, SampleWeight, date, FDate, MetalType, TimeIN) " _
                               & "values (@id, @testno, @SampleType, @clientID, @MainWeight, @SampleWeight, @date, @FDate, @MetalType, @TimeIN)",
                               center_Par("@id", _id), center_Par("@testno", _testno), center_Par("@SampleType", _sampleType),
                               center_Par("@clientID", _clientID), center_Par("@MainWeight", _mainWeight), center_Par("@SampleWeight", _sampleWeight),
                               center_Par("@date", _date.Date), center_Par("@FDate", _fdate.ToString), center_Par("@MetalType", _metalType),
                               center_Par("@TimeIN", TimeSpan.Parse(_timeIn)))
    End Function

    ''' <summary>The name of a metal code as the test form labels it: 1 gold, 2 silver, 3 platinum, 4 stone, 5 unknown; else "".</summary>
    Public Shared Function ID2MetalName(ByVal _metalType As Integer) As String
        Select Case _metalType
            Case 1
                Return "طلا"
            Case 2
                Return "نقره"
            Case 3
                Return "پلاتین"
            Case 4
                Return "سنگ"
            Case 5
                Return "نامشخص"
        End Select
        Return ""
    End Function

    ''' <summary>The name of the active laboratory profile, or "".</summary>
    Public Shared Function Gold_LabName() As String
        Return center_GoldProfile("labratoryName")
    End Function

    ''' <summary>The address of the active laboratory profile, or "".</summary>
    Public Shared Function Gold_L_Address() As String
        Return center_GoldProfile("Address")
    End Function

    ''' <summary>The first phone of the active laboratory profile, or "".</summary>
    Public Shared Function Gold_L_Phone1() As String
        Return center_GoldProfile("Phone1")
    End Function

    ''' <summary>The first packet text of the active laboratory profile, or "".</summary>
    Public Shared Function Gold_Text1() As String
        Return center_GoldProfile("Text1Pakat")
    End Function

    ''' <summary>The footer of the active laboratory profile, or "".</summary>
    Public Shared Function Gold_Footer() As String
        Return center_GoldProfile("footer")
    End Function

    ''' <summary>The manager of the active laboratory profile, or "".</summary>
    Public Shared Function Gold_Manager() As String
        Return center_GoldProfile("manager")
    End Function

    ''' <summary>Switches the input language to Farsi when a Farsi keyboard is installed; otherwise nothing changes.</summary>
    Public Shared Sub FarsiKeyboard()
        For Each _lang As InputLanguage In InputLanguage.InstalledInputLanguages
            If _lang.Culture.TwoLetterISOLanguageName = "fa" Then
                InputLanguage.CurrentInputLanguage = _lang
                Exit For
            End If
        Next
    End Sub
#End Region

#Region "helpers of this part (it also uses the center_* helpers of Class_center.5.vb)"
    ''' <summary>A picture as an image parameter: its bytes, or NULL when there is no picture.</summary>
    Private Shared Function center_ImagePar(ByVal _name As String, ByVal _image As Image) As SqlParameter
        Dim _bytes As Object = DBNull.Value
        If _image IsNot Nothing Then
            Dim myConverter22 As New ImageConverter
            _bytes = myConverter22.ConvertTo(_image, GetType(Byte()))
        End If
        Return New SqlParameter(_name, SqlDbType.Image, 0, ParameterDirection.Input, 0, 0, "image", DataRowVersion.Current, False, _bytes, "", "", "")
    End Function

    ''' <summary>The highest value the statement returns plus 1, or 1 when the table is empty.</summary>
    Private Shared Function center_NextID(ByVal _commandtext As String) As Integer
        Dim r As Object = center_FirstValue(_commandtext)
        Return IIf(IsDBNull(r), 0, r) + 1
    End Function

    ''' <summary>The first column of every row as text, leaving out NULL and empty values.</summary>
    Private Shared Function center_NonEmptyList(ByVal _commandtext As String, ByVal ParamArray _parameters() As SqlParameter) As List(Of String)
        Dim _list As New List(Of String)
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text
        Cmd.CommandText = _commandtext
        Cmd.Parameters.AddRange(_parameters)
        Dr = Cmd.ExecuteReader
        If Dr.HasRows = True Then
            While Dr.Read()
                If Not IsDBNull(Dr(0)) AndAlso Dr(0).ToString.Trim.Length > 0 Then _list.Add(Dr(0).ToString.Trim)
            End While
        End If
        cn.Close()
        Return _list
    End Function

    ''' <summary>One text column of the active laboratory profile, or "" when there is none.</summary>
    Private Shared Function center_GoldProfile(ByVal _column As String) As String
        Dim r As Object = center_FirstValue("select " & _column & " from Gold_Labratory_Profile where active = 1 order by id")
        Return IIf(IsDBNull(r), "", r)
    End Function
#End Region

End Class
