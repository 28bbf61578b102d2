Namespace DataSet_invoiceTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Invoice_headerTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Invoice_header"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("date", "date")
            tableMapping.ColumnMappings.Add("fdate", "fdate")
            tableMapping.ColumnMappings.Add("invno", "invno")
            tableMapping.ColumnMappings.Add("refno", "refno")
            tableMapping.ColumnMappings.Add("description", "description")
            tableMapping.ColumnMappings.Add("clientID", "clientID")
            tableMapping.ColumnMappings.Add("type", "type")
            tableMapping.ColumnMappings.Add("deliveryAddress", "deliveryAddress")
            tableMapping.ColumnMappings.Add("BillingAddress", "BillingAddress")
            tableMapping.ColumnMappings.Add("DebitInvAccountID", "DebitInvAccountID")
            tableMapping.ColumnMappings.Add("CreditInvAccountID", "CreditInvAccountID")
            tableMapping.ColumnMappings.Add("CurrencyID", "CurrencyID")
            tableMapping.ColumnMappings.Add("image", "image")
            tableMapping.ColumnMappings.Add("invoiceFile", "invoiceFile")
            tableMapping.ColumnMappings.Add("Payable", "Payable")
            tableMapping.ColumnMappings.Add("PayableFDate", "PayableFDate")
            tableMapping.ColumnMappings.Add("PayTermID", "PayTermID")
            tableMapping.ColumnMappings.Add("TaskID", "TaskID")
            tableMapping.ColumnMappings.Add("ContractID", "ContractID")
            tableMapping.ColumnMappings.Add("operatorID", "operatorID")
            tableMapping.ColumnMappings.Add("BranchID", "BranchID")
            tableMapping.ColumnMappings.Add("StationID", "StationID")
            tableMapping.ColumnMappings.Add("SalesPersonID", "SalesPersonID")
            tableMapping.ColumnMappings.Add("VisitorID", "VisitorID")
            tableMapping.ColumnMappings.Add("VisitorPercent", "VisitorPercent")
            tableMapping.ColumnMappings.Add("SalesPersonPercent", "SalesPersonPercent")
            tableMapping.ColumnMappings.Add("FrieghtCharge", "FrieghtCharge")
            tableMapping.ColumnMappings.Add("TaxID", "TaxID")
            tableMapping.ColumnMappings.Add("TaxAmount", "TaxAmount")
            tableMapping.ColumnMappings.Add("DiscountPercent", "DiscountPercent")
            tableMapping.ColumnMappings.Add("DiscountAmount", "DiscountAmount")
            tableMapping.ColumnMappings.Add("WagePercent", "WagePercent")
            tableMapping.ColumnMappings.Add("WageAmount", "WageAmount")
            tableMapping.ColumnMappings.Add("PrintTextHeader", "PrintTextHeader")
            tableMapping.ColumnMappings.Add("PrintTextFooter", "PrintTextFooter")
            tableMapping.ColumnMappings.Add("CashAmountGot", "CashAmountGot")
            tableMapping.ColumnMappings.Add("CheckAmountGot", "CheckAmountGot")
            tableMapping.ColumnMappings.Add("ATMAmountGot", "ATMAmountGot")
            tableMapping.ColumnMappings.Add("ImageAlbum", "ImageAlbum")
            tableMapping.ColumnMappings.Add("CashRegisterID", "CashRegisterID")
            tableMapping.ColumnMappings.Add("CashAmountt", "CashAmountt")
            tableMapping.ColumnMappings.Add("CheckAmountt", "CheckAmountt")
            tableMapping.ColumnMappings.Add("ATMAmountt", "ATMAmountt")
            tableMapping.ColumnMappings.Add("ExtraAmount", "ExtraAmount")
            tableMapping.ColumnMappings.Add("clientName", "clientName")
            tableMapping.ColumnMappings.Add("atmAmountt_desc", "atmAmountt_desc")
            tableMapping.ColumnMappings.Add("ChequeAmountt_desc", "ChequeAmountt_desc")
            tableMapping.ColumnMappings.Add("CashAmountt_desc", "CashAmountt_desc")
            tableMapping.ColumnMappings.Add("Check_date", "Check_date")
            tableMapping.ColumnMappings.Add("Check_bank_acc", "Check_bank_acc")
            tableMapping.ColumnMappings.Add("Check_id", "Check_id")
            tableMapping.ColumnMappings.Add("ATM_bank_acc", "ATM_bank_acc")
            tableMapping.ColumnMappings.Add("porder", "porder")
            tableMapping.ColumnMappings.Add("SnOFCheque", "SnOFCheque")
            tableMapping.ColumnMappings.Add("DateOfCheque", "DateOfCheque")
            tableMapping.ColumnMappings.Add("BankAccOfCheque", "BankAccOfCheque")
            tableMapping.ColumnMappings.Add("BankOfCheque", "BankOfCheque")
            tableMapping.ColumnMappings.Add("CashAccountName", "CashAccountName")
            tableMapping.ColumnMappings.Add("POSCardName", "POSCardName")
            tableMapping.ColumnMappings.Add("PosCardType", "PosCardType")
            tableMapping.ColumnMappings.Add("posID", "posID")
            tableMapping.ColumnMappings.Add("delreason", "delreason")
            tableMapping.ColumnMappings.Add("delby", "delby")
            tableMapping.ColumnMappings.Add("deleted", "deleted")
            tableMapping.ColumnMappings.Add("deldate", "deldate")
            tableMapping.ColumnMappings.Add("cashAccountID", "cashAccountID")
            tableMapping.ColumnMappings.Add("totalprofit", "totalprofit")
            tableMapping.ColumnMappings.Add("profit", "profit")
            tableMapping.ColumnMappings.Add("Total", "Total")
            tableMapping.ColumnMappings.Add("TotalAndAmount", "TotalAndAmount")
            tableMapping.ColumnMappings.Add("paid", "paid")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Invoice_header] ([id], [deldate], [deleted], [delby], [delreason], "& _ 
                "[posID], [cashAccountID], [PosCardType], [POSCardName], [CashAccountName], [Bank"& _ 
                "OfCheque], [BankAccOfCheque], [DateOfCheque], [SnOFCheque], [date], [fdate], [in"& _ 
                "vno], [refno], [description], [clientName], [porder], [clientID], [type], [deliv"& _ 
                "eryAddress], [BillingAddress], [DebitInvAccountID], [CreditInvAccountID], [Curre"& _ 
                "ncyID], [image], [invoiceFile], [Payable], [PayableFDate], [PayTermID], [TaskID]"& _ 
                ", [ContractID], [operatorID], [BranchID], [StationID], [SalesPersonID], [Visitor"& _ 
                "ID], [VisitorPercent], [SalesPersonPercent], [FrieghtCharge], [TaxID], [TaxAmoun"& _ 
                "t], [DiscountPercent], [DiscountAmount], [ExtraAmount], [WagePercent], [WageAmou"& _ 
                "nt], [PrintTextHeader], [PrintTextFooter], [CashAmountt], [CheckAmountt], [ATMAm"& _ 
                "ountt], [ATM_bank_acc], [Check_id], [Check_bank_acc], [Check_date], [CashAmoun"& _ 
                "tt_desc], [ChequeAmountt_desc], [atmAmountt_desc], [ImageAlbum], [profit], [total"& _ 
                "profit], [CashRegisterID], [Total], [TotalAndAmount], [paid]) VALUES (@id, @delda"& _ 
                "te, @deleted, @delby, @delreason, @posID, @cashAccountID, @PosCardType, @POSCard"& _ 
                "Name, @CashAccountName, @BankOfCheque, @BankAccOfCheque, @DateOfCheque, @SnOFChe"& _ 
                "que, @date, @fdate, @invno, @refno, @description, @clientName, @porder, @clientID"& _ 
                ", @type, @deliveryAddress, @BillingAddress, @DebitInvAccountID, @CreditInvAccoun"& _ 
                "tID, @CurrencyID, @image, @invoiceFile, @Payable, @PayableFDate, @PayTermID, @Ta"& _ 
                "skID, @ContractID, @operatorID, @BranchID, @StationID, @SalesPersonID, @VisitorI"& _ 
                "D, @VisitorPercent, @SalesPersonPercent, @FrieghtCharge, @TaxID, @TaxAmount, @Di"& _ 
                "scountPercent, @DiscountAmount, @ExtraAmount, @WagePercent, @WageAmount, @PrintT"& _ 
                "extHeader, @PrintTextFooter, @CashAmountt, @CheckAmountt, @ATMAmountt, @ATM_bank"& _ 
                "_acc, @Check_id, @Check_bank_acc, @Check_date, @CashAmountt_desc, @ChequeAmountt"& _ 
                "_desc, @atmAmountt_desc, @ImageAlbum, @profit, @totalprofit, @CashRegisterID, @T"& _ 
                "otal, @TotalAndAmount, @paid)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@deldate", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deldate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@deleted", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deleted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@delby", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "delby", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@delreason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "delreason", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@posID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "posID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cashAccountID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cashAccountID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PosCardType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PosCardType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POSCardName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POSCardName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashAccountName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAccountName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankOfCheque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankOfCheque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankAccOfCheque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankAccOfCheque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateOfCheque", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOfCheque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SnOFCheque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SnOFCheque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@date", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fdate", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fdate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@invno", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "invno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@refno", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "refno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@description", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@clientName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "clientName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@porder", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "porder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@clientID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "clientID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@type", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@deliveryAddress", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "deliveryAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingAddress", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillingAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DebitInvAccountID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DebitInvAccountID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreditInvAccountID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditInvAccountID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CurrencyID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrencyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@image", Global.System.Data.SqlDbType.Image, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "image", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@invoiceFile", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "invoiceFile", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payable", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayableFDate", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayableFDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayTermID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayTermID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaskID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaskID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContractID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContractID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@operatorID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "operatorID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BranchID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BranchID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StationID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StationID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesPersonID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesPersonID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VisitorID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisitorID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VisitorPercent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisitorPercent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesPersonPercent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesPersonPercent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FrieghtCharge", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "FrieghtCharge", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TaxAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountPercent", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "DiscountPercent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DiscountAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExtraAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ExtraAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WagePercent", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "WagePercent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WageAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "WageAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrintTextHeader", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrintTextHeader", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrintTextFooter", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrintTextFooter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashAmountt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "CashAmountt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckAmountt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "CheckAmountt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ATMAmountt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ATMAmountt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ATM_bank_acc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATM_bank_acc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Check_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Check_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Check_bank_acc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Check_bank_acc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Check_date", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Check_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashAmountt_desc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAmountt_desc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChequeAmountt_desc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChequeAmountt_desc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@atmAmountt_desc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "atmAmountt_desc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImageAlbum", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImageAlbum", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@profit", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "profit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@totalprofit", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 25, 2, "totalprofit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashRegisterID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashRegisterID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalAndAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalAndAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@paid", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "paid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.talvovio.My.MySettings.Default.sqlexpress_iti1_ConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(8) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        * "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Invoice_header"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where  "& _ 
                " (deleted = 0)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT * FROM Invoice_header WHERE (type = 2) AND (deleted = 0) AND (date >= @fda"& _ 
                "te) AND (date <= @tdate) ORDER BY date"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fdate", Global.System.Data.SqlDbType.Date, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tdate", Global.System.Data.SqlDbType.Date, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT ATMAmountt, ATM_bank_acc, BankAccOfCheque, BankOfCheque, BillingAddress, B"& _ 
                "ranchID, CashAccountName, CashAmountt, CashAmountt_desc, CashRegisterID, CheckAmo"& _ 
                "untt, Check_bank_acc, Check_date, Check_id, ChequeAmountt_desc, ContractID, Cred"& _ 
                "itInvAccountID, CurrencyID, DateOfCheque, DebitInvAccountID, DiscountAmount, Disc"& _ 
                "ountPercent, ExtraAmount, FrieghtCharge, ImageAlbum, POSCardName, PayTermID, Pay"& _ 
                "able, PayableFDate, PosCardType, PrintTextFooter, PrintTextHeader, SalesPersonID,"& _ 
                " SalesPersonPercent, SnOFCheque, StationID, TaskID, TaxAmount, TaxID, Total, Tota"& _ 
                "lAndAmount, VisitorID, VisitorPercent, WageAmount, WagePercent, atmAmountt_desc,"& _ 
                " cashAccountID, clientID, clientName, date, delby, deldate, deleted, deliveryAddr"& _ 
                "ess, delreason, description, fdate, id, image, invno, invoiceFile, operatorID, pa"& _ 
                "id, porder, posID, profit, refno, totalprofit, type FROM Invoice_header WHERE (ty"& _ 
                "pe = 2) AND (deleted = 1)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT * FROM Invoice_header WHERE (type = 2) AND (deleted = 0) AND (SalesPersonI"& _ 
                "D = @SalesPersonID)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesPersonID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesPersonID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT ATMAmountt, ATM_bank_acc, BankAccOfCheque, BankOfCheque, BillingAddress, B"& _ 
                "ranchID, CashAccountName, CashAmountt, CashAmountt_desc, CashRegisterID, CheckAmo"& _ 
                "untt, Check_bank_acc, Check_date, Check_id, ChequeAmountt_desc, ContractID, Cred"& _ 
                "itInvAccountID, CurrencyID, DateOfCheque, DebitInvAccountID, DiscountAmount, Disc"& _ 
                "ountPercent, ExtraAmount, FrieghtCharge, ImageAlbum, POSCardName, PayTermID, Pay"& _ 
                "able, PayableFDate, PosCardType, PrintTextFooter, PrintTextHeader, SalesPersonID,"& _ 
                " SalesPersonPercent, SnOFCheque, StationID, TaskID, TaxAmount, TaxID, Total, Tota"& _ 
                "lAndAmount, VisitorID, VisitorPercent, WageAmount, WagePercent, atmAmountt_desc,"& _ 
                " cashAccountID, clientID, clientName, date, delby, deldate, deleted, deliveryAddr"& _ 
                "ess, delreason, description, fdate, id, image, invno, invoiceFile, operatorID, pa"& _ 
                "id, porder, posID, profit, refno, totalprofit, type FROM Invoice_header WHERE (ty"& _ 
                "pe = 3) AND (deleted = 0)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT ATMAmountt, ATM_bank_acc, BankAccOfCheque, BankOfCheque, BillingAddress, B"& _ 
                "ranchID, CashAccountName, CashAmountt, CashAmountt_desc, CashRegisterID, CheckAmo"& _ 
                "untt, Check_bank_acc, Check_date, Check_id, ChequeAmountt_desc, ContractID, Cred"& _ 
                "itInvAccountID, CurrencyID, DateOfCheque, DebitInvAccountID, DiscountAmount, Disc"& _ 
                "ountPercent, ExtraAmount, FrieghtCharge, ImageAlbum, POSCardName, PayTermID, Pay"& _ 
                "able, PayableFDate, PosCardType, PrintTextFooter, PrintTextHeader, SalesPersonID,"& _ 
                " SalesPersonPercent, SnOFCheque, StationID, TaskID, TaxAmount, TaxID, Total, Tota"& _ 
                "lAndAmount, VisitorID, VisitorPercent, WageAmount, WagePercent, atmAmountt_desc,"& _ 
                " cashAccountID, clientID, clientName, date, delby, deldate, deleted, deliveryAddr"& _ 
                "ess, delreason, description, fdate, id, image, invno, invoiceFile, operatorID, pa"& _ 
                "id, porder, posID, profit, refno, totalprofit, type FROM Invoice_header WHERE (ty"& _ 
                "pe = 4) AND (deleted = 0)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT ATMAmountt, ATM_bank_acc, BankAccOfCheque, BankOfCheque, BillingAddress, B"& _ 
                "ranchID, CashAccountName, CashAmountt, CashAmountt_desc, CashRegisterID, CheckAmo"& _ 
                "untt, Check_bank_acc, Check_date, Check_id, ChequeAmountt_desc, ContractID, Cred"& _ 
                "itInvAccountID, CurrencyID, DateOfCheque, DebitInvAccountID, DiscountAmount, Disc"& _ 
                "ountPercent, ExtraAmount, FrieghtCharge, ImageAlbum, POSCardName, PayTermID, Pay"& _ 
                "able, PayableFDate, PosCardType, PrintTextFooter, PrintTextHeader, SalesPersonID,"& _ 
                " SalesPersonPercent, SnOFCheque, StationID, TaskID, TaxAmount, TaxID, Total, Tota"& _ 
                "lAndAmount, VisitorID, VisitorPercent, WageAmount, WagePercent, atmAmountt_desc,"& _ 
                " cashAccountID, clientID, clientName, date, delby, deldate, deleted, deliveryAddr"& _ 
                "ess, delreason, description, fdate, id, image, invno, invoiceFile, operatorID, pa"& _ 
                "id, porder, posID, profit, refno, totalprofit, type FROM Invoice_header WHERE (ty"& _ 
                "pe = @voucherType) AND (deleted = 0)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@voucherType", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT * FROM Invoice_header WHERE (type = 2) AND (deleted = 0)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT ATMAmountt, ATM_bank_acc, BankAccOfCheque, BankOfCheque, BillingAddress, B"& _ 
                "ranchID, CashAccountName, CashAmountt, CashAmountt_desc, CashRegisterID, CheckAmo"& _ 
                "untt, Check_bank_acc, Check_date, Check_id, ChequeAmountt_desc, ContractID, Cred"& _ 
                "itInvAccountID, CurrencyID, DateOfCheque, DebitInvAccountID, DiscountAmount, Disc"& _ 
                "ountPercent, ExtraAmount, FrieghtCharge, ImageAlbum, POSCardName, PayTermID, Pay"& _ 
                "able, PayableFDate, PosCardType, PrintTextFooter, PrintTextHeader, SalesPersonID,"& _ 
                " SalesPersonPercent, SnOFCheque, StationID, TaskID, TaxAmount, TaxID, Total, Tota"& _ 
                "lAndAmount, VisitorID, VisitorPercent, WageAmount, WagePercent, atmAmountt_desc,"& _ 
                " cashAccountID, clientID, clientName, date, delby, deldate, deleted, deliveryAddr"& _ 
                "ess, delreason, description, fdate, id, image, invno, invoiceFile, operatorID, pa"& _ 
                "id, porder, posID, profit, refno, totalprofit, type FROM Invoice_header WHERE (ty"& _ 
                "pe = 1) AND (deleted = 0)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_invoice.Invoice_headerDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet_invoice.Invoice_headerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_invoice.Invoice_headerDataTable = New DataSet_invoice.Invoice_headerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByInvoiceOnly_DateOrdered(ByVal dataTable As DataSet_invoice.Invoice_headerDataTable, ByVal fdate As String, ByVal tdate As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (fdate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(fdate,String)
            End If
            If (tdate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(tdate,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByInvoiceOnly_DateOrdered(ByVal fdate As String, ByVal tdate As String) As DataSet_invoice.Invoice_headerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (fdate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(fdate,String)
            End If
            If (tdate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(tdate,String)
            End If
            Dim dataTable As DataSet_invoice.Invoice_headerDataTable = New DataSet_invoice.Invoice_headerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOnlyDeteledInvoices(ByVal dataTable As DataSet_invoice.Invoice_headerDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByDeteledInvoices() As DataSet_invoice.Invoice_headerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As DataSet_invoice.Invoice_headerDataTable = New DataSet_invoice.Invoice_headerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOnlyInvoice_SalesPersonID(ByVal dataTable As DataSet_invoice.Invoice_headerDataTable, ByVal SalesPersonID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (SalesPersonID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SalesPersonID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOnlyInvoices_SalesPersonID(ByVal SalesPersonID As Global.System.Nullable(Of Integer)) As DataSet_invoice.Invoice_headerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (SalesPersonID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SalesPersonID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_invoice.Invoice_headerDataTable = New DataSet_invoice.Invoice_headerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByQuotation(ByVal dataTable As DataSet_invoice.Invoice_headerDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByQuotation() As DataSet_invoice.Invoice_headerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Dim dataTable As DataSet_invoice.Invoice_headerDataTable = New DataSet_invoice.Invoice_headerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySalesReturn(ByVal dataTable As DataSet_invoice.Invoice_headerDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBySalesReturn() As DataSet_invoice.Invoice_headerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Dim dataTable As DataSet_invoice.Invoice_headerDataTable = New DataSet_invoice.Invoice_headerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByVoucherType(ByVal dataTable As DataSet_invoice.Invoice_headerDataTable, ByVal voucherType As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (voucherType.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(voucherType.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByVoucherType(ByVal voucherType As Global.System.Nullable(Of Integer)) As DataSet_invoice.Invoice_headerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (voucherType.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(voucherType.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_invoice.Invoice_headerDataTable = New DataSet_invoice.Invoice_headerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillOnlyInvoices(ByVal dataTable As DataSet_invoice.Invoice_headerDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataOnlyInvoices() As DataSet_invoice.Invoice_headerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Dim dataTable As DataSet_invoice.Invoice_headerDataTable = New DataSet_invoice.Invoice_headerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillOnlyPurchase(ByVal dataTable As DataSet_invoice.Invoice_headerDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataOnlyPurchase() As DataSet_invoice.Invoice_headerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Dim dataTable As DataSet_invoice.Invoice_headerDataTable = New DataSet_invoice.Invoice_headerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet_invoice.Invoice_headerDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet_invoice) As Integer
            Return Me.Adapter.Update(dataSet, "Invoice_header")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal id As Global.System.Nullable(Of Integer),  _
                    ByVal deldate As Global.System.Nullable(Of Date),  _
                    ByVal deleted As Global.System.Nullable(Of Boolean),  _
                    ByVal delby As Global.System.Nullable(Of Integer),  _
                    ByVal delreason As String,  _
                    ByVal posID As Global.System.Nullable(Of Integer),  _
                    ByVal cashAccountID As Global.System.Nullable(Of Integer),  _
                    ByVal PosCardType As String,  _
                    ByVal POSCardName As String,  _
                    ByVal CashAccountName As String,  _
                    ByVal BankOfCheque As String,  _
                    ByVal BankAccOfCheque As String,  _
                    ByVal DateOfCheque As Global.System.Nullable(Of Date),  _
                    ByVal SnOFCheque As String,  _
                    ByVal _date As Global.System.Nullable(Of Date),  _
                    ByVal fdate As String,  _
                    ByVal invno As String,  _
                    ByVal refno As String,  _
                    ByVal description As String,  _
                    ByVal clientName As String,  _
                    ByVal porder As String,  _
                    ByVal clientID As Global.System.Nullable(Of Integer),  _
                    ByVal type As Global.System.Nullable(Of Integer),  _
                    ByVal deliveryAddress As String,  _
                    ByVal BillingAddress As String,  _
                    ByVal DebitInvAccountID As Global.System.Nullable(Of Integer),  _
                    ByVal CreditInvAccountID As Global.System.Nullable(Of Integer),  _
                    ByVal CurrencyID As Global.System.Nullable(Of Integer),  _
                    ByVal image() As Byte,  _
                    ByVal invoiceFile() As Byte,  _
                    ByVal Payable As Global.System.Nullable(Of Date),  _
                    ByVal PayableFDate As String,  _
                    ByVal PayTermID As Global.System.Nullable(Of Integer),  _
                    ByVal TaskID As Global.System.Nullable(Of Integer),  _
                    ByVal ContractID As Global.System.Nullable(Of Integer),  _
                    ByVal operatorID As Global.System.Nullable(Of Integer),  _
                    ByVal BranchID As Global.System.Nullable(Of Integer),  _
                    ByVal StationID As Global.System.Nullable(Of Integer),  _
                    ByVal SalesPersonID As Global.System.Nullable(Of Integer),  _
                    ByVal VisitorID As Global.System.Nullable(Of Integer),  _
                    ByVal VisitorPercent As Global.System.Nullable(Of Integer),  _
                    ByVal SalesPersonPercent As Global.System.Nullable(Of Integer),  _
                    ByVal FrieghtCharge As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxID As Global.System.Nullable(Of Integer),  _
                    ByVal TaxAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountPercent As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal ExtraAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal WagePercent As Global.System.Nullable(Of Decimal),  _
                    ByVal WageAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal PrintTextHeader As String,  _
                    ByVal PrintTextFooter As String,  _
                    ByVal CashAmountt As Global.System.Nullable(Of Decimal),  _
                    ByVal CheckAmountt As Global.System.Nullable(Of Decimal),  _
                    ByVal ATMAmountt As Global.System.Nullable(Of Decimal),  _
                    ByVal ATM_bank_acc As Global.System.Nullable(Of Integer),  _
                    ByVal Check_id As Global.System.Nullable(Of Integer),  _
                    ByVal Check_bank_acc As Global.System.Nullable(Of Integer),  _
                    ByVal Check_date As Global.System.Nullable(Of Date),  _
                    ByVal CashAmountt_desc As String,  _
                    ByVal ChequeAmountt_desc As String,  _
                    ByVal atmAmountt_desc As String,  _
                    ByVal ImageAlbum As Global.System.Nullable(Of Integer),  _
                    ByVal profit As Global.System.Nullable(Of Decimal),  _
                    ByVal totalprofit As Global.System.Nullable(Of Decimal),  _
                    ByVal CashRegisterID As Global.System.Nullable(Of Integer),  _
                    ByVal Total As Decimal,  _
                    ByVal TotalAndAmount As Decimal,  _
                    ByVal paid As Boolean) As Integer
            If (id.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(id.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (deldate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(deldate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (deleted.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(deleted.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (delby.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(delby.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (delreason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(delreason,String)
            End If
            If (posID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(posID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (cashAccountID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(cashAccountID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PosCardType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PosCardType,String)
            End If
            If (POSCardName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(POSCardName,String)
            End If
            If (CashAccountName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CashAccountName,String)
            End If
            If (BankOfCheque Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(BankOfCheque,String)
            End If
            If (BankAccOfCheque Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(BankAccOfCheque,String)
            End If
            If (DateOfCheque.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DateOfCheque.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (SnOFCheque Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(SnOFCheque,String)
            End If
            If (_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (fdate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(fdate,String)
            End If
            If (invno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(invno,String)
            End If
            If (refno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(refno,String)
            End If
            If (description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(description,String)
            End If
            If (clientName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(clientName,String)
            End If
            If (porder Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(porder,String)
            End If
            If (clientID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(clientID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (type.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(type.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (deliveryAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(deliveryAddress,String)
            End If
            If (BillingAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(BillingAddress,String)
            End If
            If (DebitInvAccountID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DebitInvAccountID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (CreditInvAccountID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(CreditInvAccountID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (CurrencyID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(CurrencyID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (image Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(image,Byte())
            End If
            If (invoiceFile Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(invoiceFile,Byte())
            End If
            If (Payable.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Payable.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (PayableFDate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(PayableFDate,String)
            End If
            If (PayTermID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(PayTermID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (TaskID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(TaskID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (ContractID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ContractID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (operatorID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(operatorID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (BranchID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(BranchID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (StationID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(StationID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (SalesPersonID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(SalesPersonID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (VisitorID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(VisitorID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (VisitorPercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(VisitorPercent.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (SalesPersonPercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(SalesPersonPercent.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (FrieghtCharge.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(FrieghtCharge.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (TaxID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(TaxID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (TaxAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(TaxAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (DiscountPercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(DiscountPercent.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (DiscountAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(DiscountAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ExtraAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ExtraAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (WagePercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(WagePercent.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (WageAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(WageAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PrintTextHeader Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(PrintTextHeader,String)
            End If
            If (PrintTextFooter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(PrintTextFooter,String)
            End If
            If (CashAmountt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(CashAmountt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (CheckAmountt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(CheckAmountt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (ATMAmountt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(ATMAmountt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ATM_bank_acc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(ATM_bank_acc.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Check_id.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Check_id.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Check_bank_acc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Check_bank_acc.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Check_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Check_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (CashAmountt_desc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(CashAmountt_desc,String)
            End If
            If (ChequeAmountt_desc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ChequeAmountt_desc,String)
            End If
            If (atmAmountt_desc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(atmAmountt_desc,String)
            End If
            If (ImageAlbum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(ImageAlbum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (profit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(profit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (totalprofit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(totalprofit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (CashRegisterID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(CashRegisterID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(Total,Decimal)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(TotalAndAmount,Decimal)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(paid,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
