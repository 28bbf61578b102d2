' Shared lookup, update and parsing helpers for the items, invoice_details, Invoice_header and
' serials tables. Each database method builds its own SqlConnection from ActiveDBConnection(),
' runs one parameterized command, reads at most the first row and closes the connection before
' returning. When there is no row or the column is NULL, it returns a type default: 0, "" or
' False. Callers therefore cannot tell "missing" from a stored zero or empty value. No state is
' kept between calls, so they can be made in any order. The two priceCode parsers touch no
' database and only cut integers out of a code string.
Imports System.Data.SqlClient

Partial Public Class Class_center


    ''' <summary>
    ''' Returns the LastPurchasePrice column stored on the items row, not a value computed from
    ''' invoices. The select * fetches every column, but only this one is read.
    ''' </summary>
    Public Shared Function ItemID_to_LastPurchasePrice2(ByVal id As Integer) As Decimal
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim Result As Decimal
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        ' Close on a connection that was never opened has no effect, so this line changes nothing
        ' before Open.
        cn.Close()
        ' A failed Open is passed on to the caller. Every method in this class opens its connection
        ' this way.
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text
        Cmd.CommandText = "select * from items where(id = @id);"
        Cmd.Parameters.AddWithValue("@id", id)


        Dr = Cmd.ExecuteReader
        Result = 0

        If Dr.HasRows = True Then
            Dr.Read()
            ' IIf evaluates both arguments, so the column is read even when it is NULL. Only the
            ' chosen value is then converted to Decimal on assignment.
            Result = IIf(IsDBNull(Dr("LastPurchasePrice")) = True, 0, Dr("LastPurchasePrice"))
        End If
        cn.Close()
        Return Result
    End Function

    ''' <summary>
    ''' Takes the price from the non-deleted invoice_details row with vtype 2 whose invoiceID is
    ''' lowest. Example: rows on invoices 15 and 9 give the price from invoice 9. Rows sharing one
    ''' invoiceID are in no set order.
    ''' </summary>
    Public Shared Function ItemID_to_FirstSalesPrice(ByVal id As Integer) As Decimal
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim Result As Decimal
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text
        Cmd.CommandText = "SELECT top 1 [price] FROM [invoice_details]  where [vtype] = 2 And itemid = @itemid and deleted=0 order by invoiceID"
        Cmd.Parameters.AddWithValue("@itemid", id)


        Dr = Cmd.ExecuteReader
        Result = 0

        If Dr.HasRows = True Then
            Dr.Read()
            Result = IIf(IsDBNull(Dr("price")) = True, 0, Dr("price"))
        End If
        cn.Close()
        Return Result
    End Function

    ''' <summary>
    ''' Same as ItemID_to_FirstSalesPrice except that it filters on vtype = 1.
    ''' </summary>
    Public Shared Function ItemID_to_FirstPurchasePrice(ByVal id As Integer) As Decimal
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim Result As Decimal
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text
        Cmd.CommandText = "SELECT top 1 [price] FROM [invoice_details]  where [vtype] = 1 And itemid = @itemid  and deleted=0  order by invoiceID"
        Cmd.Parameters.AddWithValue("@itemid", id)


        Dr = Cmd.ExecuteReader
        Result = 0

        If Dr.HasRows = True Then
            Dr.Read()
            Result = IIf(IsDBNull(Dr("price")) = True, 0, Dr("price"))
        End If
        cn.Close()
        Return Result
    End Function

    ''' <summary>
    ''' Reads the stored LastSalesPrice column, which Save_Inventory_sales_purchasePrice2itemID
    ''' writes.
    ''' </summary>
    Public Shared Function ItemID_to_LastSalesPrice(ByVal id As Integer) As Decimal
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim Result As Decimal
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text
        Cmd.CommandText = "select LastSalesPrice from items where(id = @id);"
        Cmd.Parameters.AddWithValue("@id", id)


        Dr = Cmd.ExecuteReader
        Result = 0

        If Dr.HasRows = True Then
            Dr.Read()
            Result = IIf(IsDBNull(Dr("LastSalesPrice")) = True, 0, Dr("LastSalesPrice"))
        End If
        cn.Close()
        Return Result
    End Function

    ''' <summary>
    ''' Returns the item's country text, or "" for an unknown id or a NULL column.
    ''' </summary>
    Public Shared Function ItemID_to_country(ByVal id As Integer) As String
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim Result As String
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text

        Dim startupPath As String = Application.StartupPath

        Cmd.CommandText = "select country from items where(id = @id);"
        Cmd.Parameters.AddWithValue("@id", id)

        Dr = Cmd.ExecuteReader
        Result = ""

        If Dr.HasRows = True Then
            Dr.Read()
            Result = IIf(IsDBNull(Dr("country")) = True, "", Dr("country"))
        End If
        cn.Close()
        Return Result
    End Function


    ''' <summary>
    ''' Forward lookup of the barcode1 column; barcode1_to_itemID does the reverse.
    ''' </summary>
    Public Shared Function ItemID_to_barcode1(ByVal id As Integer) As String
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim Result As String
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text

        Dim startupPath As String = Application.StartupPath

        Cmd.CommandText = "select barcode1 from items where(id = @id);"
        Cmd.Parameters.AddWithValue("@id", id)

        Dr = Cmd.ExecuteReader
        Result = ""

        If Dr.HasRows = True Then
            Dr.Read()
            Result = IIf(IsDBNull(Dr("barcode1")) = True, "", Dr("barcode1"))
        End If
        cn.Close()
        Return Result
    End Function

    ''' <summary>
    ''' The column is read by ordinal 0 because service is the only selected column. A NULL becomes
    ''' False, the same as an unknown item.
    ''' </summary>
    Public Shared Function ItemID_to_iSService(ByVal id As Integer) As Boolean
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim Result As Boolean
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text

        Dim startupPath As String = Application.StartupPath
        Cmd.CommandText = "select service from items where(id = @id);"
        Cmd.Parameters.AddWithValue("@id", id)

        Dr = Cmd.ExecuteReader
        Result = False

        If Dr.HasRows = True Then
            Dr.Read()
            Result = IIf(IsDBNull(Dr(0)) = True, False, Dr(0))
        End If
        cn.Close()
        Return Result
    End Function

    ''' <summary>
    ''' Reverse of ItemID_to_barcode1. If several items share a barcode, the first row the server
    ''' returns wins, since the query has no ORDER BY.
    ''' </summary>
    Public Shared Function barcode1_to_itemID(ByVal _barcode1 As String) As Integer
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim Result As Integer
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text

        Dim startupPath As String = Application.StartupPath

        Cmd.CommandText = "select id from items where(barcode1 = @barcode1);"
        ' If(_barcode1, "") turns Nothing into an empty string, so the parameter always carries a
        ' value; this then matches items whose barcode1 is "".
        Cmd.Parameters.AddWithValue("@barcode1", If(_barcode1, ""))
        Dr = Cmd.ExecuteReader
        Result = 0

        If Dr.HasRows = True Then
            Dr.Read()
            Result = IIf(IsDBNull(Dr("id")) = True, 0, Dr("id"))
        End If
        cn.Close()
        Return Result
    End Function

    ''' <summary>
    ''' Returns the TRAno column as text, or "" when the item is absent or the column is NULL.
    ''' </summary>
    Public Shared Function ItemID_to_TRAno(ByVal id As Integer) As String
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim Result As String
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text

        Dim startupPath As String = Application.StartupPath

        Cmd.CommandText = "select TRAno from items where(id = @id);"
        Cmd.Parameters.AddWithValue("@id", id)

        Dr = Cmd.ExecuteReader
        Result = ""

        If Dr.HasRows = True Then
            Dr.Read()
            Result = IIf(IsDBNull(Dr("TRAno")) = True, "", Dr("TRAno"))
        End If
        cn.Close()
        Return Result
    End Function

    ''' <summary>
    ''' Reads the items.imei column. This is separate from the per-unit imei values kept in the
    ''' serials table.
    ''' </summary>
    Public Shared Function ItemID_to_IMEI(ByVal id As Integer) As String
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim Result As String
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text

        Dim startupPath As String = Application.StartupPath

        Cmd.CommandText = "select imei from items where(id = @id);"
        Cmd.Parameters.AddWithValue("@id", id)

        Dr = Cmd.ExecuteReader
        Result = ""

        If Dr.HasRows = True Then
            Dr.Read()
            Result = IIf(IsDBNull(Dr("imei")) = True, "", Dr("imei"))
        End If
        cn.Close()
        Return Result
    End Function

    ''' <summary>
    ''' Returns the invno of a serials row that has this serial number and exist = 0, or "" when
    ''' there is none. The input is trimmed, so Nothing raises NullReferenceException before any
    ''' query runs.
    ''' </summary>
    Public Shared Function SerialNoExistInInvoices(ByVal serialno As String) As String
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim Result As String = ""
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text
        Dim startupPath As String = Application.StartupPath

        Cmd.CommandText = "select * from serials where (serialno = @serialno and exist = 0);"
        Cmd.Parameters.AddWithValue("@serialno", serialno.Trim)

        Dr = Cmd.ExecuteReader

        If Dr.HasRows = True Then
            Dr.Read()
            Result = Dr("invno")
            cn.Close()
            Return Result

        Else
            cn.Close()
            Return Result
        End If

    End Function

    ''' <summary>
    ''' Looks up serials by its imei column, where Save_SerialNoforItemID stores _imei1. The
    ''' imei02–imei04 columns are not searched. Returns sprice, or 0 when nothing matches.
    ''' </summary>
    Public Shared Function imei2SalesPrice(ByVal _imei As String) As Decimal
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim Result As Decimal = 0
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text
        Dim startupPath As String = Application.StartupPath

        Cmd.CommandText = "select * from serials where imei = @imei"
        ' Trimming makes " 123 " and "123" find the same row, which matches rows saved with
        ' trimmed input.
        Cmd.Parameters.AddWithValue("@imei", _imei.Trim)

        Dr = Cmd.ExecuteReader

        If Dr.HasRows = True Then
            Dr.Read()
            Result = IIf(IsDBNull(Dr("sprice")) = True, 0, Dr("sprice"))
            cn.Close()
            Return Result

        Else
            cn.Close()
            Return Result
        End If

    End Function

    ''' <summary>
    ''' Maps an invoice number to the Invoice_header id, ignoring deleted headers. INvID2InvoiceNo
    ''' does the reverse.
    ''' </summary>
    Public Shared Function Invoiceno2InvoiceID(ByVal _invno As String) As Integer
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim Result As Integer
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text
        Cmd.CommandText = "SELECT [id] from [Invoice_header] where  [invno] = @invno and [deleted] = 0"
        Cmd.Parameters.AddWithValue("@invno", If(_invno, ""))

        Dr = Cmd.ExecuteReader
        Result = 0

        If Dr.HasRows = True Then
            Dr.Read()
            Result = IIf(IsDBNull(Dr("id")) = True, 0, Dr("id"))
        End If
        cn.Close()
        Return Result
    End Function

    ''' <summary>
    ''' Returns "" both for an unknown id and for a header whose deleted flag is set.
    ''' </summary>
    Public Shared Function INvID2InvoiceNo(ByVal _invid As Integer) As String
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim Result As String
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text
        Cmd.CommandText = "SELECT [invno] from [Invoice_header] where  [id] = @invid and [deleted] = 0"
        Cmd.Parameters.AddWithValue("@invid", _invid)

        Dr = Cmd.ExecuteReader
        Result = ""

        If Dr.HasRows = True Then
            Dr.Read()
            Result = IIf(IsDBNull(Dr("invno")) = True, "", Dr("invno"))
        End If
        cn.Close()
        Return Result
    End Function
    ''' <summary>
    ''' Finds a non-deleted vtype 2 invoice_details row whose imei01 matches and returns its
    ''' invoiceid column, or 0 when there is none. The input is not trimmed here, unlike in
    ''' imei2SalesPrice.
    ''' </summary>
    Public Shared Function IMEI_SalesInvocieno(ByVal _imei As String) As Integer
        Dim Cmd As New SqlCommand
        Dim Dr As SqlDataReader
        Dim Result As Integer
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text
        Cmd.CommandText = "SELECT  [invoiceid] FROM [invoice_details]  where imei01 = @imei and deleted = 0 and vtype = 2"
        Cmd.Parameters.AddWithValue("@imei", If(_imei, ""))

        Dr = Cmd.ExecuteReader
        Result = 0

        If Dr.HasRows = True Then
            Dr.Read()
            Result = IIf(IsDBNull(Dr("invoiceid")) = True, 0, Dr("invoiceid"))
        End If
        cn.Close()
        Return Result
    End Function

    ''' <summary>
    ''' Inserts one serials row. _imei1 goes to column imei and _imei2–_imei4 go to imei02–imei04.
    ''' The optional invoice and purchase references default to "" and 0. serialno is trimmed, so
    ''' Nothing throws, while Nothing in any imei or number string is stored as "".
    ''' </summary>
    Public Shared Function Save_SerialNoforItemID(ByVal _id As Integer, ByVal serialno As String, ByVal _sortno As Integer, ByVal _imei1 As String, ByVal _imei2 As String, ByVal _imei3 As String, ByVal _imei4 As String, ByVal ItemID As Integer, ByVal Exist As Boolean, ByVal _purchasePrice As Decimal, _salesprice As Decimal, ByVal _proift As Decimal, Optional ByVal _invno As String = "", Optional ByVal _purno As String = "", Optional ByVal _invid As Integer = 0, Optional ByVal _purid As Integer = 0) As Boolean
        Dim Cmd As New SqlCommand
        Dim Result As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text

        Dim startupPath As String = Application.StartupPath

        Dim strExist As String = "0"
        ' Exist is not passed as a parameter. Instead, one of the two literals 0 or 1 is spliced
        ' into the SQL text below.
        If Exist = True Then strExist = "1"

        Cmd.CommandText = "insert into serials (id ,sortno, itemid, serialno, exist, imei, imei02, imei03,imei04, profit, sprice , pprice, invno, purno, invid, purid) values (@id,@sortno ,@itemid,@serialno," & strExist & ",@imei1,@imei2,@imei3,@imei4, @profit, @sprice , @pprice,@invno,@purno, @invid, @purid)"
        Cmd.Parameters.AddWithValue("@id", _id)
        Cmd.Parameters.AddWithValue("@sortno", _sortno)
        Cmd.Parameters.AddWithValue("@itemid", ItemID)
        Cmd.Parameters.AddWithValue("@serialno", serialno.Trim)
        Cmd.Parameters.AddWithValue("@imei1", If(_imei1, ""))
        Cmd.Parameters.AddWithValue("@imei2", If(_imei2, ""))
        Cmd.Parameters.AddWithValue("@imei3", If(_imei3, ""))
        Cmd.Parameters.AddWithValue("@imei4", If(_imei4, ""))
        Cmd.Parameters.AddWithValue("@profit", _proift)
        Cmd.Parameters.AddWithValue("@sprice", _salesprice)
        Cmd.Parameters.AddWithValue("@pprice", _purchasePrice)
        Cmd.Parameters.AddWithValue("@invno", If(_invno, ""))
        Cmd.Parameters.AddWithValue("@purno", If(_purno, ""))
        Cmd.Parameters.AddWithValue("@invid", _invid)
        Cmd.Parameters.AddWithValue("@purid", _purid)
        Try
            ' ExecuteNonQuery returns the row count, and assigning it to Boolean makes 1 True and
            ' 0 False.
            Result = Cmd.ExecuteNonQuery
        Finally
            ' Finally closes the connection even when the insert throws; the exception still
            ' reaches the caller.
            cn.Close()
        End Try
        Return Result
    End Function
    ''' <summary>
    ''' Deletes only rows that match all three of serialno, itemid and imei. The imei is trimmed but
    ''' serialno is not, so a serial passed with surrounding spaces will not match a row saved by
    ''' Save_SerialNoforItemID, which trimmed it.
    ''' </summary>
    Public Shared Function Delete_SerialNoforItemID(ByVal _uniqueSerialNo As String, ByVal _imei1 As String, ByVal ItemID As Integer) As Boolean
        Dim Cmd As New SqlCommand
        Dim Result As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text

        Cmd.CommandText = "delete from serials where (serialno= @serialno and itemid= @itemid and imei= @imei)"
        Cmd.Parameters.AddWithValue("@serialno", If(_uniqueSerialNo, ""))
        Cmd.Parameters.AddWithValue("@itemid", ItemID)
        Cmd.Parameters.AddWithValue("@imei", _imei1.Trim)

        ' Any nonzero count of deleted rows becomes True, so deleting two duplicate rows also
        ' returns True.
        Result = Cmd.ExecuteNonQuery
        cn.Close()
        Return Result
    End Function

    ''' <summary>
    ''' Despite the parameter name, this matches the serials id column, which holds the _id given to
    ''' Save_SerialNoforItemID, not the itemid column.
    ''' </summary>
    Public Shared Function Delete_AllSerialNoofItemID(ByVal ItemID As Integer) As Boolean
        Dim Cmd As New SqlCommand
        Dim Result As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text

        Dim startupPath As String = Application.StartupPath

        Cmd.CommandText = "DELETE from serials where (id = @id);"
        Cmd.Parameters.AddWithValue("@id", ItemID)
        Result = Cmd.ExecuteNonQuery
        cn.Close()
        Return Result
    End Function
    ''' <summary>
    ''' Updates only items that are not deleted. It returns False when the id is unknown or the item
    ''' is deleted, because no row changes.
    ''' </summary>
    Public Shared Function Save_Inventory_BeginninngPrice2itemID(ByVal ItemID As Integer, ByVal _BeginningPrice As Decimal) As Boolean
        Dim Cmd As New SqlCommand
        Dim Result As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text

        Cmd.CommandText = "update items set beginningPrice = @beginningPrice where id=@id and deleted=0"
        Cmd.Parameters.AddWithValue("@beginningPrice", _BeginningPrice)
        Cmd.Parameters.AddWithValue("@id", ItemID)

        Result = Cmd.ExecuteNonQuery
        cn.Close()
        Return Result
    End Function
    ''' <summary>
    ''' Writes four item columns in a single UPDATE, so they change together or not at all.
    ''' _QtyInventoryAmount goes to beginningInventory, and the stored LastSalesPrice and
    ''' LastPurchasePrice read by the ItemID_to_ lookups are replaced here.
    ''' </summary>
    Public Shared Function Save_Inventory_sales_purchasePrice2itemID(ByVal ItemID As Integer, ByVal _QtyInventoryAmount As Decimal, ByVal _LastSalesPrice As Decimal, ByVal _lastpurchasePrice As Decimal, ByVal _BeginningPrice As Decimal) As Boolean
        Dim Cmd As New SqlCommand
        Dim Result As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text

        Cmd.CommandText = "update items set beginningPrice = @beginningPrice, " & _
            "   beginningInventory=@beginningInventory, " & _
            "LastSalesPrice=@lastSalesPrice, " & _
            "LastPurchasePrice=@lastPurchasePrice  " & _
            " where id=@id and deleted=0"
        Cmd.Parameters.AddWithValue("@beginningPrice", _BeginningPrice)
        Cmd.Parameters.AddWithValue("@beginningInventory", _QtyInventoryAmount)
        Cmd.Parameters.AddWithValue("@lastSalesPrice", _LastSalesPrice)
        Cmd.Parameters.AddWithValue("@lastPurchasePrice", _lastpurchasePrice)
        Cmd.Parameters.AddWithValue("@id", ItemID)

        Result = Cmd.ExecuteNonQuery
        cn.Close()
        Return Result
    End Function

    ''' <summary>
    ''' Updates only beginningInventory and leaves the price columns untouched.
    ''' </summary>
    Public Shared Function Save_Inventory2itemID(ByVal ItemID As Integer, ByVal _QtyInventoryAmount As Decimal) As Boolean
        Dim Cmd As New SqlCommand
        Dim Result As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = ActiveDBConnection()
        cn.Close()
        cn.Open()
        Cmd.Connection = cn
        Cmd.CommandType = CommandType.Text

        Cmd.CommandText = "update items set beginningInventory=@beginningInventory  where id=@id and deleted=0"
        Cmd.Parameters.AddWithValue("@beginningInventory", _QtyInventoryAmount)
        Cmd.Parameters.AddWithValue("@id", ItemID)

        Result = Cmd.ExecuteNonQuery
        cn.Close()
        Return Result
    End Function

    ''' <summary>
    ''' Extracts the item id from a price code. Everything after the first "_p" is taken, then
    ''' everything after "**" overrides it if present. Example "i12_p345": IndexOf("_p") is 3, start
    ''' 5, length 8−5=3, giving "345" and so 345.
    ''' </summary>
    Public Shared Function priceCode2itemid(ByVal _pricecode As String) As Integer
        Dim _itemID As Integer = 0
        _pricecode = _pricecode.Trim
        ' Lower-casing lets "_P" and "_p" both match.
        _pricecode = _pricecode.ToLower
        If _pricecode.Contains("_p") = True Then
            Dim indexid As Integer = _pricecode.IndexOf("_p") + 2
            Dim lend = _pricecode.Length - indexid
            ' There is no Try here, so a non-numeric tail such as "_pabc" raises a conversion
            ' exception to the caller. Int truncates downward, so "3.7" yields 3.
            _itemID = Int(_pricecode.Substring(indexid, lend))
        End If
        If _pricecode.Contains("**") = True Then
            Dim indexid As Integer = _pricecode.IndexOf("**") + 2
            Dim lend = _pricecode.Length - indexid
            ' Example "7**42": IndexOf("**") is 1, start 3, length 5−3=2, giving "42" and so 42.
            _itemID = Int(_pricecode.Substring(indexid, lend))
        End If

        Return _itemID
    End Function
    ''' <summary>
    ''' Extracts the other number from a price code, the one that precedes the item id. For
    ''' "x_i12_p345" it returns 12, while priceCode2itemid returns 345 for the same code.
    ''' </summary>
    Public Shared Function priceCode2id(ByVal _pricecode As String) As Integer
        Dim _id As Integer = 0
        _pricecode = _pricecode.Trim
        _pricecode = _pricecode.ToLower

        If _pricecode.Contains("**") = True Then
            ' The "**" form skips the first character. Example "p12**345": IndexOf("**") is 3,
            ' length 3−1=2, Substring(1, 2) is "12", giving 12.
            Dim indexid As Integer = 1
            Dim lend = _pricecode.IndexOf("**") - indexid
            Try
                _id = Int(_pricecode.Substring(indexid, lend))
            Catch ex As Exception
                _id = 0
            End Try

        End If


        ' When both formats appear, this later "_i…_p" result overrides the "**" one.
        If _pricecode.Contains("_p") = True And _pricecode.Contains("_i") = True Then
            Dim indexid As Integer = _pricecode.IndexOf("_i") + 2
            ' Takes the text between the first "_i" and the first "_p". Example "x_i12_p345":
            ' start 1+2=3, length 5−3=2, giving "12". If "_p" comes before "_i", the length is
            ' negative, and the Catch below returns 0.
            Dim lend = _pricecode.IndexOf("_p") - indexid
            Try
                _id = Int(_pricecode.Substring(indexid, lend))
            Catch ex As Exception
                _id = 0
            End Try

        End If

        Return _id
    End Function


End Class
