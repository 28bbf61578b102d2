Option Strict Off
Option Explicit On

Partial Public Class DataSet_warehouse
    Inherits Global.System.Data.DataSet
    
    Partial Public Class warehouse2DataTable
        Inherits Global.System.Data.TypedTableBase(Of warehouse2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As warehouse2Row
            Get
                Return CType(Me.Rows(index),warehouse2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event warehouse2RowChanging As warehouse2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event warehouse2RowChanged As warehouse2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event warehouse2RowDeleting As warehouse2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event warehouse2RowDeleted As warehouse2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addwarehouse2Row(ByVal row As warehouse2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addwarehouse2Row( _
                    ByVal id As Integer,  _
                    ByVal cusid As Integer,  _
                    ByVal container_no As String,  _
                    ByVal cont_size As Integer,  _
                    ByVal goods_size_sq As Integer,  _
                    ByVal location_size_sq As Integer,  _
                    ByVal enter_date As Date,  _
                    ByVal exit_date As Date,  _
                    ByVal rate_day As Decimal,  _
                    ByVal off_loading As Decimal,  _
                    ByVal on_loading As Decimal,  _
                    ByVal packaging As Decimal,  _
                    ByVal description As String,  _
                    ByVal last_settle_date As Date,  _
                    ByVal barcode As String,  _
                    ByVal packing_type As Integer,  _
                    ByVal location As String,  _
                    ByVal warehouseno As Integer,  _
                    ByVal _Operator As String,  _
                    ByVal truck_no As String,  _
                    ByVal imageID As Integer,  _
                    ByVal deleted As Boolean,  _
                    ByVal input As Boolean,  _
                    ByVal output As Boolean,  _
                    ByVal total_payment As Decimal,  _
                    ByVal settled As Boolean,  _
                    ByVal newID As Integer,  _
                    ByVal oldID As Integer,  _
                    ByVal changesize As Integer,  _
                    ByVal customername As String,  _
                    ByVal weight As Decimal,  _
                    ByVal qtytype As String,  _
                    ByVal goods_model As String,  _
                    ByVal othercharges As Decimal,  _
                    ByVal Othercharge_desc As String,  _
                    ByVal TransportCharges As Decimal,  _
                    ByVal Transport_desc As String,  _
                    ByVal inputtime As Date,  _
                    ByVal outputtime As Date,  _
                    ByVal vouchertime As Date,  _
                    ByVal lastedit As Date,  _
                    ByVal location_size_sq1 As Decimal,  _
                    ByVal voucherID As Integer,  _
                    ByVal days As Integer) As warehouse2Row
            Dim rowwarehouse2Row As warehouse2Row = CType(Me.NewRow,warehouse2Row)
            Dim columnValuesArray() As Object = New Object() {id, cusid, container_no, cont_size, goods_size_sq, location_size_sq, enter_date, exit_date, rate_day, off_loading, on_loading, packaging, description, last_settle_date, barcode, packing_type, location, warehouseno, _Operator, truck_no, imageID, deleted, input, output, total_payment, settled, newID, oldID, changesize, customername, weight, qtytype, goods_model, othercharges, Othercharge_desc, TransportCharges, Transport_desc, inputtime, outputtime, vouchertime, lastedit, location_size_sq1, voucherID, days}
            rowwarehouse2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowwarehouse2Row)
            Return rowwarehouse2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As warehouse2DataTable = CType(MyBase.Clone,warehouse2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New warehouse2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columncusid = MyBase.Columns("cusid")
            Me.columncontainer_no = MyBase.Columns("container_no")
            Me.columncont_size = MyBase.Columns("cont_size")
            Me.columngoods_size_sq = MyBase.Columns("goods_size_sq")
            Me.columnlocation_size_sq = MyBase.Columns("location_size_sq")
            Me.columnenter_date = MyBase.Columns("enter_date")
            Me.columnexit_date = MyBase.Columns("exit_date")
            Me.columnrate_day = MyBase.Columns("rate_day")
            Me.columnoff_loading = MyBase.Columns("off_loading")
            Me.columnon_loading = MyBase.Columns("on_loading")
            Me.columnpackaging = MyBase.Columns("packaging")
            Me.columndescription = MyBase.Columns("description")
            Me.columnlast_settle_date = MyBase.Columns("last_settle_date")
            Me.columnbarcode = MyBase.Columns("barcode")
            Me.columnpacking_type = MyBase.Columns("packing_type")
            Me.columnlocation = MyBase.Columns("location")
            Me.columnwarehouseno = MyBase.Columns("warehouseno")
            Me.columnOperator = MyBase.Columns("Operator")
            Me.columntruck_no = MyBase.Columns("truck_no")
            Me.columnimageID = MyBase.Columns("imageID")
            Me.columndeleted = MyBase.Columns("deleted")
            Me.columninput = MyBase.Columns("input")
            Me.columnoutput = MyBase.Columns("output")
            Me.columntotal_payment = MyBase.Columns("total_payment")
            Me.columnsettled = MyBase.Columns("settled")
            Me.columnnewID = MyBase.Columns("newID")
            Me.columnoldID = MyBase.Columns("oldID")
            Me.columnchangesize = MyBase.Columns("changesize")
            Me.columncustomername = MyBase.Columns("customername")
            Me.columnweight = MyBase.Columns("weight")
            Me.columnqtytype = MyBase.Columns("qtytype")
            Me.columngoods_model = MyBase.Columns("goods_model")
            Me.columnothercharges = MyBase.Columns("othercharges")
            Me.columnOthercharge_desc = MyBase.Columns("Othercharge_desc")
            Me.columnTransportCharges = MyBase.Columns("TransportCharges")
            Me.columnTransport_desc = MyBase.Columns("Transport_desc")
            Me.columninputtime = MyBase.Columns("inputtime")
            Me.columnoutputtime = MyBase.Columns("outputtime")
            Me.columnvouchertime = MyBase.Columns("vouchertime")
            Me.columnlastedit = MyBase.Columns("lastedit")
            Me.columnlocation_size_sq1 = MyBase.Columns("location_size_sq1")
            Me.columnvoucherID = MyBase.Columns("voucherID")
            Me.columndays = MyBase.Columns("days")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columncusid = New Global.System.Data.DataColumn("cusid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncusid)
            Me.columncontainer_no = New Global.System.Data.DataColumn("container_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontainer_no)
            Me.columncont_size = New Global.System.Data.DataColumn("cont_size", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_size)
            Me.columngoods_size_sq = New Global.System.Data.DataColumn("goods_size_sq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngoods_size_sq)
            Me.columnlocation_size_sq = New Global.System.Data.DataColumn("location_size_sq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnOperator.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "OperatorColumn")
            Me.columnOperator.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnOperator")
            Me.columnOperator.ExtendedProperties.Add("Generator_UserColumnName", "Operator")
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
            Me.columnnewID = New Global.System.Data.DataColumn("newID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnewID)
            Me.columnoldID = New Global.System.Data.DataColumn("oldID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoldID)
            Me.columnchangesize = New Global.System.Data.DataColumn("changesize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchangesize)
            Me.columncustomername = New Global.System.Data.DataColumn("customername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomername)
            Me.columnweight = New Global.System.Data.DataColumn("weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweight)
            Me.columnqtytype = New Global.System.Data.DataColumn("qtytype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtytype)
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
            Me.columnlocation_size_sq1 = New Global.System.Data.DataColumn("location_size_sq1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocation_size_sq1)
            Me.columnvoucherID = New Global.System.Data.DataColumn("voucherID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoucherID)
            Me.columndays = New Global.System.Data.DataColumn("days", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndays)
            Me.columncontainer_no.MaxLength = 50
            Me.columndescription.MaxLength = 200
            Me.columnbarcode.MaxLength = 50
            Me.columnlocation.MaxLength = 50
            Me.columnOperator.MaxLength = 50
            Me.columntruck_no.MaxLength = 50
            Me.columncustomername.MaxLength = 300
            Me.columnqtytype.MaxLength = 50
            Me.columngoods_model.MaxLength = 250
            Me.columnOthercharge_desc.MaxLength = 300
            Me.columnTransport_desc.MaxLength = 350
            Me.columnlocation_size_sq1.Caption = "location_size_sq"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newwarehouse2Row() As warehouse2Row
            Return CType(Me.NewRow,warehouse2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New warehouse2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(warehouse2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.warehouse2RowChangedEvent) Is Nothing) Then
                RaiseEvent warehouse2RowChanged(Me, New warehouse2RowChangeEvent(CType(e.Row,warehouse2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.warehouse2RowChangingEvent) Is Nothing) Then
                RaiseEvent warehouse2RowChanging(Me, New warehouse2RowChangeEvent(CType(e.Row,warehouse2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.warehouse2RowDeletedEvent) Is Nothing) Then
                RaiseEvent warehouse2RowDeleted(Me, New warehouse2RowChangeEvent(CType(e.Row,warehouse2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.warehouse2RowDeletingEvent) Is Nothing) Then
                RaiseEvent warehouse2RowDeleting(Me, New warehouse2RowChangeEvent(CType(e.Row,warehouse2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removewarehouse2Row(ByVal row As warehouse2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet_warehouse = New DataSet_warehouse()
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
            attribute2.FixedValue = "warehouse2DataTable"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class warehouseDataTable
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
        
    End Class
    
End Class
