' Looks up single facts about one item by its id, from the items, invoice_details and serials
' tables. Each function is a self-contained lookup: it builds a fresh SqlConnection from
' Class_center.ActiveDBConnection, opens it and runs one parameterized text command keyed on @id.
' It reads at most the first row, maps a missing row or DBNull to a default of 0, False or an
' empty string, closes the connection and returns. The functions share no state beyond that
' connection string, so callers may use them in any order. ItemID_to_Profit runs a whole T-SQL
' batch that derives cost of goods sold; the rest return one column or fill ByRef arguments.
Imports System.Data.SqlClient
Partial Public Class Class_center
    ''' <summary>
    ''' Computes an item's profit as total sales value minus cost of goods sold, all inside one SQL
    ''' batch, and returns it. Invoice lines with vtype = 1 are summed as purchases and vtype = 2 as
    ''' sales, skipping rows with deleted &lt;&gt; 0. The sales quantity is passed back through the
    ''' ByRef _totalQTYsales argument.
    ''' </summary>
    Public Shared Function ItemID_to_Profit(id As Integer, ByRef _totalQTYsales As Decimal, _totalQTYpurchase As Decimal, ByVal _profit As Decimal) As Decimal
        Dim cmdToExecute As SqlCommand = New SqlCommand()
        Dim DbReader As SqlDataReader
        Dim Conne As New SqlConnection
        Conne.ConnectionString = Class_center.ActiveDBConnection
        Conne.Close()
        ' A failed Open is passed on to the caller. Every lookup below opens its connection this
        ' same way.
        Conne.Open()
        cmdToExecute.Connection = Conne
        cmdToExecute.CommandType = CommandType.Text
        ' Every variable is declared as plain decimal, which SQL Server treats as decimal(18,0),
        ' so each value is rounded to a whole number when assigned. The ending price is the price
        ' on the newest purchase line (highest id). If there is no purchase value, the beginning
        ' price is used instead, and that falls back to LastPurchasePrice when it is NULL or 0.
        ' Example: beginning 10 @ 5, purchases of qty 20 worth 140 with a last price of 7, and
        ' sales of qty 25 worth 300. Ending inventory is 20+10-25 = 5, COGS is 50+140-5*7 = 155,
        ' and profit is 300-155 = 145.
        Dim str As String = "Declare @itemID integer = @id;
DECLARE @COGS decimal=0;
DECLARE @profit decimal=0;
DECLARE @totalQTYpurchase decimal=0;
DECLARE @totalQTYsales decimal=0;
DECLARE @totalpurchase decimal;
DECLARE @AvaragepurchasePrice decimal;
DECLARE @totalsales decimal;
declare @beginningInventory decimal;
declare @beginningprice decimal;
declare @EndingInventory decimal;
declare @EndingPrice decimal=0;
SET @EndingPrice = 
 (
SELECT top 1 [price] 
 FROM [invoice_details]
  where itemid = @itemID and vtype = 1  and deleted=0 Order BY [id] desc
);
SET @totalQTYpurchase = 
 (
Select sum([qty])
 FROM [invoice_details]
where itemid = @itemID and vtype = 1 and deleted=0 
);
SET @totalpurchase = 
 (
Select sum([price] * [qty])
        FROM [invoice_details]
  where itemid = @itemID and vtype = 1  and deleted=0 
);
SET @totalsales = 
 (
Select sum([price] * [qty])
FROM [invoice_details]
  where itemid = @itemID and vtype = 2  and deleted=0 
);
SET @totalQTYsales = 
 (
Select sum([qty])
 FROM [invoice_details]
  where itemid = @itemID and vtype = 2 and deleted=0 
);
set @beginninginventory = (
Select [beginningInventory]
        FROM [items]
	   where id = @itemID and deleted=0 
);
set @beginningprice = (
Select [beginningprice]
        FROM [items]
	   where id = @itemID  and deleted=0 
);
set @beginningprice = ISNULL(@beginningprice,0);
 if @beginningprice = 0
set @beginningprice =(
Select [LastPurchasePrice]
        FROM [items]
  where id = @itemID
);
set @totalQTYpurchase = ISNULL(@totalQTYpurchase,0);
set @totalpurchase = ISNULL(@totalpurchase,0);
if @totalpurchase = 0
 SET @EndingPrice = @beginningprice;
set @EndingInventory = ( @totalQTYpurchase +@beginningInventory)- @totalQTYsales;
if @totalpurchase =0
set @COGS = ((@beginningprice * @beginningInventory) +  @totalpurchase ) - (@EndingInventory  * @beginningprice);
Else
set @COGS = ((@beginningprice * @beginningInventory) +  @totalpurchase ) - (@EndingInventory  * @EndingPrice);
set @profit = @totalsales - @COGS;
select @profit as '0', @totalpurchase as '1', @totalsales as '2',  @beginninginventory as '3', @beginningprice as '4', @EndingInventory  as '5',@totalQTYpurchase as '6',@beginningInventory as '7',@totalQTYsales as '8';"
        ' Only the purchase sums are wrapped in ISNULL. With no sales lines, or no
        ' beginningInventory value, the NULL carries through EndingInventory, COGS and profit, and
        ' the VB side then reads it as 0.
        cmdToExecute.CommandText = str
        ' AddWithValue infers the parameter type from the Integer argument, so @id is sent as int
        ' and the batch copies it into @itemID.
        cmdToExecute.Parameters.AddWithValue("@id", id)

        DbReader = cmdToExecute.ExecuteReader()
        ' The batch ends in a SELECT of variables, which always yields exactly one row, so this
        ' branch runs whenever the batch itself succeeds.
        If DbReader.HasRows Then
            DbReader.Read()
            ' Columns are read by ordinal. The aliases '0' to '8' fix the order: 0 is profit, 6 is
            ' the purchase quantity and 8 is the sales quantity. Reordering the final SELECT
            ' changes what lands in each variable.
            _profit = CDec(IIf(IsDBNull(DbReader(0)), 0, DbReader(0)))

            _totalQTYsales = CDec(IIf(IsDBNull(DbReader(8)), 0, DbReader(8)))
            _totalQTYpurchase = CDec(IIf(IsDBNull(DbReader(6)), 0, DbReader(6)))
        End If
        Conne.Close()
        ' The returned value is the profit from column 0, or 0 when it was NULL.
        Return _profit
    End Function

    ''' <summary>
    ''' Returns the item's beginningPrice, or 0 when no row exists or the column is NULL.
    ''' Soft-deleted items are still matched, because the query has no deleted filter.
    ''' </summary>
    Public Shared Function ItemID_to_BeginningPrice(id As Integer) As Decimal
        Dim cmdToExecute As SqlCommand = New SqlCommand()
        Dim DbReader As SqlDataReader
        Dim Conne As New SqlConnection
        Conne.ConnectionString = Class_center.ActiveDBConnection
        Conne.Close()
        Conne.Open()
        cmdToExecute.Connection = Conne
        cmdToExecute.CommandType = CommandType.Text
        Dim str As String = Application.StartupPath
        cmdToExecute.CommandText = "select beginningPrice from items where(id = @id);"
        cmdToExecute.Parameters.AddWithValue("@id", id)

        DbReader = cmdToExecute.ExecuteReader()
        ItemID_to_BeginningPrice = 0
        If DbReader.HasRows Then
            DbReader.Read()
            ItemID_to_BeginningPrice = CDec(IIf(IsDBNull(DbReader("beginningPrice")), 0, DbReader("beginningPrice")))

        End If
        Conne.Close()
        Return ItemID_to_BeginningPrice
    End Function
    ''' <summary>
    ''' Returns beginningInventory, but only for items with deleted = 0, so a soft-deleted or
    ''' missing item yields 0 rather than its stored quantity.
    ''' </summary>
    Public Shared Function ItemID_to_BeginningInventory(id As Integer) As Decimal
        Dim cmdToExecute As SqlCommand = New SqlCommand()
        Dim DbReader As SqlDataReader
        Dim Conne As New SqlConnection
        Conne.ConnectionString = Class_center.ActiveDBConnection
        Conne.Close()
        Conne.Open()
        cmdToExecute.Connection = Conne
        cmdToExecute.CommandType = CommandType.Text
        Dim str As String = Application.StartupPath
        cmdToExecute.CommandText = "select beginningInventory from items where(id = @id and deleted=0);"
        cmdToExecute.Parameters.AddWithValue("@id", id)

        DbReader = cmdToExecute.ExecuteReader()
        ItemID_to_BeginningInventory = 0
        If DbReader.HasRows Then
            DbReader.Read()
            ItemID_to_BeginningInventory = CDec(IIf(IsDBNull(DbReader("beginningInventory")), 0, DbReader("beginningInventory")))

        End If
        Conne.Close()
        Return ItemID_to_BeginningInventory
    End Function
    ''' <summary>
    ''' Counts serial rows for the item that are not deleted, have an empty purno string and have
    ''' exist = 1. Rows with a NULL purno are not counted, since the comparison with '' is not true
    ''' for NULL.
    ''' </summary>
    Public Shared Function ItemID_to_serialsInventory(id As Integer) As Decimal
        Dim cmdToExecute As SqlCommand = New SqlCommand()
        Dim DbReader As SqlDataReader
        Dim Conne As New SqlConnection
        Conne.ConnectionString = Class_center.ActiveDBConnection
        Conne.Close()
        Conne.Open()
        cmdToExecute.Connection = Conne
        cmdToExecute.CommandType = CommandType.Text
        Dim str As String = Application.StartupPath

        cmdToExecute.CommandText = "Select count(itemid)  FROM serials  where itemid = @id and deleted=0 and purno='' and exist = 1 "
        cmdToExecute.Parameters.AddWithValue("@id", id)

        DbReader = cmdToExecute.ExecuteReader()
        ItemID_to_serialsInventory = 0
        ' COUNT always returns one non-null row, even when nothing matches, so a result of 0 comes
        ' from the query and not from the default.
        If DbReader.HasRows Then
            DbReader.Read()
            ItemID_to_serialsInventory = CDec(DbReader(0))

        End If
        Conne.Close()
        Return ItemID_to_serialsInventory
    End Function
    ''' <summary>
    ''' Reads the Service flag for a non-deleted item and returns False when the item is missing,
    ''' soft-deleted or has a NULL flag.
    ''' </summary>
    Public Shared Function ItemID_to_is_Service(id As Integer) As Boolean
        Dim cmdToExecute As SqlCommand = New SqlCommand()
        Dim DbReader As SqlDataReader
        Dim Conne As New SqlConnection
        Conne.ConnectionString = Class_center.ActiveDBConnection
        Conne.Close()
        Conne.Open()
        cmdToExecute.Connection = Conne
        cmdToExecute.CommandType = CommandType.Text
        Dim str As String = Application.StartupPath

        cmdToExecute.CommandText = "Select Service  FROM items  where id = @id and deleted=0"
        cmdToExecute.Parameters.AddWithValue("@id", id)

        DbReader = cmdToExecute.ExecuteReader()

        If DbReader.HasRows Then
            DbReader.Read()
            ItemID_to_is_Service = CBool(IIf(IsDBNull(DbReader(0)), False, DbReader(0)))
        Else
            ItemID_to_is_Service = False
        End If
        Conne.Close()
        Return ItemID_to_is_Service
    End Function
    ''' <summary>
    ''' Counts serial rows with exist = 1 for the item, regardless of their deleted or purno values.
    ''' The count is therefore at least as large as that of ItemID_to_serialsInventory for the same
    ''' id.
    ''' </summary>
    Public Shared Function ItemID_to_serialsInventory_exists(id As Integer) As Decimal
        Dim cmdToExecute As SqlCommand = New SqlCommand()
        Dim DbReader As SqlDataReader
        Dim Conne As New SqlConnection
        Conne.ConnectionString = Class_center.ActiveDBConnection
        Conne.Close()
        Conne.Open()
        cmdToExecute.Connection = Conne
        cmdToExecute.CommandType = CommandType.Text
        Dim str As String = Application.StartupPath

        cmdToExecute.CommandText = "Select count(itemid)  FROM serials  where  exist = 1 and itemid = @id"
        cmdToExecute.Parameters.AddWithValue("@id", id)

        DbReader = cmdToExecute.ExecuteReader()
        ItemID_to_serialsInventory_exists = 0
        If DbReader.HasRows Then
            DbReader.Read()
            ItemID_to_serialsInventory_exists = CDec(DbReader(0))

        End If
        Conne.Close()
        Return ItemID_to_serialsInventory_exists
    End Function
    ''' <summary>
    ''' Returns the brand column, or an empty string for a missing row or NULL. The text is returned
    ''' untrimmed, unlike in ItemID_to_Brand_model_color_Name.
    ''' </summary>
    Public Shared Function ItemID_to_brand(id As Integer) As String
        Dim cmdToExecute As SqlCommand = New SqlCommand()
        Dim DbReader As SqlDataReader
        Dim Conne As New SqlConnection
        Conne.ConnectionString = Class_center.ActiveDBConnection
        Conne.Close()
        Conne.Open()
        cmdToExecute.Connection = Conne
        cmdToExecute.CommandType = CommandType.Text
        Dim str As String = Application.StartupPath
        cmdToExecute.CommandText = "select brand from items where(id = @id);"
        cmdToExecute.Parameters.AddWithValue("@id", id)

        DbReader = cmdToExecute.ExecuteReader()
        ItemID_to_brand = ""
        If DbReader.HasRows Then
            DbReader.Read()
            ItemID_to_brand = IIf(IsDBNull(DbReader("brand")), "", DbReader("brand"))

        End If
        Conne.Close()
        Return ItemID_to_brand
    End Function
    ''' <summary>
    ''' Returns the fixedprc flag. The Object from IIf is converted implicitly to Boolean, and a
    ''' missing row or NULL gives False.
    ''' </summary>
    Public Shared Function ItemID_to_fixedprc(id As Integer) As Boolean
        Dim cmdToExecute As SqlCommand = New SqlCommand()
        Dim DbReader As SqlDataReader
        Dim Conne As New SqlConnection
        Conne.ConnectionString = Class_center.ActiveDBConnection
        Conne.Close()
        Conne.Open()
        cmdToExecute.Connection = Conne
        cmdToExecute.CommandType = CommandType.Text
        Dim str As String = Application.StartupPath
        cmdToExecute.CommandText = "select fixedprc from items where(id = @id);"
        cmdToExecute.Parameters.AddWithValue("@id", id)

        DbReader = cmdToExecute.ExecuteReader()
        ItemID_to_fixedprc = False
        If DbReader.HasRows Then
            DbReader.Read()
            ItemID_to_fixedprc = IIf(IsDBNull(DbReader("fixedprc")), False, DbReader("fixedprc"))

        End If
        Conne.Close()
        Return ItemID_to_fixedprc
    End Function
    ''' <summary>
    ''' Returns the model column as stored, or an empty string when the row is missing or the value
    ''' is NULL.
    ''' </summary>
    Public Shared Function ItemID_to_model(id As Integer) As String
        Dim cmdToExecute As SqlCommand = New SqlCommand()
        Dim DbReader As SqlDataReader
        Dim Conne As New SqlConnection
        Conne.ConnectionString = Class_center.ActiveDBConnection
        Conne.Close()
        Conne.Open()
        cmdToExecute.Connection = Conne
        cmdToExecute.CommandType = CommandType.Text
        Dim str As String = Application.StartupPath
        cmdToExecute.CommandText = "select model from items where(id = @id);"
        cmdToExecute.Parameters.AddWithValue("@id", id)

        DbReader = cmdToExecute.ExecuteReader()
        ItemID_to_model = ""
        If DbReader.HasRows Then
            DbReader.Read()
            ItemID_to_model = IIf(IsDBNull(DbReader("model")), "", DbReader("model"))

        End If
        Conne.Close()
        Return ItemID_to_model
    End Function
    ''' <summary>
    ''' Returns the partno column as stored, or an empty string when the row is missing or the value
    ''' is NULL.
    ''' </summary>
    Public Shared Function ItemID_to_Partno(id As Integer) As String
        Dim cmdToExecute As SqlCommand = New SqlCommand()
        Dim DbReader As SqlDataReader
        Dim Conne As New SqlConnection
        Conne.ConnectionString = Class_center.ActiveDBConnection
        Conne.Close()
        Conne.Open()
        cmdToExecute.Connection = Conne
        cmdToExecute.CommandType = CommandType.Text
        Dim str As String = Application.StartupPath
        cmdToExecute.CommandText = "select partno from items where(id = @id);"
        cmdToExecute.Parameters.AddWithValue("@id", id)

        DbReader = cmdToExecute.ExecuteReader()
        ItemID_to_Partno = ""
        If DbReader.HasRows Then
            DbReader.Read()
            ItemID_to_Partno = IIf(IsDBNull(DbReader("partno")), "", DbReader("partno"))

        End If
        Conne.Close()
        Return ItemID_to_Partno
    End Function
    ''' <summary>
    ''' Fills the four ByRef strings from one items row, then trims each of them, and returns True
    ''' on every path that completes. The row is matched even when soft-deleted, because there is no
    ''' deleted filter.
    ''' </summary>
    Public Shared Function ItemID_to_Brand_model_color_Name(id As Integer, ByRef _brand As String, _
                                                            ByRef _model As String, ByRef _color As String, ByRef _name As String) As Boolean

        Dim cmdToExecute As SqlCommand = New SqlCommand()
        Dim DbReader As SqlDataReader
        Dim Conne As New SqlConnection
        Conne.ConnectionString = Class_center.ActiveDBConnection
        Conne.Close()
        Conne.Open()
        cmdToExecute.Connection = Conne
        cmdToExecute.CommandType = CommandType.Text
        Dim str As String = Application.StartupPath
        cmdToExecute.CommandText = "select * from items where(id = @id);"
        cmdToExecute.Parameters.AddWithValue("@id", id)

        DbReader = cmdToExecute.ExecuteReader()

        If DbReader.HasRows Then
            DbReader.Read()
            _brand = IIf(IsDBNull(DbReader("brand")), "", DbReader("brand"))
            _model = IIf(IsDBNull(DbReader("model")), "", DbReader("model"))
            _color = IIf(IsDBNull(DbReader("color")), "", DbReader("color"))
            _name = IIf(IsDBNull(DbReader("name")), "", DbReader("name"))
        Else
            ' When no row is found, only _model is reset. _brand, _color and _name keep whatever
            ' the caller passed in.
            _model = ""
        End If
        Conne.Close()
        ' Trimming runs on every path, including on the caller's own values when no row was found.
        ' Callers therefore need to pass initialized strings, not Nothing.
        _brand = _brand.Trim
        _model = _model.Trim
        _color = _color.Trim
        _name = _name.Trim
        Return True
    End Function
    ''' <summary>
    ''' Returns LastPurchasePrice, or 0 for a missing row or NULL. The column value is converted
    ''' implicitly to Decimal.
    ''' </summary>
    Public Shared Function ItemID_to_LastPurchasePrice(id As Integer) As Decimal
        Dim cmdToExecute As SqlCommand = New SqlCommand()
        Dim DbReader As SqlDataReader
        Dim Conne As New SqlConnection
        Conne.ConnectionString = Class_center.ActiveDBConnection
        Conne.Close()
        Conne.Open()
        cmdToExecute.Connection = Conne
        cmdToExecute.CommandType = CommandType.Text
        cmdToExecute.CommandText = "select LastPurchasePrice from items where(id = @id);"
        cmdToExecute.Parameters.AddWithValue("@id", id)

        DbReader = cmdToExecute.ExecuteReader()

        ItemID_to_LastPurchasePrice = 0
        If DbReader.HasRows Then
            DbReader.Read()
            ItemID_to_LastPurchasePrice = IIf(IsDBNull(DbReader("LastPurchasePrice")), 0, DbReader("LastPurchasePrice"))
        End If
        Conne.Close()
        Return ItemID_to_LastPurchasePrice
    End Function

    ''' <summary>
    ''' Returns the blabeltop column as an Integer through implicit conversion. A missing row or
    ''' NULL gives 0.
    ''' </summary>
    Public Shared Function ItemID_to_BLabelToPrint(id As Integer) As Integer
        Dim cmdToExecute As SqlCommand = New SqlCommand()
        Dim DbReader As SqlDataReader
        Dim Conne As New SqlConnection
        Conne.ConnectionString = Class_center.ActiveDBConnection
        Conne.Close()
        Conne.Open()
        cmdToExecute.Connection = Conne
        cmdToExecute.CommandType = CommandType.Text
        cmdToExecute.CommandText = "select blabeltop from items where(id = @id);"
        cmdToExecute.Parameters.AddWithValue("@id", id)

        DbReader = cmdToExecute.ExecuteReader()

        ItemID_to_BLabelToPrint = 0
        If DbReader.HasRows Then
            DbReader.Read()
            ItemID_to_BLabelToPrint = IIf(IsDBNull(DbReader("blabeltop")), 0, DbReader("blabeltop"))
        End If
        Conne.Close()
        Return ItemID_to_BLabelToPrint
    End Function

    ''' <summary>
    ''' Runs the same query on the same beginningPrice column as ItemID_to_BeginningPrice, but
    ''' relies on implicit conversion instead of CDec.
    ''' </summary>
    Public Shared Function ItemID_to_beginnigPrice(id As Integer) As Decimal
        Dim cmdToExecute As SqlCommand = New SqlCommand()
        Dim DbReader As SqlDataReader
        Dim Conne As New SqlConnection
        Conne.ConnectionString = Class_center.ActiveDBConnection
        Conne.Close()
        Conne.Open()
        cmdToExecute.Connection = Conne
        cmdToExecute.CommandType = CommandType.Text
        cmdToExecute.CommandText = "select beginningPrice from items where(id = @id);"
        cmdToExecute.Parameters.AddWithValue("@id", id)

        DbReader = cmdToExecute.ExecuteReader()

        ItemID_to_beginnigPrice = 0
        If DbReader.HasRows Then
            DbReader.Read()
            ItemID_to_beginnigPrice = IIf(IsDBNull(DbReader("beginningPrice")), 0, DbReader("beginningPrice"))
        End If
        Conne.Close()
        Return ItemID_to_beginnigPrice
    End Function
    ''' <summary>
    ''' Fills five price outputs from one items row. The return value is set to 0 and not changed
    ''' afterwards, so the results come back only through the ByRef arguments.
    ''' </summary>
    Public Shared Function ItemID_to_Prices(id As Integer, ByRef _inventoryPrice As Decimal, ByRef _lastPurchasePrice As Decimal, _
                                             ByRef _AvgPurchasePrice As Decimal, ByRef _MinPurchasePrice As Decimal, _
                                             ByRef _MaxPurchasePrice As Decimal) As Decimal
        ' All outputs are zeroed before the query, so a missing item leaves every one at 0 instead
        ' of the caller's earlier values.
        _inventoryPrice = 0
        _lastPurchasePrice = 0
        _AvgPurchasePrice = 0
        _MinPurchasePrice = 0
        _MaxPurchasePrice = 0
        Dim cmdToExecute As SqlCommand = New SqlCommand()
        Dim DbReader As SqlDataReader
        Dim Conne As New SqlConnection
        Conne.ConnectionString = Class_center.ActiveDBConnection
        Conne.Close()
        Conne.Open()
        cmdToExecute.Connection = Conne
        cmdToExecute.CommandType = CommandType.Text
        cmdToExecute.CommandText = "select * from items where(id = @id);"
        cmdToExecute.Parameters.AddWithValue("@id", id)

        DbReader = cmdToExecute.ExecuteReader()

        ItemID_to_Prices = 0
        If DbReader.HasRows Then
            DbReader.Read()
            ' The inventory price is taken from the beginningPrice column. The other four outputs
            ' map to LastPurchasePrice, PurchaseAVGPrice, MinimuPurchasePrice and
            ' MaxPurchasePrice, with NULL read as 0.
            _inventoryPrice = IIf(IsDBNull(DbReader("beginningPrice")), 0, DbReader("beginningPrice"))
            _lastPurchasePrice = IIf(IsDBNull(DbReader("LastPurchasePrice")), 0, DbReader("LastPurchasePrice"))
            _AvgPurchasePrice = IIf(IsDBNull(DbReader("PurchaseAVGPrice")), 0, DbReader("PurchaseAVGPrice"))
            _MinPurchasePrice = IIf(IsDBNull(DbReader("MinimuPurchasePrice")), 0, DbReader("MinimuPurchasePrice"))
            _MaxPurchasePrice = IIf(IsDBNull(DbReader("MaxPurchasePrice")), 0, DbReader("MaxPurchasePrice"))
        End If
        Conne.Close()
        Return ItemID_to_Prices
    End Function
    ''' <summary>
    ''' Selects the whole items row but returns only LastPurchasePrice, or 0 when the row is missing
    ''' or the value is NULL.
    ''' </summary>
    Public Shared Function ItemID_to_PurchasePrices(id As Integer) As Decimal
        Dim cmdToExecute As SqlCommand = New SqlCommand()
        Dim DbReader As SqlDataReader
        Dim Conne As New SqlConnection
        Conne.ConnectionString = Class_center.ActiveDBConnection
        Conne.Close()
        Conne.Open()
        cmdToExecute.Connection = Conne
        cmdToExecute.CommandType = CommandType.Text
        cmdToExecute.CommandText = "select * from items where(id = @id);"
        cmdToExecute.Parameters.AddWithValue("@id", id)

        DbReader = cmdToExecute.ExecuteReader()

        ItemID_to_PurchasePrices = 0
        If DbReader.HasRows Then
            DbReader.Read()

            ItemID_to_PurchasePrices = IIf(IsDBNull(DbReader("LastPurchasePrice")), 0, DbReader("LastPurchasePrice"))

        End If
        Conne.Close()
        Return ItemID_to_PurchasePrices
    End Function


End Class
