Option Strict Off
Option Explicit On

Partial Public Class DataSet_invoice
    Inherits Global.System.Data.DataSet
    
    Partial Public Class invoice_detailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inCartons() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.inCartonsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inCartons' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.inCartonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalinCartons() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.TotalinCartonsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalinCartons' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.TotalinCartonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property image1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.image1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'image1' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.image1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property image2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.image2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'image2' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.image2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property imageid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.imageidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imageid' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.imageidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property width() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.widthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'width' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.widthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property height() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.heightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'height' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.heightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lenght() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.lenghtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lenght' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.lenghtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property size() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.sizeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'size' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.sizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property wage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.wageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wage' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.wageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WagePercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.WagePercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WagePercent' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.WagePercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property color() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.colorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'color' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.colorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shape() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.shapeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shape' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.shapeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaleCondition() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.SaleConditionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaleCondition' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.SaleConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property itemDescrption() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.itemDescrptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'itemDescrption' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.itemDescrptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property serialid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.serialidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serialid' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.serialidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property serialno() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.serialnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serialno' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.serialnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property currencyID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.currencyIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'currencyID' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.currencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencyRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.CurrencyRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyRate' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.CurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property row_balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.row_balanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'row_balance' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.row_balanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vtype() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.vtypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vtype' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.vtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property model() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.modelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'model' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.modelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property country() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.countryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'country' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.countryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property myear() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.myearColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'myear' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.myearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property itemyear() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.itemyearColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'itemyear' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.itemyearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property imei01() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.imei01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imei01' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.imei01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property imei02() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.imei02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imei02' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.imei02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property imei03() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.imei03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imei03' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.imei03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pricecode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.pricecodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pricecode' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.pricecodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalWVat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.TotalWVatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalWVat' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.TotalWVatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shand() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.shandColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shand' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.shandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delreason() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.delreasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delreason' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.delreasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delby() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.delbyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delby' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.delbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property deleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.deletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deleted' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.deletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property deldate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.deldateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deldate' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.deldateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ssort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.ssortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ssort' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.ssortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.eDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eDate' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.eDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property isservice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.isserviceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'isservice' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.isserviceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
