' Moves rows between the Gold_tests database table and the typed Gold_testsDataTable through a
' single SqlDataAdapter. The adapter, the shared SqlConnection and a two-slot array of select
' commands are each built lazily by their property getters, and every command they hold points at
' the one connection object. Before each fill, a query method puts one of the two select commands
' into the adapter's SelectCommand and sets its parameter. Update passes changed rows to the
' adapter, while Insert runs the adapter's insert command directly with explicit argument values.
' Assigning Connection or Transaction copies the new value into every command that already exists.
Namespace DataSet_GoldTableAdapters
    
    ''' <summary>
    ''' Derives from Component so an instance can sit on a form or designer surface. The DataObject
    ''' attributes let data-binding tools offer Fill and GetData as the default fill and select
    ''' methods and Insert as the default insert method. FillByTestNo and GetDataByTestNo are marked
    ''' as non-default alternatives.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Gold_testsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on the first read of Adapter. It holds the column mappings and the insert command
        ''' that Update and Insert both use. Its SelectCommand is replaced with one of the two query
        ''' commands before every fill.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' One connection shared by the insert command and both select commands. It stays Nothing
        ''' until the Connection getter builds the default connection or a caller assigns one.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' This class only stores the transaction and copies it into commands. It never begins,
        ''' commits or rolls it back, so the caller owns its whole lifetime.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Slot 0 reads every test ordered by date and slot 1 reads tests by test number. The fill
        ''' methods address the commands by these fixed positions.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' The constructor sets this to True, so by default Fill and FillByTestNo empty the
        ''' caller's table before loading it.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Sets only the clearing flag. The connection, adapter and commands wait until a property
        ''' first needs them, so creating an instance does not touch the database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Builds the adapter on first access. InitAdapter reads Connection, so this first access
        ''' also creates the default connection if none has been assigned yet.
        ''' </summary>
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
        
        ''' <summary>
        ''' The getter creates the default connection once and then keeps returning it. The setter
        ''' stores the new connection and copies it into the adapter's insert, delete and update
        ''' commands and into both select commands, so no command keeps the old connection.
        ''' </summary>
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
                ' The field is assigned before Adapter and CommandCollection are read below. If
                ' either of them is still unbuilt, its lazy builder reads Connection and so picks
                ' up this value instead of creating the default connection. Assigning Nothing
                ' leaves the commands without a connection, and the next Connection read then
                ' builds a fresh default one.
                Me._connection = value
                ' InitAdapter creates only InsertCommand, so the delete and update branches do
                ' something only when other code has given the adapter those commands.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection builds the array first if needed, so this loop always
                ' walks both slots, 0 and 1.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns whatever was last assigned, or Nothing. The setter copies the
        ''' transaction into both select commands and into any adapter insert, delete or update
        ''' command, so fills, updates and Insert all run inside it. SqlClient requires a command's
        ''' transaction to belong to that command's connection, so Connection must be set to the
        ''' transaction's connection as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                ' Every slot is filled by InitCommandCollection, so entries are assigned without a
                ' per-item null test. Assigning Nothing removes the transaction from each command.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter builds the adapter if needed. Whether anything is assigned
                ' therefore depends on each command check, and only InsertCommand exists unless
                ' other code adds the rest.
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
        
        ''' <summary>
        ''' Builds the two select commands on first use. The fill methods index this array directly
        ''' as 0 and 1, so any added query must keep those positions unchanged.
        ''' </summary>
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
        
        ''' <summary>
        ''' When this is False, Fill and FillByTestNo load into the caller's existing rows. If the
        ''' table defines a primary key, a row with a matching key is refreshed; otherwise every
        ''' loaded row is appended. The GetData methods always start from a new table, so they
        ''' ignore this flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' Creates the adapter with one table mapping and one insert command. The mapping pairs
        ''' each of the 43 result columns with the same-named DataTable column. The insert command
        ''' carries 43 parameters, and each one reads its value from the matching column. The order
        ''' in which the parameters are added is the index order Insert relies on: position 0 is id
        ''' and position 42 is GoldPricePerGram750.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' The mapping routes the adapter's default result name "Table" to the Gold_tests
            ' DataTable. Its column pairs are identities, so renaming a database column means
            ' changing it here, in both SQL texts and in the insert parameters.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Gold_tests"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("testno", "testno")
            tableMapping.ColumnMappings.Add("clientID", "clientID")
            tableMapping.ColumnMappings.Add("ClientName", "ClientName")
            tableMapping.ColumnMappings.Add("MainWeight", "MainWeight")
            tableMapping.ColumnMappings.Add("CashCustomer", "CashCustomer")
            tableMapping.ColumnMappings.Add("SampleWeight", "SampleWeight")
            tableMapping.ColumnMappings.Add("date", "date")
            tableMapping.ColumnMappings.Add("FDate", "FDate")
            tableMapping.ColumnMappings.Add("TimeIN", "TimeIN")
            tableMapping.ColumnMappings.Add("TimeOut", "TimeOut")
            tableMapping.ColumnMappings.Add("SampleType", "SampleType")
            tableMapping.ColumnMappings.Add("MetalType", "MetalType")
            tableMapping.ColumnMappings.Add("TestSample1", "TestSample1")
            tableMapping.ColumnMappings.Add("TestSample2", "TestSample2")
            tableMapping.ColumnMappings.Add("TestSample3", "TestSample3")
            tableMapping.ColumnMappings.Add("TestSample4", "TestSample4")
            tableMapping.ColumnMappings.Add("TestSample5", "TestSample5")
            tableMapping.ColumnMappings.Add("TestSample6", "TestSample6")
            tableMapping.ColumnMappings.Add("TestMethod", "TestMethod")
            tableMapping.ColumnMappings.Add("Delivered", "Delivered")
            tableMapping.ColumnMappings.Add("DeliverPackat", "DeliverPackat")
            tableMapping.ColumnMappings.Add("DeliverPackatF", "DeliverPackatF")
            tableMapping.ColumnMappings.Add("paid", "paid")
            tableMapping.ColumnMappings.Add("Amount", "Amount")
            tableMapping.ColumnMappings.Add("VoucherID", "VoucherID")
            tableMapping.ColumnMappings.Add("UserVoucherID", "UserVoucherID")
            tableMapping.ColumnMappings.Add("ClientVoucherID", "ClientVoucherID")
            tableMapping.ColumnMappings.Add("SerialNo", "SerialNo")
            tableMapping.ColumnMappings.Add("Year", "Year")
            tableMapping.ColumnMappings.Add("RayAvarage", "RayAvarage")
            tableMapping.ColumnMappings.Add("description", "description")
            tableMapping.ColumnMappings.Add("RayResult", "RayResult")
            tableMapping.ColumnMappings.Add("image", "image")
            tableMapping.ColumnMappings.Add("imageID", "imageID")
            tableMapping.ColumnMappings.Add("TestOperatorID", "TestOperatorID")
            tableMapping.ColumnMappings.Add("EnterOperaorID", "EnterOperaorID")
            tableMapping.ColumnMappings.Add("complained", "complained")
            tableMapping.ColumnMappings.Add("ComplainTXT", "ComplainTXT")
            tableMapping.ColumnMappings.Add("ComplainScan", "ComplainScan")
            tableMapping.ColumnMappings.Add("currencyID", "currencyID")
            tableMapping.ColumnMappings.Add("CurrencyRate", "CurrencyRate")
            tableMapping.ColumnMappings.Add("GoldPricePerGram750", "GoldPricePerGram750")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Reads the Connection property, so the insert command shares the same connection
            ' object as the select commands and builds the default connection if none exists yet.
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' id is listed as an ordinary column, so its value comes from the row or the Insert
            ' argument like any other column. SqlClient binds these placeholders by name, but
            ' Insert fills the values by index, so the order of the Parameters.Add calls below
            ' still matters.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Gold_tests] ([id], [testno], [clientID], [ClientName], [MainWeight], "& _ 
                "[CashCustomer], [SampleWeight], [date], [FDate], [TimeIN], [TimeOut], [SampleTyp"& _ 
                "e], [MetalType], [TestSample1], [TestSample2], [TestSample3], [TestSample4], [Te"& _ 
                "stSample5], [TestSample6], [TestMethod], [Delivered], [DeliverPackat], [DeliverP"& _ 
                "ackatF], [paid], [Amount], [VoucherID], [UserVoucherID], [ClientVoucherID], [Ser"& _ 
                "ialNo], [Year], [RayAvarage], [description], [RayResult], [image], [imageID], [T"& _ 
                "estOperatorID], [EnterOperaorID], [complained], [ComplainTXT], [ComplainScan], ["& _ 
                "currencyID], [CurrencyRate], [GoldPricePerGram750]) VALUES (@id, @testno, @clien"& _ 
                "tID, @ClientName, @MainWeight, @CashCustomer, @SampleWeight, @date, @FDate, @Tim"& _ 
                "eIN, @TimeOut, @SampleType, @MetalType, @TestSample1, @TestSample2, @TestSample3"& _ 
                ", @TestSample4, @TestSample5, @TestSample6, @TestMethod, @Delivered, @DeliverPac"& _ 
                "kat, @DeliverPackatF, @paid, @Amount, @VoucherID, @UserVoucherID, @ClientVoucherI"& _ 
                "D, @SerialNo, @Year, @RayAvarage, @description, @RayResult, @image, @imageID, @T"& _ 
                "estOperatorID, @EnterOperaorID, @complained, @ComplainTXT, @ComplainScan, @curren"& _ 
                "cyID, @CurrencyRate, @GoldPricePerGram750)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Each parameter takes its value from the named source column at
            ' DataRowVersion.Current, which is how Update fills it from an added row. A size of 0
            ' leaves the length to be inferred from the value.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@testno", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "testno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@clientID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "clientID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' NVarChar with size 0 takes its length from each string value when the command runs.
            ' ClientName, UserVoucherID, ClientVoucherID, SerialNo, description and ComplainTXT
            ' are all set up this way.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClientName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Precision 18 with scale 3 allows up to 15 digits before the decimal point and 3
            ' after, so a weight such as 1250.375 fits.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MainWeight", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 3, "MainWeight", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashCustomer", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashCustomer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Precision 5 with scale 3 leaves two integer digits, so the largest SampleWeight is
            ' 99.999.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SampleWeight", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 3, "SampleWeight", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' SqlDbType.Date carries only the calendar day, so any time part of the Date value
            ' passed here is not stored. DeliverPackat is handled the same way.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@date", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FDate", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' SqlDbType.Time takes a TimeSpan, which is the type Insert accepts for TimeIN and
            ' TimeOut.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeIN", Global.System.Data.SqlDbType.Time, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeIN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeOut", Global.System.Data.SqlDbType.Time, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeOut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SampleType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SampleType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MetalType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetalType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Precision 8 with scale 6 leaves two integer digits, so each of the six TestSample
            ' values can be at most 99.999999.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TestSample1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 6, "TestSample1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TestSample2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 6, "TestSample2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TestSample3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 6, "TestSample3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TestSample4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 6, "TestSample4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TestSample5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 6, "TestSample5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TestSample6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 6, "TestSample6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TestMethod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TestMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Delivered", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Delivered", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DeliverPackat", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliverPackat", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DeliverPackatF", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliverPackatF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@paid", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "paid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Amount, CurrencyRate and GoldPricePerGram750 all use precision 18 with scale 2: up
            ' to 16 integer digits and two decimals, for example 1234.56.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Amount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Amount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VoucherID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VoucherID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserVoucherID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserVoucherID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClientVoucherID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientVoucherID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerialNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerialNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Year", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Year", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' RayAvarage and RayResult use precision 5 with scale 2, so neither can exceed 999.99.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RayAvarage", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "RayAvarage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@description", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RayResult", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "RayResult", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The Image type carries the byte array as it is. image and ComplainScan are the only
            ' binary parameters.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@image", Global.System.Data.SqlDbType.Image, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "image", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@imageID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "imageID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TestOperatorID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TestOperatorID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnterOperaorID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnterOperaorID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@complained", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "complained", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComplainTXT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComplainTXT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComplainScan", Global.System.Data.SqlDbType.Image, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComplainScan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@currencyID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "currencyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CurrencyRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "CurrencyRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GoldPricePerGram750", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "GoldPricePerGram750", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Builds the default connection from a fixed connection string that uses integrated
        ''' Windows security, so it holds no user name or password. Assigning Connection before any
        ''' other access means this method never runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = "Data Source=(localdb)\asmandata;Initial Catalog=asmbk_1;Integrated Security=True"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' A VB array declared with upper bound 1 has two slots, indexes 0 and 1.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Each ChrW(13) and ChrW(10) pair is a line break inside the SQL text and only affects
            ' layout. ORDER BY date DESC returns the newest test first; rows that share a date
            ' come back in no fixed order.
            Me._commandCollection(0).CommandText = "SELECT        id, testno, clientID, ClientName, MainWeight, CashCustomer, Sample"& _ 
                "Weight, date, FDate, TimeIN, TimeOut, SampleType, MetalType, TestSample1, TestSa"& _ 
                "mple2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         TestSample3, TestSample"& _ 
                "4, TestSample5, TestSample6, TestMethod, Delivered, DeliverPackat, DeliverPackat"& _ 
                "F, paid, Amount, VoucherID, UserVoucherID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " ClientVoucherID, SerialNo, Year, RayAvarage, description, RayResult, image, im"& _ 
                "ageID, TestOperatorID, EnterOperaorID, complained, ComplainTXT, ComplainScan, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " currencyID, CurrencyRate, GoldPricePerGram750"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Gold_tests"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY "& _ 
                "date DESC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Unlike slot 0, this query uses SELECT *, so its result follows the table's current
            ' columns. The adapter's name mappings, not column order, decide where each value
            ' lands.
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT       *"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Gold_tests"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where testn"& _ 
                "o = @testno"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' This is the only parameter of the command. FillByTestNo and GetDataByTestNo set its
            ' value at index 0 before each fill, and size 4 matches the four bytes of an Int.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@testno", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "testno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Loads every test, newest first, into the caller's table and returns the number of rows
        ''' the adapter added or refreshed. The adapter opens a closed connection for the fill and
        ''' closes it afterwards, but leaves an already open connection open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_Gold.Gold_testsDataTable) As Integer
            ' SelectCommand is state shared by all fill methods, so each one sets it just before
            ' filling. The last command set stays in place after the call returns.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns a new table holding every test ordered by date. No clearing is needed because
        ''' the table starts empty, and the adapter's row count is not returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet_Gold.Gold_testsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_Gold.Gold_testsDataTable = New DataSet_Gold.Gold_testsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Loads the tests whose testno equals the argument into the caller's table and returns the
        ''' number of rows added or refreshed. The command and its parameter are shared, so this
        ''' call changes state that the next fill also sees.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTestNo(ByVal dataTable As DataSet_Gold.Gold_testsDataTable, ByVal testno As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' A testno with no value is sent as DBNull. Under the usual ANSI null comparison,
            ' testno = NULL matches no row, so the fill adds nothing; with ClearBeforeFill on, the
            ' caller's table then ends up empty.
            If (testno.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(testno.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' The table is cleared after the parameter is set but before the query runs. If the
            ' query then fails, the rows the caller held are already gone.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs the same query as FillByTestNo but fills a new table. That table is returned even
        ''' when nothing matches, so GetDataByTestNo(Nothing) gives an empty table rather than
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByTestNo(ByVal testno As Global.System.Nullable(Of Integer)) As DataSet_Gold.Gold_testsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (testno.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(testno.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_Gold.Gold_testsDataTable = New DataSet_Gold.Gold_testsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Sends each added, changed or deleted row of the table to the database through the
        ''' adapter's commands and returns the number of rows affected. Unchanged rows are skipped,
        ''' and rows that succeed have their changes accepted. InitAdapter supplies only an insert
        ''' command, so this class itself provides a statement only for added rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet_Gold.Gold_testsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Works on the table named Gold_tests inside the given DataSet and applies the same
        ''' adapter commands as the DataTable overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet_Gold) As Integer
            Return Me.Adapter.Update(dataSet, "Gold_tests")
        End Function
        
        ''' <summary>
        ''' Wraps the single row in a one-element array and updates it through the same adapter path
        ''' as the array overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Processes exactly the rows given, in array order, and returns the total affected count.
        ''' The rows' own RowState decides which command each one needs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Inserts one row directly from the arguments without using any DataTable and returns the
        ''' affected count reported by the database, normally 1. Each argument is written into the
        ''' insert command's parameter at a fixed index. The command then runs on the shared
        ''' connection, which is opened if needed and closed again only if it was closed before.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal id As Global.System.Nullable(Of Integer), ByVal testno As Global.System.Nullable(Of Integer), ByVal clientID As Global.System.Nullable(Of Integer), ByVal ClientName As String, ByVal MainWeight As Global.System.Nullable(Of Decimal), ByVal CashCustomer As Global.System.Nullable(Of Boolean), ByVal SampleWeight As Global.System.Nullable(Of Decimal), ByVal _date As Global.System.Nullable(Of Date), ByVal FDate As String, ByVal TimeIN As Global.System.Nullable(Of Global.System.TimeSpan), ByVal TimeOut As Global.System.Nullable(Of Global.System.TimeSpan), ByVal SampleType As Global.System.Nullable(Of Integer), ByVal MetalType As Global.System.Nullable(Of Integer), ByVal TestSample1 As Global.System.Nullable(Of Decimal), ByVal TestSample2 As Global.System.Nullable(Of Decimal), ByVal TestSample3 As Global.System.Nullable(Of Decimal), ByVal TestSample4 As Global.System.Nullable(Of Decimal), ByVal TestSample5 As Global.System.Nullable(Of Decimal), ByVal TestSample6 As Global.System.Nullable(Of Decimal), ByVal TestMethod As Global.System.Nullable(Of Integer), ByVal Delivered As Global.System.Nullable(Of Boolean), ByVal DeliverPackat As Global.System.Nullable(Of Date), ByVal DeliverPackatF As String, ByVal paid As Global.System.Nullable(Of Boolean), ByVal Amount As Global.System.Nullable(Of Decimal), ByVal VoucherID As Global.System.Nullable(Of Integer), ByVal UserVoucherID As String, ByVal ClientVoucherID As String, ByVal SerialNo As String, ByVal Year As Global.System.Nullable(Of Integer), ByVal RayAvarage As Global.System.Nullable(Of Decimal), ByVal description As String, ByVal RayResult As Global.System.Nullable(Of Decimal), ByVal image() As Byte, ByVal imageID As Global.System.Nullable(Of Integer), ByVal TestOperatorID As Global.System.Nullable(Of Integer), ByVal EnterOperaorID As Global.System.Nullable(Of Integer), ByVal complained As Global.System.Nullable(Of Boolean), ByVal ComplainTXT As String, ByVal ComplainScan() As Byte, ByVal currencyID As Global.System.Nullable(Of Integer), ByVal CurrencyRate As Global.System.Nullable(Of Decimal), ByVal GoldPricePerGram750 As Global.System.Nullable(Of Decimal)) As Integer
            ' A Nullable argument without a value becomes DBNull, so that column is stored as
            ' NULL. Parameters are addressed by position, so these indexes must follow the order
            ' used in InitAdapter.
            If (id.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(id.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (testno.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(testno.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (clientID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(clientID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            ' For string arguments only Nothing becomes DBNull. Any other string, including an
            ' empty one, is sent as text.
            If (ClientName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ClientName,String)
            End If
            If (MainWeight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MainWeight.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (CashCustomer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CashCustomer.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (SampleWeight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(SampleWeight.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            ' The argument is named _date because Date is a VB keyword. Its value goes to the date
            ' column at index 7.
            If (_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (FDate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(FDate,String)
            End If
            ' TimeIN and TimeOut arrive as TimeSpan values, matching the Time parameters set up in
            ' InitAdapter.
            If (TimeIN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(TimeIN.Value,Global.System.TimeSpan)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (TimeOut.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(TimeOut.Value,Global.System.TimeSpan)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (SampleType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SampleType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (MetalType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(MetalType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (TestSample1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(TestSample1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (TestSample2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(TestSample2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (TestSample3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(TestSample3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (TestSample4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(TestSample4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (TestSample5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(TestSample5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (TestSample6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(TestSample6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (TestMethod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(TestMethod.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Delivered.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Delivered.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (DeliverPackat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(DeliverPackat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DeliverPackatF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DeliverPackatF,String)
            End If
            If (paid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(paid.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Amount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Amount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (VoucherID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(VoucherID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (UserVoucherID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(UserVoucherID,String)
            End If
            If (ClientVoucherID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(ClientVoucherID,String)
            End If
            If (SerialNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(SerialNo,String)
            End If
            If (Year.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Year.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (RayAvarage.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(RayAvarage.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(description,String)
            End If
            If (RayResult.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(RayResult.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            ' Byte arrays are passed through whole. Only Nothing becomes NULL, so an empty array
            ' is stored as a zero-length value.
            If (image Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(image,Byte())
            End If
            If (imageID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(imageID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (TestOperatorID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(TestOperatorID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (EnterOperaorID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(EnterOperaorID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (complained.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(complained.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (ComplainTXT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(ComplainTXT,String)
            End If
            If (ComplainScan Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ComplainScan,Byte())
            End If
            If (currencyID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(currencyID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (CurrencyRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(CurrencyRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (GoldPricePerGram750.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(GoldPricePerGram750.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            ' The state is captured before opening so the Finally block can restore it. A
            ' connection the caller opened, for example to hold a transaction, stays open after
            ' the insert.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            ' ConnectionState is a flag set, so the Open bit is tested. Closed is 0, and 0 And 1
            ' gives 0, which differs from Open (1), so the connection is opened. An already open
            ' connection gives 1 and is left as it is.
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            ' The value is returned from inside Try, but the Finally block still runs before
            ' control leaves. The connection is therefore restored even when ExecuteNonQuery
            ' throws.
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' The connection is closed only when the state captured earlier was exactly
                ' Closed. An insert run on a connection the caller had open does not end that
                ' caller's session.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
