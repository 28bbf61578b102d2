Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet_accounts"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSet_accounts
    Inherits Global.System.Data.DataSet
    
    Private tableaccounts As accountsDataTable
    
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
    Public ReadOnly Property accounts() As accountsDataTable
        Get
            Return Me.tableaccounts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet_accounts"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet_accounts.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableaccounts = New accountsDataTable()
        MyBase.Tables.Add(Me.tableaccounts)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class accountsDataTable
        Inherits Global.System.Data.TypedTableBase(Of accountsRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnaccname As Global.System.Data.DataColumn
        
        Private columnparent As Global.System.Data.DataColumn
        
        Private columnacclevel As Global.System.Data.DataColumn
        
        Private columnaccType As Global.System.Data.DataColumn
        
        Private columndescription As Global.System.Data.DataColumn
        
        Private columndesc_report1 As Global.System.Data.DataColumn
        
        Private columndesc_report2 As Global.System.Data.DataColumn
        
        Private columndesc_report3 As Global.System.Data.DataColumn
        
        Private columndesc_report4 As Global.System.Data.DataColumn
        
        Private columnBalance_db As Global.System.Data.DataColumn
        
        Private columnBalance_cr As Global.System.Data.DataColumn
        
        Private columnVolume_db As Global.System.Data.DataColumn
        
        Private columnVolume_Cr As Global.System.Data.DataColumn
        
        Private columnisbold As Global.System.Data.DataColumn
        
        Private columnfont As Global.System.Data.DataColumn
        
        Private columnFcolor As Global.System.Data.DataColumn
        
        Private columnBcolor As Global.System.Data.DataColumn
        
        Private columnunderlind As Global.System.Data.DataColumn
        
        Private columnFsize As Global.System.Data.DataColumn
        
        Private columnstrikeLine As Global.System.Data.DataColumn
        
        Private columnmark1 As Global.System.Data.DataColumn
        
        Private columnmark2 As Global.System.Data.DataColumn
        
        Private columnmark3 As Global.System.Data.DataColumn
        
        Private columnmark4 As Global.System.Data.DataColumn
        
        Private columnmark5 As Global.System.Data.DataColumn
        
        Private columnStared1 As Global.System.Data.DataColumn
        
        Private columnStared2 As Global.System.Data.DataColumn
        
        Private columnStared3 As Global.System.Data.DataColumn
        
        Private columnStared4 As Global.System.Data.DataColumn
        
        Private columnStared5 As Global.System.Data.DataColumn
        
        Private columnHasJournal As Global.System.Data.DataColumn
        
        Private columnHasChild As Global.System.Data.DataColumn
        
        Private columnHasParent As Global.System.Data.DataColumn
        
        Private columnMostColumn As Global.System.Data.DataColumn
        
        Private columnSortNoInReport1 As Global.System.Data.DataColumn
        
        Private columnSortNoInReport2 As Global.System.Data.DataColumn
        
        Private columnSortNoInReport3 As Global.System.Data.DataColumn
        
        Private columnSortNoInReport4 As Global.System.Data.DataColumn
        
        Private columnSortNoInReport5 As Global.System.Data.DataColumn
        
        Private columnIDinUserBook As Global.System.Data.DataColumn
        
        Private columnLastVoucherFDate As Global.System.Data.DataColumn
        
        Private columnSelectable As Global.System.Data.DataColumn
        
        Private columnisInventory As Global.System.Data.DataColumn
        
        Private columnisBank As Global.System.Data.DataColumn
        
        Private columnisSalesIncome As Global.System.Data.DataColumn
        
        Private columnisSalesDebit As Global.System.Data.DataColumn
        
        Private columnisPurchaseCharge As Global.System.Data.DataColumn
        
        Private columnisPurchaseCredit As Global.System.Data.DataColumn
        
        Private columnisCashPayDb As Global.System.Data.DataColumn
        
        Private columnisCashPayCR As Global.System.Data.DataColumn
        
        Private columnisSalesReturn As Global.System.Data.DataColumn
        
        Private columninActive As Global.System.Data.DataColumn
        
        Private columnSelectableinTree As Global.System.Data.DataColumn
        
        Private columnhrefLink As Global.System.Data.DataColumn
        
        Private columnhits As Global.System.Data.DataColumn
        
        Private columnTypeDetails As Global.System.Data.DataColumn
        
        Private columndelreason As Global.System.Data.DataColumn
        
        Private columndelby As Global.System.Data.DataColumn
        
        Private columndeleted As Global.System.Data.DataColumn
        
        Private columndeldate As Global.System.Data.DataColumn
        
        Private columnImageID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "accounts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnaccname = New Global.System.Data.DataColumn("accname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccname)
            Me.columnparent = New Global.System.Data.DataColumn("parent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparent)
            Me.columnacclevel = New Global.System.Data.DataColumn("acclevel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacclevel)
            Me.columnaccType = New Global.System.Data.DataColumn("accType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccType)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columndesc_report1 = New Global.System.Data.DataColumn("desc_report1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_report1)
            Me.columndesc_report2 = New Global.System.Data.DataColumn("desc_report2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_report2)
            Me.columndesc_report3 = New Global.System.Data.DataColumn("desc_report3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_report3)
            Me.columndesc_report4 = New Global.System.Data.DataColumn("desc_report4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_report4)
            Me.columnBalance_db = New Global.System.Data.DataColumn("Balance_db", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance_db)
            Me.columnBalance_cr = New Global.System.Data.DataColumn("Balance_cr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance_cr)
            Me.columnVolume_db = New Global.System.Data.DataColumn("Volume_db", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolume_db)
            Me.columnVolume_Cr = New Global.System.Data.DataColumn("Volume_Cr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolume_Cr)
            Me.columnisbold = New Global.System.Data.DataColumn("isbold", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisbold)
            Me.columnfont = New Global.System.Data.DataColumn("font", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfont)
            Me.columnFcolor = New Global.System.Data.DataColumn("Fcolor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFcolor)
            Me.columnBcolor = New Global.System.Data.DataColumn("Bcolor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBcolor)
            Me.columnunderlind = New Global.System.Data.DataColumn("underlind", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunderlind)
            Me.columnFsize = New Global.System.Data.DataColumn("Fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFsize)
            Me.columnstrikeLine = New Global.System.Data.DataColumn("strikeLine", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrikeLine)
            Me.columnmark1 = New Global.System.Data.DataColumn("mark1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmark1)
            Me.columnmark2 = New Global.System.Data.DataColumn("mark2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmark2)
            Me.columnmark3 = New Global.System.Data.DataColumn("mark3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmark3)
            Me.columnmark4 = New Global.System.Data.DataColumn("mark4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmark4)
            Me.columnmark5 = New Global.System.Data.DataColumn("mark5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmark5)
            Me.columnStared1 = New Global.System.Data.DataColumn("Stared1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStared1)
            Me.columnStared2 = New Global.System.Data.DataColumn("Stared2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStared2)
            Me.columnStared3 = New Global.System.Data.DataColumn("Stared3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStared3)
            Me.columnStared4 = New Global.System.Data.DataColumn("Stared4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStared4)
            Me.columnStared5 = New Global.System.Data.DataColumn("Stared5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStared5)
            Me.columnHasJournal = New Global.System.Data.DataColumn("HasJournal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasJournal)
            Me.columnHasChild = New Global.System.Data.DataColumn("HasChild", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasChild)
            Me.columnHasParent = New Global.System.Data.DataColumn("HasParent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasParent)
            Me.columnMostColumn = New Global.System.Data.DataColumn("MostColumn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostColumn)
            Me.columnSortNoInReport1 = New Global.System.Data.DataColumn("SortNoInReport1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortNoInReport1)
            Me.columnSortNoInReport2 = New Global.System.Data.DataColumn("SortNoInReport2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortNoInReport2)
            Me.columnSortNoInReport3 = New Global.System.Data.DataColumn("SortNoInReport3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortNoInReport3)
            Me.columnSortNoInReport4 = New Global.System.Data.DataColumn("SortNoInReport4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortNoInReport4)
            Me.columnSortNoInReport5 = New Global.System.Data.DataColumn("SortNoInReport5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortNoInReport5)
            Me.columnIDinUserBook = New Global.System.Data.DataColumn("IDinUserBook", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDinUserBook)
            Me.columnLastVoucherFDate = New Global.System.Data.DataColumn("LastVoucherFDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastVoucherFDate)
            Me.columnSelectable = New Global.System.Data.DataColumn("Selectable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectable)
            Me.columnisInventory = New Global.System.Data.DataColumn("isInventory", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisInventory)
            Me.columnisBank = New Global.System.Data.DataColumn("isBank", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisBank)
            Me.columnisSalesIncome = New Global.System.Data.DataColumn("isSalesIncome", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisSalesIncome)
            Me.columnisSalesDebit = New Global.System.Data.DataColumn("isSalesDebit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisSalesDebit)
            Me.columnisPurchaseCharge = New Global.System.Data.DataColumn("isPurchaseCharge", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisPurchaseCharge)
            Me.columnisPurchaseCredit = New Global.System.Data.DataColumn("isPurchaseCredit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisPurchaseCredit)
            Me.columnisCashPayDb = New Global.System.Data.DataColumn("isCashPayDb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisCashPayDb)
            Me.columnisCashPayCR = New Global.System.Data.DataColumn("isCashPayCR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisCashPayCR)
            Me.columnisSalesReturn = New Global.System.Data.DataColumn("isSalesReturn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisSalesReturn)
            Me.columninActive = New Global.System.Data.DataColumn("inActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninActive)
            Me.columnSelectableinTree = New Global.System.Data.DataColumn("SelectableinTree", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectableinTree)
            Me.columnhrefLink = New Global.System.Data.DataColumn("hrefLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhrefLink)
            Me.columnhits = New Global.System.Data.DataColumn("hits", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhits)
            Me.columnTypeDetails = New Global.System.Data.DataColumn("TypeDetails", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeDetails)
            Me.columndelreason = New Global.System.Data.DataColumn("delreason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelreason)
            Me.columndelby = New Global.System.Data.DataColumn("delby", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelby)
            Me.columndeleted = New Global.System.Data.DataColumn("deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeleted)
            Me.columndeldate = New Global.System.Data.DataColumn("deldate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeldate)
            Me.columnImageID = New Global.System.Data.DataColumn("ImageID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageID)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New accountsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(accountsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class accountsRow
        Inherits Global.System.Data.DataRow
        
        Private tableaccounts As accountsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaccounts = CType(Me.Table,accountsDataTable)
        End Sub
    End Class
End Class
