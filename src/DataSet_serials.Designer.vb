Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet_serials"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSet_serials
    Inherits Global.System.Data.DataSet
    
    Private tableserials As serialsDataTable
    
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
    Public ReadOnly Property serials() As serialsDataTable
        Get
            Return Me.tableserials
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet_serials"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet_serials.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableserials = New serialsDataTable()
        MyBase.Tables.Add(Me.tableserials)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class serialsDataTable
        Inherits Global.System.Data.TypedTableBase(Of serialsRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnsortno As Global.System.Data.DataColumn
        
        Private columnserialno As Global.System.Data.DataColumn
        
        Private columnautoserialno As Global.System.Data.DataColumn
        
        Private columnimei As Global.System.Data.DataColumn
        
        Private columnexist As Global.System.Data.DataColumn
        
        Private columninvno As Global.System.Data.DataColumn
        
        Private columnjournalID As Global.System.Data.DataColumn
        
        Private columnWarrantyDays As Global.System.Data.DataColumn
        
        Private columnWarrantyMonth As Global.System.Data.DataColumn
        
        Private columnWarrantyYears As Global.System.Data.DataColumn
        
        Private columnStartWarranty As Global.System.Data.DataColumn
        
        Private columnWarrantyCompany As Global.System.Data.DataColumn
        
        Private columnWCompanyTel As Global.System.Data.DataColumn
        
        Private columnWCompanyFax As Global.System.Data.DataColumn
        
        Private columnWCompanyCity As Global.System.Data.DataColumn
        
        Private columnWCompanyCountry As Global.System.Data.DataColumn
        
        Private columnWCompanyAddress As Global.System.Data.DataColumn
        
        Private columnWCompanySite As Global.System.Data.DataColumn
        
        Private columnbarcode As Global.System.Data.DataColumn
        
        Private columnbornno As Global.System.Data.DataColumn
        
        Private columnimei04 As Global.System.Data.DataColumn
        
        Private columnimei03 As Global.System.Data.DataColumn
        
        Private columnimei02 As Global.System.Data.DataColumn
        
        Private columnitemid As Global.System.Data.DataColumn
        
        Private columnprofit As Global.System.Data.DataColumn
        
        Private columnsprice As Global.System.Data.DataColumn
        
        Private columnpprice As Global.System.Data.DataColumn
        
        Private columnpurno As Global.System.Data.DataColumn
        
        Private columnpurID As Global.System.Data.DataColumn
        
        Private columnInvID As Global.System.Data.DataColumn
        
        Private columnimeiBC As Global.System.Data.DataColumn
        
        Private columnbarcodeBC As Global.System.Data.DataColumn
        
        Private columnitemDescription As Global.System.Data.DataColumn
        
        Private columnReportExist As Global.System.Data.DataColumn
        
        Private columndelreason As Global.System.Data.DataColumn
        
        Private columndelby As Global.System.Data.DataColumn
        
        Private columndeleted As Global.System.Data.DataColumn
        
        Private columndeldate As Global.System.Data.DataColumn
        
        Private columnNewinTable As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "serials"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnsortno = New Global.System.Data.DataColumn("sortno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsortno)
            Me.columnserialno = New Global.System.Data.DataColumn("serialno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserialno)
            Me.columnautoserialno = New Global.System.Data.DataColumn("autoserialno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnautoserialno)
            Me.columnimei = New Global.System.Data.DataColumn("imei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimei)
            Me.columnexist = New Global.System.Data.DataColumn("exist", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexist)
            Me.columninvno = New Global.System.Data.DataColumn("invno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvno)
            Me.columnjournalID = New Global.System.Data.DataColumn("journalID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjournalID)
            Me.columnWarrantyDays = New Global.System.Data.DataColumn("WarrantyDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarrantyDays)
            Me.columnWarrantyMonth = New Global.System.Data.DataColumn("WarrantyMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarrantyMonth)
            Me.columnWarrantyYears = New Global.System.Data.DataColumn("WarrantyYears", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarrantyYears)
            Me.columnStartWarranty = New Global.System.Data.DataColumn("StartWarranty", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartWarranty)
            Me.columnWarrantyCompany = New Global.System.Data.DataColumn("WarrantyCompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarrantyCompany)
            Me.columnWCompanyTel = New Global.System.Data.DataColumn("WCompanyTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCompanyTel)
            Me.columnWCompanyFax = New Global.System.Data.DataColumn("WCompanyFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCompanyFax)
            Me.columnWCompanyCity = New Global.System.Data.DataColumn("WCompanyCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCompanyCity)
            Me.columnWCompanyCountry = New Global.System.Data.DataColumn("WCompanyCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCompanyCountry)
            Me.columnWCompanyAddress = New Global.System.Data.DataColumn("WCompanyAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCompanyAddress)
            Me.columnWCompanySite = New Global.System.Data.DataColumn("WCompanySite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCompanySite)
            Me.columnbarcode = New Global.System.Data.DataColumn("barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarcode)
            Me.columnbornno = New Global.System.Data.DataColumn("bornno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbornno)
            Me.columnimei04 = New Global.System.Data.DataColumn("imei04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimei04)
            Me.columnimei03 = New Global.System.Data.DataColumn("imei03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimei03)
            Me.columnimei02 = New Global.System.Data.DataColumn("imei02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimei02)
            Me.columnitemid = New Global.System.Data.DataColumn("itemid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemid)
            Me.columnprofit = New Global.System.Data.DataColumn("profit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofit)
            Me.columnsprice = New Global.System.Data.DataColumn("sprice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsprice)
            Me.columnpprice = New Global.System.Data.DataColumn("pprice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpprice)
            Me.columnpurno = New Global.System.Data.DataColumn("purno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurno)
            Me.columnpurID = New Global.System.Data.DataColumn("purID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurID)
            Me.columnInvID = New Global.System.Data.DataColumn("InvID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvID)
            Me.columnimeiBC = New Global.System.Data.DataColumn("imeiBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimeiBC)
            Me.columnbarcodeBC = New Global.System.Data.DataColumn("barcodeBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarcodeBC)
            Me.columnitemDescription = New Global.System.Data.DataColumn("itemDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemDescription)
            Me.columnReportExist = New Global.System.Data.DataColumn("ReportExist", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportExist)
            Me.columndelreason = New Global.System.Data.DataColumn("delreason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelreason)
            Me.columndelby = New Global.System.Data.DataColumn("delby", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelby)
            Me.columndeleted = New Global.System.Data.DataColumn("deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeleted)
            Me.columndeldate = New Global.System.Data.DataColumn("deldate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeldate)
            Me.columnNewinTable = New Global.System.Data.DataColumn("NewinTable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewinTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New serialsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(serialsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class serialsRow
        Inherits Global.System.Data.DataRow
        
        Private tableserials As serialsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableserials = CType(Me.Table,serialsDataTable)
        End Sub
    End Class
End Class
