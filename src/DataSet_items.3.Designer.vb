Option Strict Off
Option Explicit On

Partial Public Class DataSet_items
    Inherits Global.System.Data.DataSet
    
    Partial Public Class itemsDataTable
        Inherits Global.System.Data.TypedTableBase(Of itemsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid44 = MyBase.Columns("id44")
            Me.columnuserid = MyBase.Columns("userid")
            Me.columnbarcode1 = MyBase.Columns("barcode1")
            Me.columnbarcode2 = MyBase.Columns("barcode2")
            Me.columnname = MyBase.Columns("name")
            Me.columnmodel = MyBase.Columns("model")
            Me.columnbrand = MyBase.Columns("brand")
            Me.columncountry = MyBase.Columns("country")
            Me.columnpartno = MyBase.Columns("partno")
            Me.columnseri = MyBase.Columns("seri")
            Me.columnSerialized = MyBase.Columns("Serialized")
            Me.columnserialID = MyBase.Columns("serialID")
            Me.columnassemblyID = MyBase.Columns("assemblyID")
            Me.columnisMaterial = MyBase.Columns("isMaterial")
            Me.columnNonStock = MyBase.Columns("NonStock")
            Me.columnimageID = MyBase.Columns("imageID")
            Me.columnimage = MyBase.Columns("image")
            Me.columnPerferedVendorID = MyBase.Columns("PerferedVendorID")
            Me.columnPreferedBuyer = MyBase.Columns("PreferedBuyer")
            Me.columnTopListNo = MyBase.Columns("TopListNo")
            Me.columnLastInvNo = MyBase.Columns("LastInvNo")
            Me.columnLastPurchaseNo = MyBase.Columns("LastPurchaseNo")
            Me.columnAvailable = MyBase.Columns("Available")
            Me.columnQtyOnHand = MyBase.Columns("QtyOnHand")
            Me.columnOnPurchaseOrder = MyBase.Columns("OnPurchaseOrder")
            Me.columnheight = MyBase.Columns("height")
            Me.columnwidth = MyBase.Columns("width")
            Me.columnlength = MyBase.Columns("length")
            Me.columnUnitID = MyBase.Columns("UnitID")
            Me.columnMinimuPurchasePrice = MyBase.Columns("MinimuPurchasePrice")
            Me.columnMaxPurchasePrice = MyBase.Columns("MaxPurchasePrice")
            Me.columnMinimuSalesPrice = MyBase.Columns("MinimuSalesPrice")
            Me.columnMaxSalesPrice = MyBase.Columns("MaxSalesPrice")
            Me.columnLastPurchasePrice = MyBase.Columns("LastPurchasePrice")
            Me.columnLastSalesPrice = MyBase.Columns("LastSalesPrice")
            Me.columnrow = MyBase.Columns("row")
            Me.columncolumnn = MyBase.Columns("columnn")
            Me.columnfloor = MyBase.Columns("floor")
            Me.columnbasketno = MyBase.Columns("basketno")
            Me.columnstoreId = MyBase.Columns("storeId")
            Me.columnimei = MyBase.Columns("imei")
            Me.columnTRAno = MyBase.Columns("TRAno")
            Me.columnmaterial = MyBase.Columns("material")
            Me.columncolor = MyBase.Columns("color")
            Me.columnProfitLoss = MyBase.Columns("ProfitLoss")
            Me.columnQtyOfSales = MyBase.Columns("QtyOfSales")
            Me.columnQtyOfPurchase = MyBase.Columns("QtyOfPurchase")
            Me.columndescription = MyBase.Columns("description")
            Me.columnid = MyBase.Columns("id")
            Me.columnbeginningInventory = MyBase.Columns("beginningInventory")
            Me.columnyear = MyBase.Columns("year")
            Me.columnbeginningPrice = MyBase.Columns("beginningPrice")
            Me.columnPurchaseAVGPrice = MyBase.Columns("PurchaseAVGPrice")
            Me.columnService = MyBase.Columns("Service")
            Me.columnBracodeQP = MyBase.Columns("BracodeQP")
            Me.columndelreason = MyBase.Columns("delreason")
            Me.columndelby = MyBase.Columns("delby")
            Me.columndeleted = MyBase.Columns("deleted")
            Me.columndeldate = MyBase.Columns("deldate")
            Me.columnRowTotalPrice = MyBase.Columns("RowTotalPrice")
            Me.columnsearchid = MyBase.Columns("searchid")
            Me.columnfixedprc = MyBase.Columns("fixedprc")
            Me.columnblabelp = MyBase.Columns("blabelp")
            Me.columnblabeltop = MyBase.Columns("blabeltop")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid44 = New Global.System.Data.DataColumn("id44", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid44)
            Me.columnuserid = New Global.System.Data.DataColumn("userid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserid)
            Me.columnbarcode1 = New Global.System.Data.DataColumn("barcode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarcode1)
            Me.columnbarcode2 = New Global.System.Data.DataColumn("barcode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarcode2)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnmodel = New Global.System.Data.DataColumn("model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodel)
            Me.columnbrand = New Global.System.Data.DataColumn("brand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrand)
            Me.columncountry = New Global.System.Data.DataColumn("country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry)
            Me.columnpartno = New Global.System.Data.DataColumn("partno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpartno)
            Me.columnseri = New Global.System.Data.DataColumn("seri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseri)
            Me.columnSerialized = New Global.System.Data.DataColumn("Serialized", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialized)
            Me.columnserialID = New Global.System.Data.DataColumn("serialID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserialID)
            Me.columnassemblyID = New Global.System.Data.DataColumn("assemblyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassemblyID)
            Me.columnisMaterial = New Global.System.Data.DataColumn("isMaterial", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisMaterial)
            Me.columnNonStock = New Global.System.Data.DataColumn("NonStock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonStock)
            Me.columnimageID = New Global.System.Data.DataColumn("imageID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimageID)
            Me.columnimage = New Global.System.Data.DataColumn("image", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimage)
            Me.columnPerferedVendorID = New Global.System.Data.DataColumn("PerferedVendorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerferedVendorID)
            Me.columnPreferedBuyer = New Global.System.Data.DataColumn("PreferedBuyer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreferedBuyer)
            Me.columnTopListNo = New Global.System.Data.DataColumn("TopListNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTopListNo)
            Me.columnLastInvNo = New Global.System.Data.DataColumn("LastInvNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastInvNo)
            Me.columnLastPurchaseNo = New Global.System.Data.DataColumn("LastPurchaseNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPurchaseNo)
            Me.columnAvailable = New Global.System.Data.DataColumn("Available", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailable)
            Me.columnQtyOnHand = New Global.System.Data.DataColumn("QtyOnHand", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyOnHand)
            Me.columnOnPurchaseOrder = New Global.System.Data.DataColumn("OnPurchaseOrder", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnPurchaseOrder)
            Me.columnheight = New Global.System.Data.DataColumn("height", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheight)
            Me.columnwidth = New Global.System.Data.DataColumn("width", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwidth)
            Me.columnlength = New Global.System.Data.DataColumn("length", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlength)
            Me.columnUnitID = New Global.System.Data.DataColumn("UnitID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitID)
            Me.columnMinimuPurchasePrice = New Global.System.Data.DataColumn("MinimuPurchasePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimuPurchasePrice)
            Me.columnMaxPurchasePrice = New Global.System.Data.DataColumn("MaxPurchasePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxPurchasePrice)
            Me.columnMinimuSalesPrice = New Global.System.Data.DataColumn("MinimuSalesPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimuSalesPrice)
            Me.columnMaxSalesPrice = New Global.System.Data.DataColumn("MaxSalesPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSalesPrice)
            Me.columnLastPurchasePrice = New Global.System.Data.DataColumn("LastPurchasePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPurchasePrice)
            Me.columnLastSalesPrice = New Global.System.Data.DataColumn("LastSalesPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastSalesPrice)
            Me.columnrow = New Global.System.Data.DataColumn("row", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrow)
            Me.columncolumnn = New Global.System.Data.DataColumn("columnn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolumnn)
            Me.columnfloor = New Global.System.Data.DataColumn("floor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfloor)
            Me.columnbasketno = New Global.System.Data.DataColumn("basketno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbasketno)
            Me.columnstoreId = New Global.System.Data.DataColumn("storeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstoreId)
            Me.columnimei = New Global.System.Data.DataColumn("imei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimei)
            Me.columnTRAno = New Global.System.Data.DataColumn("TRAno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAno)
            Me.columnmaterial = New Global.System.Data.DataColumn("material", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaterial)
            Me.columncolor = New Global.System.Data.DataColumn("color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolor)
            Me.columnProfitLoss = New Global.System.Data.DataColumn("ProfitLoss", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfitLoss)
            Me.columnQtyOfSales = New Global.System.Data.DataColumn("QtyOfSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyOfSales)
            Me.columnQtyOfPurchase = New Global.System.Data.DataColumn("QtyOfPurchase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyOfPurchase)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnbeginningInventory = New Global.System.Data.DataColumn("beginningInventory", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbeginningInventory)
            Me.columnyear = New Global.System.Data.DataColumn("year", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyear)
            Me.columnbeginningPrice = New Global.System.Data.DataColumn("beginningPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbeginningPrice)
            Me.columnPurchaseAVGPrice = New Global.System.Data.DataColumn("PurchaseAVGPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseAVGPrice)
            Me.columnService = New Global.System.Data.DataColumn("Service", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnService)
            Me.columnBracodeQP = New Global.System.Data.DataColumn("BracodeQP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBracodeQP)
            Me.columndelreason = New Global.System.Data.DataColumn("delreason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelreason)
            Me.columndelby = New Global.System.Data.DataColumn("delby", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelby)
            Me.columndeleted = New Global.System.Data.DataColumn("deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeleted)
            Me.columndeldate = New Global.System.Data.DataColumn("deldate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeldate)
            Me.columnRowTotalPrice = New Global.System.Data.DataColumn("RowTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowTotalPrice)
            Me.columnsearchid = New Global.System.Data.DataColumn("searchid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsearchid)
            Me.columnfixedprc = New Global.System.Data.DataColumn("fixedprc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfixedprc)
            Me.columnblabelp = New Global.System.Data.DataColumn("blabelp", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblabelp)
            Me.columnblabeltop = New Global.System.Data.DataColumn("blabeltop", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblabeltop)
            Me.columnuserid.MaxLength = 50
            Me.columnbarcode1.MaxLength = 50
            Me.columnbarcode2.MaxLength = 50
            Me.columnname.MaxLength = 50
            Me.columnmodel.MaxLength = 50
            Me.columnbrand.MaxLength = 50
            Me.columncountry.MaxLength = 50
            Me.columnpartno.MaxLength = 50
            Me.columnseri.MaxLength = 50
            Me.columnrow.MaxLength = 50
            Me.columncolumnn.MaxLength = 50
            Me.columnfloor.MaxLength = 50
            Me.columnbasketno.MaxLength = 50
            Me.columnimei.MaxLength = 50
            Me.columnTRAno.MaxLength = 50
            Me.columnmaterial.MaxLength = 50
            Me.columncolor.MaxLength = 50
            Me.columndescription.MaxLength = 2147483647
            Me.columndelreason.MaxLength = 550
            Me.columnsearchid.MaxLength = 75
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewitemsRow() As itemsRow
            Return CType(Me.NewRow,itemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New itemsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(itemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent itemsRowChanged(Me, New itemsRowChangeEvent(CType(e.Row,itemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent itemsRowChanging(Me, New itemsRowChangeEvent(CType(e.Row,itemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent itemsRowDeleted(Me, New itemsRowChangeEvent(CType(e.Row,itemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent itemsRowDeleting(Me, New itemsRowChangeEvent(CType(e.Row,itemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveitemsRow(ByVal row As itemsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet_items = New DataSet_items()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "itemsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub itemsDataTable_itemsRowChanging(ByVal sender As Object, ByVal e As itemsRowChangeEvent) Handles Me.itemsRowChanging
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class assembliesRow
        Inherits Global.System.Data.DataRow
        
        Private tableassemblies As assembliesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableassemblies = CType(Me.Table,assembliesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableassemblies.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'assemblies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableassemblies.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaterialID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableassemblies.MaterialIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaterialID' in table 'assemblies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableassemblies.MaterialIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableassemblies.qtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty' in table 'assemblies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableassemblies.qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property title() As String
            Get
                Try 
                    Return CType(Me(Me.tableassemblies.titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'title' in table 'assemblies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableassemblies.titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableassemblies.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'assemblies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableassemblies.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property formulID() As String
            Get
                Try 
                    Return CType(Me(Me.tableassemblies.formulIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'formulID' in table 'assemblies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableassemblies.formulIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sortno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableassemblies.sortnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sortno' in table 'assemblies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableassemblies.sortnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableassemblies.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetidNull()
            Me(Me.tableassemblies.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaterialIDNull() As Boolean
            Return Me.IsNull(Me.tableassemblies.MaterialIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaterialIDNull()
            Me(Me.tableassemblies.MaterialIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tableassemblies.qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetqtyNull()
            Me(Me.tableassemblies.qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstitleNull() As Boolean
            Return Me.IsNull(Me.tableassemblies.titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettitleNull()
            Me(Me.tableassemblies.titleColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
