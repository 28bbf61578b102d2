Partial Public Class DataSet_journal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class voucher_dtlsDataTable
        Inherits Global.System.Data.TypedTableBase(Of voucher_dtlsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnsortno As Global.System.Data.DataColumn
        
        Private columnaccountID As Global.System.Data.DataColumn
        
        Private columnaccountName As Global.System.Data.DataColumn
        
        Private columnscanedDoc As Global.System.Data.DataColumn
        
        Private columnScandocsID As Global.System.Data.DataColumn
        
        Private columncontractID As Global.System.Data.DataColumn
        
        Private columnitemID As Global.System.Data.DataColumn
        
        Private columnServiceID As Global.System.Data.DataColumn
        
        Private columndebit As Global.System.Data.DataColumn
        
        Private columncredit As Global.System.Data.DataColumn
        
        Private columnStoreID As Global.System.Data.DataColumn
        
        Private columnClientID As Global.System.Data.DataColumn
        
        Private columnCurrencyID As Global.System.Data.DataColumn
        
        Private columnCurrencyRate As Global.System.Data.DataColumn
        
        Private columnCurrencyName As Global.System.Data.DataColumn
        
        Private columnReverseAccountID As Global.System.Data.DataColumn
        
        Private columnReverseAccountName As Global.System.Data.DataColumn
        
        Private columnChargeAccountID As Global.System.Data.DataColumn
        
        Private columnChargeAccountName As Global.System.Data.DataColumn
        
        Private columnfont As Global.System.Data.DataColumn
        
        Private columnBold As Global.System.Data.DataColumn
        
        Private columnFcolor As Global.System.Data.DataColumn
        
        Private columnBcolor As Global.System.Data.DataColumn
        
        Private columnunderlined As Global.System.Data.DataColumn
        
        Private columnstoredline As Global.System.Data.DataColumn
        
        Private columnTextisLeft As Global.System.Data.DataColumn
        
        Private columnTextisRight As Global.System.Data.DataColumn
        
        Private columnTextinCenter As Global.System.Data.DataColumn
        
        Private columnvoucherid As Global.System.Data.DataColumn
        
        Private columndescription As Global.System.Data.DataColumn
        
        Private columnvdate As Global.System.Data.DataColumn
        
        Private columnbalance As Global.System.Data.DataColumn
        
        Private columnvouchertype As Global.System.Data.DataColumn
        
        Private columnop_accountID As Global.System.Data.DataColumn
        
        Private columnOp_accountName As Global.System.Data.DataColumn
        
        Private columnOrgCurency_debit As Global.System.Data.DataColumn
        
        Private columnOrgCurency_credit As Global.System.Data.DataColumn
        
        Private columnOrgCurency_balance As Global.System.Data.DataColumn
        
        Private _columnop_accountName As Global.System.Data.DataColumn
        
        Private columndelreason As Global.System.Data.DataColumn
        
        Private columndelby As Global.System.Data.DataColumn
        
        Private columndeleted As Global.System.Data.DataColumn
        
        Private columndeldate As Global.System.Data.DataColumn
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As voucher_dtlsRow
            Get
                Return CType(Me.Rows(index),voucher_dtlsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event voucher_dtlsRowChanging As voucher_dtlsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event voucher_dtlsRowChanged As voucher_dtlsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event voucher_dtlsRowDeleting As voucher_dtlsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event voucher_dtlsRowDeleted As voucher_dtlsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addvoucher_dtlsRow(ByVal row As voucher_dtlsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addvoucher_dtlsRow( _
                    ByVal ID As Integer,  _
                    ByVal sortno As Integer,  _
                    ByVal accountID As Integer,  _
                    ByVal accountName As String,  _
                    ByVal scanedDoc() As Byte,  _
                    ByVal ScandocsID() As Byte,  _
                    ByVal contractID As Integer,  _
                    ByVal itemID As Integer,  _
                    ByVal ServiceID As Integer,  _
                    ByVal debit As Decimal,  _
                    ByVal credit As Decimal,  _
                    ByVal StoreID As Integer,  _
                    ByVal ClientID As Integer,  _
                    ByVal CurrencyID As Integer,  _
                    ByVal CurrencyRate As Decimal,  _
                    ByVal CurrencyName As String,  _
                    ByVal ReverseAccountID As Integer,  _
                    ByVal ReverseAccountName As String,  _
                    ByVal ChargeAccountID As Integer,  _
                    ByVal ChargeAccountName As String,  _
                    ByVal font As String,  _
                    ByVal Bold As Boolean,  _
                    ByVal Fcolor As String,  _
                    ByVal Bcolor As String,  _
                    ByVal underlined As Boolean,  _
                    ByVal storedline As Boolean,  _
                    ByVal TextisLeft As Boolean,  _
                    ByVal TextisRight As Boolean,  _
                    ByVal TextinCenter As Boolean,  _
                    ByVal voucherid As Integer,  _
                    ByVal description As String,  _
                    ByVal vdate As Date,  _
                    ByVal balance As Decimal,  _
                    ByVal vouchertype As Integer,  _
                    ByVal op_accountID As Integer,  _
                    ByVal Op_accountName As String,  _
                    ByVal OrgCurency_debit As Decimal,  _
                    ByVal OrgCurency_credit As Decimal,  _
                    ByVal OrgCurency_balance As Decimal,  _
                    ByVal _op_accountName As String,  _
                    ByVal delreason As String,  _
                    ByVal delby As Integer,  _
                    ByVal deleted As Boolean,  _
                    ByVal deldate As Date) As voucher_dtlsRow
            Dim rowvoucher_dtlsRow As voucher_dtlsRow = CType(Me.NewRow,voucher_dtlsRow)
            Dim columnValuesArray() As Object = New Object() {ID, sortno, accountID, accountName, scanedDoc, ScandocsID, contractID, itemID, ServiceID, debit, credit, StoreID, ClientID, CurrencyID, CurrencyRate, CurrencyName, ReverseAccountID, ReverseAccountName, ChargeAccountID, ChargeAccountName, font, Bold, Fcolor, Bcolor, underlined, storedline, TextisLeft, TextisRight, TextinCenter, voucherid, description, vdate, balance, vouchertype, op_accountID, Op_accountName, OrgCurency_debit, OrgCurency_credit, OrgCurency_balance, _op_accountName, delreason, delby, deleted, deldate}
            rowvoucher_dtlsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvoucher_dtlsRow)
            Return rowvoucher_dtlsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As voucher_dtlsDataTable = CType(MyBase.Clone,voucher_dtlsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New voucher_dtlsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnsortno = MyBase.Columns("sortno")
            Me.columnaccountID = MyBase.Columns("accountID")
            Me.columnaccountName = MyBase.Columns("accountName")
            Me.columnscanedDoc = MyBase.Columns("scanedDoc")
            Me.columnScandocsID = MyBase.Columns("ScandocsID")
            Me.columncontractID = MyBase.Columns("contractID")
            Me.columnitemID = MyBase.Columns("itemID")
            Me.columnServiceID = MyBase.Columns("ServiceID")
            Me.columndebit = MyBase.Columns("debit")
            Me.columncredit = MyBase.Columns("credit")
            Me.columnStoreID = MyBase.Columns("StoreID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnCurrencyID = MyBase.Columns("CurrencyID")
            Me.columnCurrencyRate = MyBase.Columns("CurrencyRate")
            Me.columnCurrencyName = MyBase.Columns("CurrencyName")
            Me.columnReverseAccountID = MyBase.Columns("ReverseAccountID")
            Me.columnReverseAccountName = MyBase.Columns("ReverseAccountName")
            Me.columnChargeAccountID = MyBase.Columns("ChargeAccountID")
            Me.columnChargeAccountName = MyBase.Columns("ChargeAccountName")
            Me.columnfont = MyBase.Columns("font")
            Me.columnBold = MyBase.Columns("Bold")
            Me.columnFcolor = MyBase.Columns("Fcolor")
            Me.columnBcolor = MyBase.Columns("Bcolor")
            Me.columnunderlined = MyBase.Columns("underlined")
            Me.columnstoredline = MyBase.Columns("storedline")
            Me.columnTextisLeft = MyBase.Columns("TextisLeft")
            Me.columnTextisRight = MyBase.Columns("TextisRight")
            Me.columnTextinCenter = MyBase.Columns("TextinCenter")
            Me.columnvoucherid = MyBase.Columns("voucherid")
            Me.columndescription = MyBase.Columns("description")
            Me.columnvdate = MyBase.Columns("vdate")
            Me.columnbalance = MyBase.Columns("balance")
            Me.columnvouchertype = MyBase.Columns("vouchertype")
            Me.columnop_accountID = MyBase.Columns("op_accountID")
            Me.columnOp_accountName = MyBase.Columns("Op_accountName")
            Me.columnOrgCurency_debit = MyBase.Columns("OrgCurency_debit")
            Me.columnOrgCurency_credit = MyBase.Columns("OrgCurency_credit")
            Me.columnOrgCurency_balance = MyBase.Columns("OrgCurency_balance")
            Me._columnop_accountName = MyBase.Columns("op_accountName")
            Me.columndelreason = MyBase.Columns("delreason")
            Me.columndelby = MyBase.Columns("delby")
            Me.columndeleted = MyBase.Columns("deleted")
            Me.columndeldate = MyBase.Columns("deldate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnsortno = New Global.System.Data.DataColumn("sortno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsortno)
            Me.columnaccountID = New Global.System.Data.DataColumn("accountID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccountID)
            Me.columnaccountName = New Global.System.Data.DataColumn("accountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccountName)
            Me.columnscanedDoc = New Global.System.Data.DataColumn("scanedDoc", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnscanedDoc)
            Me.columnScandocsID = New Global.System.Data.DataColumn("ScandocsID", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScandocsID)
            Me.columncontractID = New Global.System.Data.DataColumn("contractID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontractID)
            Me.columnitemID = New Global.System.Data.DataColumn("itemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemID)
            Me.columnServiceID = New Global.System.Data.DataColumn("ServiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceID)
            Me.columndebit = New Global.System.Data.DataColumn("debit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndebit)
            Me.columncredit = New Global.System.Data.DataColumn("credit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncredit)
            Me.columnStoreID = New Global.System.Data.DataColumn("StoreID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreID)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnCurrencyID = New Global.System.Data.DataColumn("CurrencyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyID)
            Me.columnCurrencyRate = New Global.System.Data.DataColumn("CurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRate)
            Me.columnCurrencyName = New Global.System.Data.DataColumn("CurrencyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyName)
            Me.columnReverseAccountID = New Global.System.Data.DataColumn("ReverseAccountID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReverseAccountID)
            Me.columnReverseAccountName = New Global.System.Data.DataColumn("ReverseAccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReverseAccountName)
            Me.columnChargeAccountID = New Global.System.Data.DataColumn("ChargeAccountID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeAccountID)
            Me.columnChargeAccountName = New Global.System.Data.DataColumn("ChargeAccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeAccountName)
            Me.columnfont = New Global.System.Data.DataColumn("font", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfont)
            Me.columnBold = New Global.System.Data.DataColumn("Bold", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBold)
            Me.columnFcolor = New Global.System.Data.DataColumn("Fcolor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFcolor)
            Me.columnBcolor = New Global.System.Data.DataColumn("Bcolor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBcolor)
            Me.columnunderlined = New Global.System.Data.DataColumn("underlined", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunderlined)
            Me.columnstoredline = New Global.System.Data.DataColumn("storedline", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstoredline)
            Me.columnTextisLeft = New Global.System.Data.DataColumn("TextisLeft", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextisLeft)
            Me.columnTextisRight = New Global.System.Data.DataColumn("TextisRight", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextisRight)
            Me.columnTextinCenter = New Global.System.Data.DataColumn("TextinCenter", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextinCenter)
            Me.columnvoucherid = New Global.System.Data.DataColumn("voucherid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoucherid)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnvdate = New Global.System.Data.DataColumn("vdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvdate)
            Me.columnbalance = New Global.System.Data.DataColumn("balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbalance)
            Me.columnvouchertype = New Global.System.Data.DataColumn("vouchertype", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvouchertype)
            Me.columnop_accountID = New Global.System.Data.DataColumn("op_accountID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnop_accountID)
            Me.columnOp_accountName = New Global.System.Data.DataColumn("Op_accountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_accountName)
            Me.columnOrgCurency_debit = New Global.System.Data.DataColumn("OrgCurency_debit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrgCurency_debit)
            Me.columnOrgCurency_credit = New Global.System.Data.DataColumn("OrgCurency_credit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrgCurency_credit)
            Me.columnOrgCurency_balance = New Global.System.Data.DataColumn("OrgCurency_balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrgCurency_balance)
            Me._columnop_accountName = New Global.System.Data.DataColumn("op_accountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnop_accountName.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_op_accountName")
            Me._columnop_accountName.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_op_accountNameColumn")
            Me._columnop_accountName.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnop_accountName")
            Me._columnop_accountName.ExtendedProperties.Add("Generator_UserColumnName", "op_accountName")
            MyBase.Columns.Add(Me._columnop_accountName)
            Me.columndelreason = New Global.System.Data.DataColumn("delreason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelreason)
            Me.columndelby = New Global.System.Data.DataColumn("delby", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelby)
            Me.columndeleted = New Global.System.Data.DataColumn("deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeleted)
            Me.columndeldate = New Global.System.Data.DataColumn("deldate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeldate)
            Me.columnaccountName.MaxLength = 150
            Me.columnCurrencyName.MaxLength = 50
            Me.columnReverseAccountName.MaxLength = 150
            Me.columnChargeAccountName.MaxLength = 150
            Me.columnfont.MaxLength = 10
            Me.columnFcolor.MaxLength = 10
            Me.columnBcolor.MaxLength = 10
            Me.columndescription.MaxLength = 300
            Me.columnOp_accountName.MaxLength = 150
            Me._columnop_accountName.MaxLength = 150
            Me.columndelreason.MaxLength = 550
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newvoucher_dtlsRow() As voucher_dtlsRow
            Return CType(Me.NewRow,voucher_dtlsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New voucher_dtlsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(voucher_dtlsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent voucher_dtlsRowChanged(Me, New voucher_dtlsRowChangeEvent(CType(e.Row,voucher_dtlsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent voucher_dtlsRowChanging(Me, New voucher_dtlsRowChangeEvent(CType(e.Row,voucher_dtlsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent voucher_dtlsRowDeleted(Me, New voucher_dtlsRowChangeEvent(CType(e.Row,voucher_dtlsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent voucher_dtlsRowDeleting(Me, New voucher_dtlsRowChangeEvent(CType(e.Row,voucher_dtlsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removevoucher_dtlsRow(ByVal row As voucher_dtlsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet_journal = New DataSet_journal
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "voucher_dtlsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
End Class
