Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet_warehouse_report"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSet_warehouse_report
    Inherits Global.System.Data.DataSet
    
    Private tablewarehouse As warehouseDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property warehouse() As warehouseDataTable
        Get
            Return Me.tablewarehouse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet_warehouse_report"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet_warehouse_report.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablewarehouse = New warehouseDataTable()
        MyBase.Tables.Add(Me.tablewarehouse)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class warehouseDataTable
        Inherits Global.System.Data.TypedTableBase(Of warehouseRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columncustomername As Global.System.Data.DataColumn
        
        Private columnweight As Global.System.Data.DataColumn
        
        Private columnqtytype As Global.System.Data.DataColumn
        
        Private columnnewID As Global.System.Data.DataColumn
        
        Private columngoods_model As Global.System.Data.DataColumn
        
        Private columnothercharges As Global.System.Data.DataColumn
        
        Private columnOthercharge_desc As Global.System.Data.DataColumn
        
        Private columnTransportCharges As Global.System.Data.DataColumn
        
        Private columnTransport_desc As Global.System.Data.DataColumn
        
        Private columninputtime As Global.System.Data.DataColumn
        
        Private columnoutputtime As Global.System.Data.DataColumn
        
        Private columnvouchertime As Global.System.Data.DataColumn
        
        Private columnlastedit As Global.System.Data.DataColumn
        
        Private columnoldID As Global.System.Data.DataColumn
        
        Private columnchangesize As Global.System.Data.DataColumn
        
        Private columncusid As Global.System.Data.DataColumn
        
        Private columncontainer_no As Global.System.Data.DataColumn
        
        Private columncont_size As Global.System.Data.DataColumn
        
        Private columngoods_size_sq As Global.System.Data.DataColumn
        
        Private columnlocation_size_sq As Global.System.Data.DataColumn
        
        Private columnenter_date As Global.System.Data.DataColumn
        
        Private columnexit_date As Global.System.Data.DataColumn
        
        Private columnrate_day As Global.System.Data.DataColumn
        
        Private columnoff_loading As Global.System.Data.DataColumn
        
        Private columnon_loading As Global.System.Data.DataColumn
        
        Private columnpackaging As Global.System.Data.DataColumn
        
        Private columndescription As Global.System.Data.DataColumn
        
        Private columnlast_settle_date As Global.System.Data.DataColumn
        
        Private columnbarcode As Global.System.Data.DataColumn
        
        Private columnpacking_type As Global.System.Data.DataColumn
        
        Private columnlocation As Global.System.Data.DataColumn
        
        Private columnwarehouseno As Global.System.Data.DataColumn
        
        Private columnOperator As Global.System.Data.DataColumn
        
        Private columntruck_no As Global.System.Data.DataColumn
        
        Private columnimageID As Global.System.Data.DataColumn
        
        Private columndeleted As Global.System.Data.DataColumn
        
        Private columninput As Global.System.Data.DataColumn
        
        Private columnoutput As Global.System.Data.DataColumn
        
        Private columntotal_payment As Global.System.Data.DataColumn
        
        Private columnsettled As Global.System.Data.DataColumn
        
        Private columnvoucherID As Global.System.Data.DataColumn
        
        Private columndays As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "warehouse"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columncustomername = New Global.System.Data.DataColumn("customername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomername)
            Me.columnweight = New Global.System.Data.DataColumn("weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweight)
            Me.columnqtytype = New Global.System.Data.DataColumn("qtytype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtytype)
            Me.columnnewID = New Global.System.Data.DataColumn("newID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnewID)
            Me.columngoods_model = New Global.System.Data.DataColumn("goods_model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngoods_model)
            Me.columnothercharges = New Global.System.Data.DataColumn("othercharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothercharges)
            Me.columnOthercharge_desc = New Global.System.Data.DataColumn("Othercharge_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthercharge_desc)
            Me.columnTransportCharges = New Global.System.Data.DataColumn("TransportCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransportCharges)
            Me.columnTransport_desc = New Global.System.Data.DataColumn("Transport_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransport_desc)
            Me.columninputtime = New Global.System.Data.DataColumn("inputtime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninputtime)
            Me.columnoutputtime = New Global.System.Data.DataColumn("outputtime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoutputtime)
            Me.columnvouchertime = New Global.System.Data.DataColumn("vouchertime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvouchertime)
            Me.columnlastedit = New Global.System.Data.DataColumn("lastedit", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlastedit)
            Me.columnoldID = New Global.System.Data.DataColumn("oldID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoldID)
            Me.columnchangesize = New Global.System.Data.DataColumn("changesize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchangesize)
            Me.columncusid = New Global.System.Data.DataColumn("cusid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncusid)
            Me.columncontainer_no = New Global.System.Data.DataColumn("container_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontainer_no)
            Me.columncont_size = New Global.System.Data.DataColumn("cont_size", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_size)
            Me.columngoods_size_sq = New Global.System.Data.DataColumn("goods_size_sq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngoods_size_sq)
            Me.columnlocation_size_sq = New Global.System.Data.DataColumn("location_size_sq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocation_size_sq)
            Me.columnenter_date = New Global.System.Data.DataColumn("enter_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenter_date)
            Me.columnexit_date = New Global.System.Data.DataColumn("exit_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexit_date)
            Me.columnrate_day = New Global.System.Data.DataColumn("rate_day", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_day)
            Me.columnoff_loading = New Global.System.Data.DataColumn("off_loading", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoff_loading)
            Me.columnon_loading = New Global.System.Data.DataColumn("on_loading", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnon_loading)
            Me.columnpackaging = New Global.System.Data.DataColumn("packaging", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpackaging)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnlast_settle_date = New Global.System.Data.DataColumn("last_settle_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlast_settle_date)
            Me.columnbarcode = New Global.System.Data.DataColumn("barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarcode)
            Me.columnpacking_type = New Global.System.Data.DataColumn("packing_type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpacking_type)
            Me.columnlocation = New Global.System.Data.DataColumn("location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocation)
            Me.columnwarehouseno = New Global.System.Data.DataColumn("warehouseno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwarehouseno)
            Me.columnOperator = New Global.System.Data.DataColumn("Operator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperator)
            Me.columntruck_no = New Global.System.Data.DataColumn("truck_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntruck_no)
            Me.columnimageID = New Global.System.Data.DataColumn("imageID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimageID)
            Me.columndeleted = New Global.System.Data.DataColumn("deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeleted)
            Me.columninput = New Global.System.Data.DataColumn("input", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput)
            Me.columnoutput = New Global.System.Data.DataColumn("output", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoutput)
            Me.columntotal_payment = New Global.System.Data.DataColumn("total_payment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_payment)
            Me.columnsettled = New Global.System.Data.DataColumn("settled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsettled)
            Me.columnvoucherID = New Global.System.Data.DataColumn("voucherID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoucherID)
            Me.columndays = New Global.System.Data.DataColumn("days", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndays)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New warehouseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(warehouseRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class warehouseRow
        Inherits Global.System.Data.DataRow
        
        Private tablewarehouse As warehouseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablewarehouse = CType(Me.Table,warehouseDataTable)
        End Sub
    End Class
End Class
