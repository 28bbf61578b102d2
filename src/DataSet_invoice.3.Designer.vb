Option Strict Off
Option Explicit On

Partial Public Class DataSet_invoice
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Invoice_headerRow
        Inherits Global.System.Data.DataRow
        
        Private tableInvoice_header As Invoice_headerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Payable() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.PayableColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Payable' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.PayableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayableFDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.PayableFDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayableFDate' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.PayableFDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayTermID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.PayTermIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayTermID' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.PayTermIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.TaskIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskID' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.TaskIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContractID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.ContractIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContractID' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.ContractIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property operatorID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.operatorIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'operatorID' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.operatorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BranchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.BranchIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BranchID' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.BranchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StationID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.StationIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StationID' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.StationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalesPersonID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.SalesPersonIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesPersonID' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.SalesPersonIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VisitorID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.VisitorIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitorID' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.VisitorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VisitorPercent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.VisitorPercentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitorPercent' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.VisitorPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalesPersonPercent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.SalesPersonPercentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesPersonPercent' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.SalesPersonPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FrieghtCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.FrieghtChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FrieghtCharge' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.FrieghtChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.TaxIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxID' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.TaxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.TaxAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxAmount' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiscountPercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.DiscountPercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountPercent' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.DiscountPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiscountAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.DiscountAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountAmount' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.DiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WagePercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.WagePercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WagePercent' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.WagePercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WageAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.WageAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WageAmount' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.WageAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrintTextHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.PrintTextHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintTextHeader' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.PrintTextHeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrintTextFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.PrintTextFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintTextFooter' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.PrintTextFooterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CashAmountGot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.CashAmountGotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashAmountGot' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.CashAmountGotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckAmountGot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.CheckAmountGotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckAmountGot' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.CheckAmountGotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ATMAmountGot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.ATMAmountGotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATMAmountGot' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.ATMAmountGotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImageAlbum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.ImageAlbumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageAlbum' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.ImageAlbumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CashRegisterID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.CashRegisterIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashRegisterID' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.CashRegisterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CashAmountt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.CashAmounttColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashAmountt' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.CashAmounttColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckAmountt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.CheckAmounttColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckAmountt' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.CheckAmounttColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ATMAmountt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.ATMAmounttColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATMAmountt' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.ATMAmounttColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExtraAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.ExtraAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraAmount' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.ExtraAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.clientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clientName' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.clientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property atmAmountt_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.atmAmountt_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'atmAmountt_desc' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.atmAmountt_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChequeAmountt_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.ChequeAmountt_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChequeAmountt_desc' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.ChequeAmountt_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CashAmountt_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.CashAmountt_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashAmountt_desc' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.CashAmountt_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Check_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.Check_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Check_date' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.Check_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Check_bank_acc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.Check_bank_accColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Check_bank_acc' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.Check_bank_accColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Check_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.Check_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Check_id' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.Check_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ATM_bank_acc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoice_header.ATM_bank_accColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATM_bank_acc' in table 'Invoice_header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice_header.ATM_bank_accColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
