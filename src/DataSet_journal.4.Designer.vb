Partial Public Class DataSet_journal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class voucher_hdrRow
        Inherits Global.System.Data.DataRow
        
        Private tablevoucher_hdr As voucher_hdrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuickScanedDoc() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.QuickScanedDocColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuickScanedDoc' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.QuickScanedDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property comments() As String
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.commentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comments' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.commentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property contractID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.contractIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contractID' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.contractIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VoucherType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.VoucherTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherType' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.VoucherTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VGroup() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.VGroupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VGroup' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.VGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AbsID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.AbsIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AbsID' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.AbsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.ApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Approved' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.ApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property confirmed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.confirmedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'confirmed' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.confirmedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StoreID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.StoreIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreID' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.StoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountantID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.AccountantIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountantID' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.AccountantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountancyBYID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.AccountancyBYIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountancyBYID' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.AccountancyBYIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArrangedBYID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.ArrangedBYIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArrangedBYID' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.ArrangedBYIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrintFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.PrintFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintFooter' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.PrintFooterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrintHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.PrintHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintHeader' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.PrintHeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property currencyID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.currencyIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'currencyID' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.currencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencyRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.CurrencyRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyRate' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.CurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReverseAccountID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.ReverseAccountIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReverseAccountID' in table 'voucher_hdr' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.ReverseAccountIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fdateofApproved() As String
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.fdateofApprovedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fdateofApproved' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.fdateofApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateofApproved() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.DateofApprovedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateofApproved' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.DateofApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Notsaved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.NotsavedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notsaved' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.NotsavedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delreason() As String
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.delreasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delreason' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.delreasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delby() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.delbyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delby' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.delbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property deleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.deletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deleted' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.deletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property deldate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.deldateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deldate' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.deldateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property forInvoiceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.forInvoiceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'forInvoiceID' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.forInvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChequenID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.ChequenIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChequenID' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.ChequenIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.POSIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSID' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.POSIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.CRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRID' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.CRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property invid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.invidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invid' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.invidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property purid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.puridColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purid' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.puridColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cpid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.cpidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cpid' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.cpidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GJID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.GJIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GJID' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.GJIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.EXIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXID' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.EXIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QoutID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.QoutIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QoutID' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.QoutIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OneAccountID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.OneAccountIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OneAccountID' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.OneAccountIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OneAccountName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_hdr.OneAccountNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OneAccountName' in table 'voucher_hdr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_hdr.OneAccountNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvoucheridNull() As Boolean
            Return Me.IsNull(Me.tablevoucher_hdr.voucheridColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvoucheridNull()
            Me(Me.tablevoucher_hdr.voucheridColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRefIDNull() As Boolean
            Return Me.IsNull(Me.tablevoucher_hdr.RefIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRefIDNull()
            Me(Me.tablevoucher_hdr.RefIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsisTempNull() As Boolean
            Return Me.IsNull(Me.tablevoucher_hdr.isTempColumn)
        End Function
        
    End Class
    
End Class
