' Produces the SQL that sets up and seeds a new accounting database. TabelSql maps a table number
' to one CREATE TABLE statement. addInitialAccounts and addInitialCurrency return INSERT batches
' for the chart of accounts, one client and three currencies. AddInitiallanguage is the only
' member that touches the database: it opens a connection and inserts seven language rows. The
' returned strings are not run here, so whoever runs them must create each table before seeding
' it: accounts and clients before the account batch, currency before the currency batch, and langs
' before AddInitiallanguage. No member keeps state between calls.
Imports System.Data.SqlClient

''' <summary>
''' Holds only Shared functions, so callers need no instance. All SQL lives in string literals, and
''' only AddInitiallanguage uses the SqlClient types imported above.
''' </summary>
Public Class Class_initial_accounts

    ''' <summary>
    ''' Returns one batch of INSERT statements without running it. The statements are separated only
    ''' by spaces, which T-SQL accepts because a batch needs no semicolons between statements. Each
    ''' accounts row sets five columns. Under the table from TabelSql(2), the other columns start
    ''' NULL except deleted, which takes its default 0. That table declares no key, so running the
    ''' batch twice stores every account twice instead of failing. The batch ends with a clients
    ''' row, so the tables from TabelSql(2) and TabelSql(8) must both exist before it runs.
    ''' </summary>
    Public Shared Function addInitialAccounts() As String
        ' The accounts form a three-level tree through parent and acclevel. Level 0 holds the
        ' seven groups with ids 1 to 7. Their parent is 0 because parent is declared Not NULL and
        ' no account has id 0. Level 1 accounts have two-digit ids and point to a group. Level 2
        ' accounts have five-digit ids and point to a level 1 account. For example, Petty Cash is
        ' 10000, its parent is 10 (Cash, level 1), and the parent of 10 is 1 (Assets, level 0).
        ' For the groups, acctype equals the id, and every lower row carries the acctype of the
        ' group it sits under, as Cash carries 1 from Assets. The rows need not be in tree order.
        ' The 17100 to 17600 rows come before their parent 17, and Cash on Hand 10100 comes after
        ' the liabilities. Since nothing in the table checks parents, moving these lines around
        ' does not change what the insert accepts.
        Dim sql As String = " " &
        "insert into accounts (accname, id ,parent, acclevel, acctype) values('Assets', 1, 0,0,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Liabilities', 2, 0,0,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Equity (Capital)', 3, 0,0,3) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Income', 4, 0,0,4) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Cost of Sales', 5, 0,0,5) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Expenses', 6, 0,0,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Expenses', 7, 0,0,7) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Cash', 10, 1,1,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Petty Cash', 10000, 10,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Regular Checking Account', 10200, 10,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Payroll Checking Account', 10300, 10,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Saving Account', 10400, 10,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Accounts Receivable', 11, 1,1,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Accounts Receivable', 11000, 11,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Contracts Receivable', 11100, 11,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Receivable', 11400, 11,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Allowance for Doubtful Accounts', 11500, 11,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Inventory', 12, 1,1,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Inventory', 12000, 12,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Current Assets', 14, 1,1,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Prepaid Expenses', 14000, 14,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Employee Advances', 14100, 14,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Notes Receivable-Current', 14200, 14,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Current Assets', 14700, 14,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Accum. Depreciation-Equipment', 17100, 17,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Accum. Depreciation-Vehicles', 17200, 17,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Accum. Depreciation-Other', 17300, 17,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Accum. Depreciation-Leasehold', 17400, 17,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Accum. Depreciation-Buildings', 17500, 17,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Accum. Depreciation-Bldg Imp', 17600, 17,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Assets', 19, 1,1,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Deposits', 19000, 19,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Organization Costs', 19100, 19,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Accum Amortiz - Organiz Costs', 19150, 19,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Notes Receivable- Noncurrent', 19200, 19,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Noncurrent Assets', 19900, 19,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Accounts Payable', 20, 2,1,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Accounts Payable', 20000, 20,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Current Liabilities', 23, 2,1,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Accrued Expenses', 23000, 23,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Sales Tax Payable', 23100, 23,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Wages Payable', 23200, 23,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('401 K Deductions Payable', 23300, 23,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Cash on Hand', 10100, 10,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Health Insurance Payable', 23350, 23,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('FUTA Tax Payable', 23500, 23,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('State Payroll Taxes Payable', 23600, 23,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('SUTA Tax Payable', 23700, 23,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Local Payroll Taxes Payable', 23800, 23,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Income Taxes Payable', 23900, 23,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Extra Current Liabilities', 24, 2,1,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Taxes Payable', 24000, 24,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Current Portion Long-Term Debt', 24100, 24,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Contracts Payable- Current', 24300, 24,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Current Liabilities', 24700, 24,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Suspense - Clearing Account', 24800, 24,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Long Term Liabilities', 27, 2,1,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Notes Payable-Noncurrent', 27000, 27,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Contracts Payable- Noncurrent', 27100, 27,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Long-Term Liabilities', 27400, 27,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Equity - does not close', 30, 3,1,3) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Beginning Balance Equity', 30000, 30,2,3) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Common Stock', 30100, 30,2,3) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Paid-in Capital', 30200, 30,2,3) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Equity - Retained Earnings', 31, 3,1,3) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Retained Earnings', 31000, 31,2,3) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Equity - gets closed', 32, 3,1,3) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Dividends paid', 32000, 32,2,3) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Sales', 40, 4,1,4) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Amortization Expense', 61, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Interest  Income', 41, 4,1,4) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Auto Expenses', 62, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Income', 42, 4,1,4) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Bad Debt Expense', 63, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Finance Charge Income', 43, 4,1,4) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Sales Returns and Allowances', 44, 4,1,4) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Sales Discounts', 45, 4,1,4) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Product Cost', 50, 5,1,5) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Direct Labor', 51, 5,1,5) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Materials Cost', 52, 5,1,5) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Subcontractors', 53, 5,1,5) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Advertising Expense', 60, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Bank Charges', 64, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Charitable Contributions Exp', 65, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Commissions and Fees Exp', 66, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Depreciation Expense', 67, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Federal Payroll Taxes Payable', 23400, 23,2,2) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Dues and Subscriptions', 68, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Employee Benefit Programs Exp', 69, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Freight Expense', 70, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Gifts Expense', 71, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Income Tax Expense', 72, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Insurance Expense', 73, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Interest Expense', 74, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Laundry and Cleaning Exp', 75, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Legal and Professional Expense', 76, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Licenses Expense', 77, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Loss on NSF Checks', 78, 6,1,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Maintenance Expense', 80, 7,1,7) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Meals and Entertainment Exp', 81, 7,1,7) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Office Expense', 82, 7,1,7) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Cleaning Expense', 72000, 72,2,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Mid-day Meals of Stuffs', 71000, 71,2,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Elevator monthly expense', 70000, 70,2,6) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Taxes', 83, 7,1,7) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Payroll Tax EXP', 84, 7,1,7) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Fixed Assets', 15, 1,1,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Furniture and Fixtures', 15000, 15,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Equipment', 15100, 15,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Vehicles', 15200, 15,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Depreciable Property', 15300, 15,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Leasehold Improvements', 15400, 15,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Buildings', 15500, 15,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Building Improvements', 15600, 15,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Land', 15900, 15,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Accumulated Depreciation', 17, 1,1,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Cash Customer', 72001, 11000,2,1) " &
        " insert into accounts (accname, id ,parent, acclevel, acctype) values('Accum. Depreciation-Furniture', 17000, 17,2,1) " &
        " insert into clients ([id], [AccountID],[name],[ParentID]) values(1, 72001,'Cash Customer',11000) "
        ' The last statement adds client 1, named Cash Customer. Its AccountID 72001 and ParentID
        ' 11000 repeat the id and parent of the Cash Customer account row just before it, so
        ' looking up that AccountID in accounts finds that row. The clients table from TabelSql(8)
        ' requires only id, so every client column not listed here stays NULL.
        Return sql
    End Function

    ''' <summary>
    ''' Returns three INSERT statements for the currency table built by TabelSql(10), joined by the
    ''' trailing space inside each literal. Only USD has isbase 1, with rate and baserate both 1.
    ''' EUR and AED have isbase 0 and a rate 0.01 above their baserate: 0.86 against 0.85, and 3.68
    ''' against 3.67. The date named in the header comment is never set, so date, SymbolName, fdate,
    ''' cdesc and price stay NULL. rate and baserate are numeric(18, 10), so 0.86 is stored as
    ''' 0.8600000000.
    ''' </summary>
    Public Shared Function addInitialCurrency() As String
        '        id	symbol	baseName	Date	rate	isBase	baseRate
        Dim sql As String = "" &
        "insert into currency (id, symbol, baseName, rate, isbase, baserate) values(1,'USD', 'United State Dollar', 1    , 1, 1) " &
        "insert into currency (id, symbol, baseName, rate, isbase, baserate) values(2,'EUR', 'Euro'               , 0.86 , 0, 0.85) " &
        "insert into currency (id, symbol, baseName, rate, isbase, baserate) values(3,'AED', 'Emirati Derham'     , 3.68 , 0, 3.67) "
        ' The values are written straight into the SQL text with no parameters, so changing a rate
        ' or adding a currency means editing these literals. A decimal such as 0.86 must keep its
        ' point: 0,86 would read as two separate values and break the column count of that insert.
        Return sql
    End Function

    ''' <summary>
    ''' Unlike the other members, this runs its SQL at once. It opens its own connection from
    ''' Class_center.ActiveDBConnection, sends seven langs rows in a single ExecuteNonQuery call,
    ''' and closes the connection in the Finally block whether or not that call succeeded. It
    ''' returns True whenever it returns at all, so a failure reaches the caller only as an
    ''' exception. The langs table must already exist, as built by TabelSql(50). That table has no
    ''' key, so a second call stores a second copy of all seven rows.
    ''' </summary>
    Shared Function AddInitiallanguage() As Boolean
        ' The command starts with no connection and no text; both are set below, after the
        ' connection is open.
        Dim qq As New SqlCommand
        ' clsConn stays local to this call. Once it is assigned to qq.Connection, the Finally
        ' block closes it through that property, since both names then refer to the same object.
        Dim clsConn As New SqlConnection
        ' The connection string is copied when this line runs, so a later change to
        ' Class_center.ActiveDBConnection does not affect this call.
        clsConn.ConnectionString = Class_center.ActiveDBConnection
        ' A newly created SqlConnection is already closed, so this call changes nothing.
        clsConn.Close()
        ' An exception from Open is passed on to the caller.
        clsConn.Open()


        Dim sql As String = ""
        ' Only English - US (id 1) is active, and only Arabic and Persian (ids 2 and 3) are marked
        ' rtl. The longest text, Deutch - Germany, is 16 characters, well inside nvarchar(550).
        ' The ids are written as literals, so they must not clash with rows already in langs.
        ' Nothing in the table would reject a clash; the result would simply be two rows with one
        ' id.
        sql = "insert into langs (id, text, isactive, rtl) values(1,'English - US',1,0) " &
              "insert into langs (id, text, isactive, rtl) values(2,'Arabic',0,1) " &
              "insert into langs (id, text, isactive, rtl) values(3,'Persian',0,1) " &
              "insert into langs (id, text, isactive, rtl) values(4,'Deutch - Germany',0,0) " &
              "insert into langs (id, text, isactive, rtl) values(5,'France',0,0) " &
              "insert into langs (id, text, isactive, rtl) values(6,'Indian',0,0) " &
              "insert into langs (id, text, isactive, rtl) values(7,'Chinese',0,0) "
        ' The command reuses the connection opened above, and ExecuteNonQuery needs it
        ' to be open at this point.
        qq.Connection = clsConn
        ' CommandText holds the whole seven-statement batch. CommandType keeps its default of
        ' Text, so the string is sent as plain SQL.
        qq.CommandText = sql
        ' The Try starts only after Open has succeeded, so the Finally never tries to close a
        ' connection that failed to open.
        Try
            ' The count of affected rows that ExecuteNonQuery returns is not used. A failing
            ' statement raises a SqlException that passes through the Finally block to the caller.
            qq.ExecuteNonQuery()
        Finally
            ' Closing through qq.Connection closes clsConn itself, so the connection is released
            ' on both success and error.
            qq.Connection.Close()
        End Try
        ' Reached only when ExecuteNonQuery did not throw; no path through this function returns
        ' False.
        Return True
    End Function

    ''' <summary>
    ''' Maps a table number to one CREATE TABLE statement and returns it without running it. Numbers
    ''' 1 to 48 and 50 to 58 each give a different table. 49 gives the text Null Command!, and any
    ''' other number gives an empty string. No statement checks whether its table already exists, so
    ''' running one twice makes SQL Server raise an error. None declares a primary key, unique
    ''' constraint, foreign key or IDENTITY column, so ids must be supplied by the inserting code,
    ''' as the seed functions above do.
    ''' </summary>
    Shared Function TabelSql(tableno As Integer) As String

        Dim sql As String = ""

        ' Each constant is compared with tableno in turn. The table actually created is the one
        ' named inside the CREATE TABLE text, which can differ from the case comment: 4 creates
        ' branch, 21 creates Invoice_header, 29 creates setting01 and 56 creates SoldOuts. Lines
        ' that end in & _ use explicit continuation, and lines that end in & alone use the
        ' implicit continuation Visual Basic allows after an operator; both join the literals the
        ' same way.
        Select Case tableno
            Case 1 ' Access
                ' Apart from id, title, description, CREATEdByOperatorID and CREATEdDate, every
                ' column is a nullable bit. Each flag can therefore hold 1, 0 or NULL, and any
                ' non-zero integer written to one is stored as 1. id is nullable as well and
                ' carries no key, so two rows can share an id.
                sql = "CREATE TABLE [access](" & _
                "  [id] [int] NULL," & _
                "  [title] [nvarchar](50) NULL," & _
                "  [description] [nvarchar](50) NULL," & _
                "  [CREATEdByOperatorID] [int] NULL," & _
                "  [CREATEdDate] [date] NULL," & _
                "  [NewVouchers] [bit] NULL," & _
                "  [Viewvouchers] [bit] NULL," & _
                "  [DeleteVouchers] [bit] NULL," & _
                "  [EditAccounts] [bit] NULL," & _
                "  [DeleteAccounts] [bit] NULL," & _
                "  [ViewAccounts] [bit] NULL," & _
                "  [PrintReport] [bit] NULL," & _
                "  [ExportReport] [bit] NULL," & _
                "  [ViewReport] [bit] NULL," & _
                "  [ChangePassword] [bit] NULL," & _
                "  [ChagneUsers] [bit] NULL," & _
                "  [DeleteUser] [bit] NULL," & _
                "  [EditCurrency] [bit] NULL," & _
                "  [ViewCurrency] [bit] NULL," & _
                "  [AllEdit] [bit] NULL," & _
                "  [AllNew] [bit] NULL," & _
                "  [AllDelete] [bit] NULL," & _
                "  [OnlyEntry] [bit] NULL," & _
                "  [OnlyView] [bit] NULL," & _
                "  [BackupData] [bit] NULL," & _
                "  [RestoreData] [bit] NULL," & _
                "  [ChangeCoProfile] [bit] NULL," & _
                "  [SeeImageAlbum] [bit] NULL," & _
                "  [EditImageAlbum] [bit] NULL," & _
                "  [SetupCashRegister] [bit] NULL" & _
                ")"

            Case 2 ' Account
                ' Only id, accname and parent are Not NULL, so the seed rows in addInitialAccounts
                ' must give all three. acclevel and accType are nullable, even though that batch
                ' always sets them. Balance_db, Balance_cr, Volume_db and Volume_Cr are
                ' numeric(18, 0) and keep no decimals, so 12.50 written to one of them is rounded
                ' to 13. accname allows 150 characters, description and the desc_report columns
                ' 600, and delreason and hrefLink 550.
                sql = "CREATE TABLE [accounts](" & _
                "  [id] [int] Not NULL," & _
                "  [accname] [nvarchar](150) Not NULL," & _
                "  [ImageID] [int] NULL," & _
                " [parent] [int] Not NULL," & _
                "  [acclevel] [int] NULL," & _
                "  [deldate] [date] NULL," & _
                "  [deleted] [bit] NULL default 0," & _
                "  [delby] [int] NULL," & _
                "  [delreason]  [nvarchar](550) NULL," & _
                "  [accType] [int] NULL," & _
                "  [hits] [int] NULL," & _
                "  [TypeDetails] [int] NULL," & _
                "  [description] [nvarchar](600) NULL," & _
                "  [desc_report1] [nvarchar](600) NULL," & _
                "  [desc_report2] [nvarchar](600) NULL," & _
                "  [desc_report3] [nvarchar](600) NULL," & _
                "  [desc_report4] [nvarchar](600) NULL," & _
                "  [Balance_db] [numeric](18, 0) NULL," & _
                "  [Balance_cr] [numeric](18, 0) NULL," & _
                "  [Volume_db] [numeric](18, 0) NULL," & _
                "  [Volume_Cr] [numeric](18, 0) NULL," & _
                "  [isbold] [bit] NULL," & _
                "  [font] [bit] NULL," & _
                "  [Fcolor] [nchar](10) NULL," & _
                "  [Bcolor] [nchar](10) NULL," & _
                "  [underlind] [bit] NULL," & _
                "  [Fsize] [int] NULL," & _
                "  [strikeLine] [bit] NULL," & _
                "  [mark1] [bit] NULL," & _
                "  [mark2] [bit] NULL," & _
                "  [mark3] [bit] NULL," & _
                "  [mark4] [bit] NULL," & _
                "  [mark5] [bit] NULL," & _
                "  [Stared1] [bit] NULL," & _
                "  [Stared2] [bit] NULL," & _
                "  [Stared3] [bit] NULL," & _
                "  [Stared4] [bit] NULL," & _
                "  [Stared5] [bit] NULL," & _
                "  [HasJournal] [bit] NULL," & _
                "  [HasChild] [bit] NULL," & _
                "  [HasParent] [bit] NULL," & _
                "  [MostColumn] [int] NULL," & _
                "  [SortNoInReport1] [int] NULL," & _
                "  [SortNoInReport2] [int] NULL," & _
                "  [SortNoInReport3] [int] NULL," & _
                "  [SortNoInReport4] [int] NULL," & _
                "  [SortNoInReport5] [int] NULL," & _
                "  [IDinUserBook] [nvarchar](50) NULL," & _
                "  [LastVoucherFDate] [nvarchar](50) NULL," & _
                "  [Selectable] [bit] NULL," & _
                "  [isInventory] [bit] NULL," & _
                "  [isBank] [bit] NULL," & _
                "  [isSalesIncome] [bit] NULL," & _
                "  [isSalesDebit] [bit] NULL," & _
                "  [isPurchaseCharge] [bit] NULL," & _
                "  [isPurchaseCredit] [bit] NULL," & _
                "  [isCashPayDb] [bit] NULL," & _
                "  [isCashPayCR] [bit] NULL," & _
                "  [isSalesReturn] [bit] NULL," & _
                "  [inActive] [bit] NULL," & _
                "  [SelectableinTree] [bit] NULL," & _
                "  [hrefLink] [nvarchar](550) NULL" & _
                ")"
            Case 3 ' assemblies
                ' qty is numeric(18, 3), so quantities keep three decimals and 2.0005 is stored as
                ' 2.001. Every column here is nullable, including id, and formulID is text rather
                ' than an int.
                sql = "CREATE TABLE [assemblies](" & _
                "  [id] [int] NULL," & _
                "  [sortno] [int] NULL," & _
                "  [MaterialID] [int] NULL," & _
                "  [qty] [numeric](18, 3) NULL," & _
                "  [title] [nvarchar](50) NULL," & _
                "  [description] [nvarchar](50) NULL," & _
                "  [formulID] [nvarchar](50) NULL" & _
                ")"
            Case 4 ' Branchs
                ' langtitude and latitude are nvarchar(50), so coordinates are kept as text and
                ' SQL Server does no numeric check on them. description and googlemaplink are
                ' nvarchar(max), which holds up to 2^31-1 bytes. email allows 250 characters; the
                ' other contact fields allow 50.
                sql = "CREATE TABLE [branch](" & _
                "  [id] [int] NULL," & _
                "  [branchName] [nvarchar](50) NULL," & _
                "  [description] [nvarchar](max) NULL," & _
                "  [Cooperation] [bit] NULL," & _
                "  [city] [nvarchar](50) NULL," & _
                "  [address] [nvarchar](50) NULL," & _
                "  [country] [nvarchar](50) NULL," & _
                "  [manager] [nvarchar](50) NULL," & _
                "  [langtitude] [nvarchar](50) NULL," & _
                "  [latitude] [nvarchar](50) NULL," & _
                "  [googlemaplink] [nvarchar](max) NULL," & _
                "  [tel] [nvarchar](50) NULL," & _
                "  [tel2] [nvarchar](50) NULL," & _
                "  [fax] [nvarchar](50) NULL," & _
                "  [email] [nvarchar](250) NULL," & _
                "  [imageid] [int] NULL " & _
                ")"
            Case 5 ' cardtrans
                ' ID is the only Not NULL column. addAmount, LessAmount and balance are
                ' decimal(18, 2), which allows sixteen digits before the point. Nothing in the
                ' table computes balance from the two amounts, so the stored balance is whatever
                ' the writer puts there.
                sql = "CREATE TABLE [cardtrans](" & _
                "  [ID] [int] Not NULL," & _
                "  [addAmount] [decimal](18, 2) NULL," & _
                "  [LessAmount] [decimal](18, 2) NULL," & _
                "  [Description] [nvarchar](250) NULL," & _
                "  [balance] [decimal](18, 2) NULL," & _
                "  [TransDate] [date] NULL," & _
                "  [EntryDate] [date] NULL," & _
                "  [station] [int] NULL," & _
                "  [branch] [int] NULL," & _
                "  [operator] [int] NULL," & _
                "  [type] [int] NULL," & _
                "  [typedescription] [nvarchar](150) NULL" & _
                ")"
            Case 6 ' CashRegisters
                ' Besides id, which must be set, every column is nullable text. port, ip, userid,
                ' password and server are each limited to 50 characters. A longer value makes the
                ' insert fail with a truncation error under the default ANSI_WARNINGS ON setting.
                sql = "CREATE TABLE [CashRegisters](" & _
                "  [id] [int] Not NULL," & _
                "  [Title] [nvarchar](50) NULL," & _
                "  [description] [nvarchar](max) NULL," & _
                "  [port] [nvarchar](50) NULL," & _
                "  [ip] [nvarchar](50) NULL," & _
                "  [userid] [nvarchar](50) NULL," & _
                "  [password] [nvarchar](50) NULL," & _
                "  [server] [nvarchar](50) NULL" & _
                ")"
            Case 7 ' checks
                ' Most dates come as a date column plus an nchar(10) partner with an F suffix,
                ' such as CheckDate and CheckDateF, or PayDate and PayDateF; no constraint keeps
                ' the two in step. nchar pads to its length, so a 7-character value is stored with
                ' three trailing spaces. Payable, Receivable, Void, Collected, NSF and the other
                ' flags are independent bits that nothing in the table makes exclusive.
                sql = "CREATE TABLE [checks](" & _
                "  [id] [int] Not NULL," & _
                "  [deldate] [date] NULL," & _
                "  [deleted] [bit] NULL," & _
                "  [delby] [int] NULL," & _
                "  [delreason]  [nvarchar](550) NULL," & _
                "  [invoiceID] [int] NULL," & _
                "  [JournalID] [int] NULL," & _
                "  [checkNo] [nvarchar](50) NULL," & _
                "  [CheckDate] [date] NULL," & _
                "  [CheckDateF] [nchar](10) NULL," & _
                "  [Amount] [numeric](18, 2) NULL," & _
                "  [PayerID] [int] NULL," & _
                "  [PayeeID] [int] NULL," & _
                "  [PayDate] [date] NULL," & _
                "  [PayDateF] [nchar](10) NULL," & _
                "  [Payable] [bit] NULL," & _
                "  [Receivable] [bit] NULL," & _
                "  [GuarrantyCheck] [bit] NULL," & _
                "  [GuarrantyNotes] [nvarchar](max) NULL," & _
                "  [ContractID] [int] NULL," & _
                "  [TaskID] [int] NULL," & _
                "  [GuarrantyExpireDate] [date] NULL," & _
                "  [GuarrantyExpireDateF] [nchar](10) NULL," & _
                "  [Void] [bit] NULL," & _
                "  [VoidBY] [nvarchar](50) NULL," & _
                "  [Collected] [bit] NULL," & _
                "  [CollectDate] [date] NULL," & _
                "  [CollectDateF] [nchar](10) NULL," & _
                "  [Bank] [nvarchar](50) NULL," & _
                "  [Branch] [nvarchar](50) NULL," & _
                "  [city] [nvarchar](50) NULL," & _
                "  [country] [nvarchar](50) NULL," & _
                "  [BankAccountNo] [nvarchar](50) NULL," & _
                "  [OfficialBank] [bit] NULL," & _
                "  [LocalBank] [bit] NULL," & _
                "  [RefrencedByClientID] [int] NULL," & _
                "  [RefrencedByFriendName] [nvarchar](50) NULL," & _
                "  [SerialNo] [nvarchar](50) NULL," & _
                "  [SeriNo] [nchar](10) NULL," & _
                "  [Bearer] [nvarchar](50) NULL," & _
                "  [isHamel] [bit] NULL," & _
                "  [image] [image] NULL," & _
                "  [imageAlbum] [int] NULL," & _
                "  [exist] [bit] NULL," & _
                "  [passed] [bit] NULL," & _
                "  [NSF] [bit] NULL," & _
                "  [ReturnedToPayer] [bit] NULL," & _
                "  [ReturnedToPayerDate] [date] NULL," & _
                "  [ReturnedToPayerDateF] [nchar](10) NULL," & _
                "  [ReturnedToPayerVoucherID] [int] NULL" & _
                ")"
            Case 8 ' clients
                ' The seed row from addInitialAccounts fills id, AccountID, name and ParentID, and
                ' only id is Not NULL. name allows 50 characters, so the 13-character Cash
                ' Customer fits. balance01 is numeric(18, 3). AccountID and ParentID are plain
                ' ints with no foreign key, so a client can point at an account id that does not
                ' exist.
                sql = "CREATE TABLE [clients](" & _
               "  [id] [int] Not NULL," & _
               "  [AccountID] [int] NULL," & _
               "  [name] [nvarchar](50) NULL," & _
               "  [trn] [nvarchar](150) NULL," & _
               "  [description] [nvarchar](max) NULL," & _
               "  [business] [nvarchar](50) NULL," & _
               "  [HasBought] [bit] NULL," & _
               "  [HasSell] [bit] NULL," & _
               "  [LastVoucherID] [int] NULL," & _
               "  [phone] [nvarchar](50) NULL," & _
               "  [tel] [nvarchar](50) NULL," & _
               "  [tel2] [nvarchar](50) NULL," & _
               "  [mobile] [nvarchar](50) NULL," & _
               "  [mobile2] [nvarchar](50) NULL," & _
               "  [fax] [nvarchar](50) NULL," & _
               "  [fax2] [nvarchar](50) NULL," & _
               "  [address] [nvarchar](150) NULL," & _
               "  [city] [nvarchar](50) NULL," & _
               "  [manager] [nvarchar](100) NULL," & _
               "  [ceo] [nvarchar](50) NULL," & _
               "  [country] [nvarchar](50) NULL," & _
               "  [billingAddress] [nvarchar](150) NULL," & _
               "  [BillingEmail] [nvarchar](50) NULL," & _
               "  [DeliveryAddress] [nvarchar](150) NULL," & _
               "  [DeliveryEmail] [nvarchar](50) NULL," & _
               "  [image] [image] NULL," & _
               "  [ParentID] [int] NULL," & _
               "  [balance01] [numeric](18, 3) NULL," & _
               "  [imageAlbum] [int] NULL" & _
               ")"
            Case 9 ' creditcards
                ' cardno is nvarchar(16), so a 16-digit number fits exactly. The same digits
                ' written as four groups of four with spaces make 19 characters and are rejected
                ' as truncated. issue and expire are dates, while IssueFa, ExpireFa, IssueAr and
                ' ExpireAr are separate text columns. balance and credit are decimal(18, 2).
                sql = "CREATE TABLE [creditcards](" & _
                "  [id] [int] Not NULL," & _
                "  [issue] [date] NULL," & _
                "  [expire] [date] NULL," & _
                "  [purchasePass] [nvarchar](50) NULL," & _
                "  [pass2nd] [nvarchar](50) NULL," & _
                "  [active] [bit] NULL," & _
                "  [nonactiveWhy] [nvarchar](250) NULL," & _
                "  [owner] [nvarchar](250) NULL," & _
                "  [ownerID] [int] NULL," & _
                "  [balance] [decimal](18, 2) NULL," & _
                "  [contractID] [int] NULL," & _
                "  [IDCardScan] [image] NULL," & _
                "  [NationalIDScan] [image] NULL," & _
                "  [FacePhoto] [image] NULL," & _
                "  [credit] [decimal](18, 2) NULL," & _
                "  [cardno] [nvarchar](16) NULL," & _
                "  [toPrint] [bit] NULL," & _
                "  [IssueFa] [nvarchar](50) NULL," & _
                "  [ExpireFa] [nvarchar](50) NULL," & _
                "  [IssueAr] [nvarchar](50) NULL," & _
                "  [ExpireAr] [nvarchar](50) NULL," & _
                "  [cno_barcode] [nvarchar](max) NULL" & _
                ")"
            Case 10 'currency
                ' id and symbol are Not NULL, which addInitialCurrency meets for all three rows.
                ' rate and baserate are numeric(18, 10): ten decimals leave at most eight digits
                ' before the point, so the largest storable rate is 99999999.9999999999. price is
                ' decimal(18, 5). SymbolName and BaseName are separate columns, and the seed batch
                ' fills only BaseName.
                sql = "CREATE TABLE [currency](" & _
                "  [id] [int] Not NULL," & _
                "  [symbol] [nvarchar](50) Not NULL," & _
                "  [SymbolName] [nvarchar](100) NULL," & _
                "  [fdate] [nvarchar](50) NULL," & _
                "  [date] [date] NULL," & _
                "  [cdesc] [nvarchar](250) NULL," & _
                "  [price] [decimal](18, 5) NULL," & _
                "  [BaseName] [nvarchar](100) NULL," & _
                "  [isbase] [bit] NULL," & _
                "  [rate] [numeric](18, 10) NULL," & _
                "  [baserate] [numeric](18, 10) NULL" & _
                ")"
            Case 11 'files
                ' filecontent is varbinary(max) and photo uses the image type; both hold raw bytes
                ' up to 2^31-1 bytes. Only id must be given.
                sql = "CREATE TABLE [files](" & _
               "  [id] [int] Not NULL," & _
               "  [mid] [int] NULL," & _
               "  [title] [nvarchar](50) NULL," & _
               "  [filecontent] [varbinary](max) NULL," & _
               "  [description] [nvarchar](max) NULL," & _
               "  [photo] [image] NULL" & _
               ")"
            Case 12 'foodOrder_dtls
                ' FoodOrderID is also the first column of FoodOrders_Hdrs in case 13, matched by
                ' name only. FoodOrderID and sortno are nullable and carry no key, so nothing
                ' stops two rows with the same order and sort number. qty is an int, so a quantity
                ' of 1.5 is truncated to 1 when converted.
                sql = "CREATE TABLE [foodOrder_dtls](" & _
                "  [FoodOrderID] [int] NULL," & _
                "  [sortno] [int] NULL," & _
                "  [foodID] [int] NULL," & _
                "  [FoodName] [nvarchar](50) NULL," & _
                "  [description] [nvarchar](250) NULL," & _
                "  [qty] [int] NULL" & _
                ")"
            Case 13 '  FoodOrders_Hdrs
                ' FoodAmount, ServiceAmount, TaxAmount, ExtraAmount and DeliveryAmount are
                ' separate numeric(18, 2) columns, and the table stores no total of them. Any
                ' grand total therefore has to be summed from these columns when read. Every
                ' column is nullable, FoodOrderID included.
                sql = "CREATE TABLE [FoodOrders_Hdrs](" & _
                "  [FoodOrderID] [int] NULL," & _
                "  [tableNo] [int] NULL," & _
                "  [ClientID] [int] NULL," & _
                "  [ClientName] [nvarchar](50) NULL," & _
                "  [OutCall] [bit] NULL," & _
                "  [Address] [nvarchar](250) NULL," & _
                "  [Paid] [bit] NULL," & _
                "  [FoodAmount] [numeric](18, 2) NULL," & _
                "  [ServiceAmount] [numeric](18, 2) NULL," & _
                "  [TaxAmount] [numeric](18, 2) NULL," & _
                "  [ExtraAmount] [numeric](18, 2) NULL," & _
                "  [DeliveryAmount] [numeric](18, 2) NULL," & _
                "  [barcode] [nvarchar](50) NULL," & _
                "  [ClientPhone] [nvarchar](50) NULL," & _
                "  [ClientMobile] [nvarchar](50) NULL," & _
                "  [ClientSubscribeNo] [nvarchar](50) NULL," & _
                "  [ClientVIP] [bit] NULL," & _
                "  [CreditCardNo] [nvarchar](50) NULL," & _
                "  [CreditCardName] [nvarchar](50) NULL," & _
                "  [CreditCardBank] [nvarchar](50) NULL," & _
                "  [PosRefNo] [nvarchar](50) NULL" & _
                ")"
            Case 14 '  foods
                ' price is numeric(18, 0), so it keeps no decimals: 4.75 is stored as 5. image
                ' holds the picture bytes in the row itself.
                sql = "CREATE TABLE [foods](" & _
                "  [id] [int] NULL," & _
                "  [title] [nvarchar](50) NULL," & _
                "  [description] [nvarchar](250) NULL," & _
                "  [price] [numeric](18, 0) NULL," & _
                "  [image] [image] NULL" & _
                ")"
            Case 15 '  ld_invoices
                ' weight is numeric(18, 6), six decimals, while ldPricePerGr750, wage, tax, extra
                ' and freight have two. sell, buy, change and refining are separate bits, and
                ' nothing in the table forces exactly one of them to be set. invoicescan stores a
                ' scan in the image type.
                sql = "CREATE TABLE [ld_invoices](" & _
                "  [id] [int] NULL," & _
                "  [voucherID] [int] NULL," & _
                "  [customerID] [int] NULL," & _
                "  [CustomerName] [nvarchar](50) NULL," & _
                "  [CashCustomer] [bit] NULL," & _
                "  [sell] [bit] NULL," & _
                "  [buy] [bit] NULL," & _
                "  [change] [bit] NULL," & _
                "  [refining] [bit] NULL," & _
                "  [weight] [numeric](18, 6) NULL," & _
                "  [MetalType] [int] NULL," & _
                "  [ldPricePerGr750] [numeric](18, 2) NULL," & _
                "  [wage] [numeric](18, 2) NULL," & _
                "  [tax] [numeric](18, 2) NULL," & _
                "  [extra] [numeric](18, 2) NULL," & _
                "  [freight] [numeric](18, 2) NULL," & _
                "  [TestID] [int] NULL," & _
                "  [CashierID] [int] NULL," & _
                "  [OperatorEnterID] [int] NULL," & _
                "  [invoicescan] [image] NULL," & _
                "  [Branded] [bit] NULL," & _
                "  [Brander] [nvarchar](50) NULL" & _
                ")"
            Case 16 '  Gold_Labratory_Profile
                ' The five test prices are numeric(18, 2), and Text1Pakat to Text3Pakat allow 450
                ' characters each. id has no key, so several profile rows can exist. Nothing makes
                ' the active flag unique, so more than one row can have it set.
                sql = "CREATE TABLE [Gold_Labratory_Profile](" & _
                "  [id] [int] NULL," & _
                "  [active] [bit] NULL," & _
                "  [labratoryName] [nvarchar](50) NULL," & _
                "  [manager] [nvarchar](50) NULL," & _
                "  [footer] [nvarchar](250) NULL," & _
                "  [logo] [image] NULL," & _
                "  [GoldTestPrice] [numeric](18, 2) NULL," & _
                "  [SilverTestPrice] [numeric](18, 2) NULL," & _
                "  [PlatiniumTestPrice] [numeric](18, 2) NULL," & _
                "  [JewelryTestPrice] [numeric](18, 2) NULL," & _
                "  [UnkowenPrice] [numeric](18, 2) NULL," & _
                "  [Text1Pakat] [nvarchar](450) NULL," & _
                "  [Text2Pakat] [nvarchar](450) NULL," & _
                "  [Text3Pakat] [nvarchar](450) NULL," & _
                "  [Phone1] [nvarchar](50) NULL," & _
                "  [Phone2] [nvarchar](50) NULL," & _
                "  [Email] [nvarchar](50) NULL," & _
                "  [EcoNo] [nvarchar](50) NULL," & _
                "  [TaxNo] [nvarchar](50) NULL," & _
                "  [Address] [nvarchar](50) NULL," & _
                "  [City] [nvarchar](50) NULL," & _
                "  [Country] [nvarchar](50) NULL," & _
                "  [GoldUnionNo] [nvarchar](50) NULL," & _
                "  [CertificateImage] [image] NULL," & _
                "  [imageID] [int] NULL" & _
                ")"
            Case 17 '  Gold_tests
                ' The precisions limit what fits. SampleWeight is numeric(5, 3), at most 99.999.
                ' TestSample1 to TestSample6 are numeric(8, 6), at most 99.999999. RayAvarage and
                ' RayResult are numeric(5, 2), at most 999.99. A larger value raises an arithmetic
                ' overflow error, while extra decimals are rounded, so 12.3456789 in a TestSample
                ' column becomes 12.345679. TimeIN and TimeOut are time(7), with 100-nanosecond
                ' precision.
                sql = "CREATE TABLE [Gold_tests](" & _
                "  [id] [int] NULL," & _
                "  [testno] [int] NULL," & _
                "  [clientID] [int] NULL," & _
                "  [ClientName] [nvarchar](50) NULL," & _
                "  [CashCustomer] [bit] NULL," & _
                "  [MainWeight] [numeric](18, 3) NULL," & _
                "  [SampleWeight] [numeric](5, 3) NULL," & _
                "  [date] [date] NULL," & _
                "  [FDate] [nchar](10) NULL," & _
                "  [TimeIN] [time](7) NULL," & _
                "  [TimeOut] [time](7) NULL," & _
                "  [SampleType] [int] NULL," & _
                "  [MetalType] [int] NULL," & _
                "  [MetalName] [nvarchar](50) NULL," & _
                "  [TestSample1] [numeric](8, 6) NULL," & _
                "  [TestSample2] [numeric](8, 6) NULL," & _
                "  [TestSample3] [numeric](8, 6) NULL," & _
                "  [TestSample4] [numeric](8, 6) NULL," & _
                "  [TestSample5] [numeric](8, 6) NULL," & _
                "  [TestSample6] [numeric](8, 6) NULL," & _
                "  [TestMethod] [int] NULL," & _
                "  [Delivered] [bit] NULL," & _
                "  [DeliverPackat] [date] NULL," & _
                "  [DeliverPackatF] [nchar](10) NULL," & _
                "  [paid] [bit] NULL," & _
                "  [Amount] [numeric](18, 2) NULL," & _
                "  [VoucherID] [int] NULL," & _
                "  [UserVoucherID] [nvarchar](50) NULL," & _
                "  [ClientVoucherID] [nvarchar](50) NULL," & _
                "  [SerialNo] [nvarchar](50) NULL," & _
                "  [Year] [int] NULL," & _
                "  [description] [nvarchar](450) NULL," & _
                "  [RayAvarage] [numeric](5, 2) NULL," & _
                "  [RayResult] [numeric](5, 2) NULL," & _
                "  [image] [image] NULL," & _
                "  [imageID] [int] NULL," & _
                "  [TestOperatorID] [int] NULL," & _
                "  [EnterOperaorID] [int] NULL," & _
                "  [complained] [bit] NULL," & _
                "  [ComplainTXT] [nvarchar](550) NULL," & _
                "  [ComplainScan] [image] NULL," & _
                "  [currencyID] [int] NULL," & _
                "  [CurrencyRate] [numeric](18, 2) NULL," & _
                "  [GoldPricePerGram750] [numeric](18, 2) NULL" & _
                ")"
            Case 18 ' images
                ' id, sortno and image are Not NULL, so a row cannot be saved without the picture
                ' bytes; tumbimage and originalImage are optional columns beside it. width and
                ' height are ints that the table does not derive from the image data.
                sql = "CREATE TABLE [images](" & _
                "  [id] [int] Not NULL," & _
                "  [sortno] [int] Not NULL," & _
                "  [accountID] [int] NULL," & _
                "  [vtype] [int] NULL," & _
                "  [voucherID] [int] NULL," & _
                "  [title] [nvarchar](200) NULL," & _
                "  [longdescription] [nvarchar](1350) NULL," & _
                "  [tumbimage] [image] NULL," & _
                "  [show] [bit] NULL," & _
                "  [image] [image] Not NULL," & _
                "  [description] [nvarchar](350) NULL," & _
                "  [albumid] [int] NULL," & _
                "  [originalImage] [image] NULL," & _
                "  [width] [int] NULL," & _
                "  [height] [int] NULL" & _
                ")"
            Case 19 ' InternalCreditCards
                ' Unlike in creditcards, cardno here is an int, whose largest value is 2147483647
                ' (ten digits), so a 16-digit card number does not fit. id is Not NULL even though
                ' it is declared after cardno; column order only affects SELECT * and inserts
                ' without a column list.
                sql = "CREATE TABLE [InternalCreditCards](" & _
                "  [cardno] [int] NULL," & _
                "  [isdate] [date] NULL," & _
                "  [purpass] [nvarchar](50) NULL," & _
                "  [active] [bit] NULL," & _
                "  [nonactive_reason] [nvarchar](250) NULL," & _
                "  [expire] [date] NULL," & _
                "  [id] [int] Not NULL," & _
                "  [ownerID] [int] NULL," & _
                "  [OwnerName] [nvarchar](50) NULL," & _
                "  [pass2nd] [nvarchar](50) NULL," & _
                "  [balance] [decimal](18, 2) NULL," & _
                "  [transQty] [int] NULL," & _
                "  [LastTransDate] [date] NULL," & _
                "  [LastAmount] [decimal](18, 2) NULL," & _
                "  [LastInvalidLoginDate] [date] NULL," & _
                "  [LastInvalidLoginQty] [int] NULL," & _
                "  [CreditAmount] [decimal](18, 2) NULL," & _
                "  [IDScan] [image] NULL," & _
                "  [IDCard] [image] NULL," & _
                "  [PhotoScan] [image] NULL," & _
                "  [contractID] [int] NULL" & _
                ")"
            Case 20 '  Invoice_details
                ' id is the only Not NULL column. price, discount, TaxAmount, Total and TotalWVat
                ' are numeric(18, 2), while qty, row_balance, inCartons and the size columns keep
                ' three decimals. myear and itemyear are numeric(4, 0), which takes values up to
                ' 9999. Nothing in the table computes Total or TotalWVat from qty, price, discount
                ' and tax, so they are stored as written. imei01 to imei03 allow 20 characters
                ' each.
                sql = "CREATE TABLE [invoice_details](" & _
                "  [id] [int] Not NULL," & _
                "  [deldate] [date] NULL," & _
                "  [prntTxt]  nvarchar(300) NULL," & _
                " sold bit NULL," & _
                " [SoldOutNo] [int] NULL," & _
                " show01 bit NULL," & _
                " fixedprcitem bit NULL," & _
                " [deleted] [bit] NULL," & _
                " [delby] [int] NULL," & _
                " pprice Decimal(18, 2) NULL," & _
                " profit decimal(18, 2) NULL," & _
                " isservice bit NULL," & _
                " [delreason]  [nvarchar](550) NULL," & _
                "  [vtype] [int] NULL," & _
                "  [invoiceID] [int] NULL," & _
                "  [pricecode] [int] NULL," & _
                " [shand] [bit] NULL," & _
                " [eDate] [date] NULL," & _
                " [ssort] [int] NULL," & _
                " [imei01] [nvarchar](20) NULL," & _
                " [imei02] [nvarchar](20) NULL," & _
                " [imei03] [nvarchar](20) NULL," & _
                " [sortno] [int] NULL," & _
                "  [itemID] [int] NULL," & _
                "  [myear] [numeric](4, 0) NULL," & _
                "  [qty] [numeric](18, 3) NULL," & _
                "  [price] [numeric](18, 2) NULL," & _
                "  [StoreID] [int] NULL," & _
                "  [discount] [numeric](18, 2) NULL," & _
                "  [itemyear] [numeric](4,0) NULL," & _
                "  [TaxAmount] [numeric](18, 2) NULL," & _
                "  [description] [nvarchar](max) NULL," & _
                "  [unitID] [int] NULL," & _
                "  [cartons] [int] NULL," & _
                "  [inCartons] [decimal](18, 3) NULL," & _
                "  [TotalinCartons] [decimal](18, 3) NULL," & _
                "  [Total] [numeric](18, 2) NULL," & _
                "  [TotalWVat] [numeric](18, 2) NULL," & _
                "  [row_balance] [numeric](18, 3) NULL," & _
                "  [image1] [image] NULL," & _
                "  [image2] [image] NULL," & _
                "  [imageid] [int] NULL," & _
                "  [width] [decimal](18, 3) NULL," & _
                "  [height] [decimal](18, 3) NULL," & _
                "  [lenght] [decimal](18, 3) NULL," & _
                "  [size] [decimal](18, 3) NULL," & _
                "  [wage] [numeric](18, 2) NULL," & _
                "  [WagePercent] [numeric](18, 2) NULL," & _
                "  [color] [nvarchar](50) NULL," & _
                "  [shape] [nvarchar](50) NULL," & _
                "  [SaleCondition] [nvarchar](50) NULL," & _
                "  [itemDescrption] [nvarchar](250) NULL," & _
                "  [serialid] [int] NULL," & _
                "  [serialno] [nvarchar](50) NULL," & _
                "  [currencyID] [int] NULL," & _
                "  [model] nvarchar(50) NULL," & _
                " [country] nvarchar(50) NULL," & _
                " [itemIDtxt] nvarchar(50) NULL," & _
                " [CurrencyRate] [numeric](18, 2) NULL" & _
                ")"
            Case 21 ' invoices_header
                ' Here even id is nullable. DiscountPercent is numeric(4, 2), so it holds at most
                ' 99.99, and a value of 100 raises an overflow error. WagePercent is numeric(5,
                ' 2), up to 999.99, and totalprofit allows 25 digits. CashAmountt, CheckAmountt
                ' and ATMAmountt each come with their own description and account columns. The
                ' table does not require them to add up to Total.
                sql = "CREATE TABLE [Invoice_header](" & _
                "  [id] [int] NULL, " & _
                " confirmSave bit NULL," & _
                " customer_name nvarchar(250) NULL," & _
                " update_datetime datetime NULL," & _
                " tokenIDinSave int NULL," & _
                " isnew bit NULL," & _
                " Total decimal(18, 2) NULL," & _
                "	TotalAndAmount decimal(18, 2) NULL," & _
                "	paid bit NULL," & _
                " [deldate] [date] NULL," & _
                "  [deleted] [bit] NULL," & _
                "  [exported] [bit] NULL," & _
                "  [delby] [int] NULL," & _
                "  [delreason]  [nvarchar](550) NULL," & _
                "  posID [int] NULL," & _
                "  [cashAccountID] [int] NULL," & _
                "  [PosCardType] [nvarchar](50) NULL," & _
                "  [POSCardName] [nvarchar](50) NULL," & _
                "  [CashAccountName] [nvarchar](50) NULL," & _
                "  [BankOfCheque] [nvarchar](50) NULL," & _
                "  [BankAccOfCheque] [nvarchar](50) NULL," & _
                "  [DateOfCheque] date NULL," & _
                "  [SnOFCheque] [nvarchar](50) NULL," & _
                "  [date] [date] NULL," & _
                "  [fdate] [nchar](10) NULL," & _
                "  [invno] [nvarchar](50) NULL," & _
                "  [refno] [nvarchar](50) NULL," & _
                "  [description] [nvarchar](500) NULL," & _
                "  [clientName] [nvarchar](200) NULL," & _
                "  [porder] [nvarchar](50) NULL," & _
                "  [clientID] [int] NULL," & _
                "  [type] [int] NULL," & _
                "  [deliveryAddress] [nvarchar](500) NULL," & _
                "  [BillingAddress] [nvarchar](500) NULL," & _
                "  [DebitInvAccountID] [int] NULL," & _
                "  [CreditInvAccountID] [int] NULL," & _
                "  [CurrencyID] [int] NULL," & _
                "  [image] [image] NULL," & _
                "  [invoiceFile] [varbinary](max) NULL," & _
                "  [Payable] [date] NULL," & _
                "  [PayableFDate] [nchar](10) NULL," & _
                "  [PayTermID] [int] NULL," & _
                "  [TaskID] [int] NULL," & _
                "  [ContractID] [int] NULL," & _
                "  [operatorID] [int] NULL," & _
                "  [BranchID] [int] NULL," & _
                "  [StationID] [int] NULL," & _
                "  [SalesPersonID] [int] NULL," & _
                "  [VisitorID] [int] NULL," & _
                "  [VisitorPercent] [int] NULL," & _
                "  [SalesPersonPercent] [int] NULL," & _
                "  [FrieghtCharge] [numeric](18, 2) NULL," & _
                "  [TaxID] [int] NULL," & _
                "  [TaxAmount] [numeric](18, 2) NULL," & _
                "  [DiscountPercent] [numeric](4, 2) NULL," & _
                "  [DiscountAmount] [numeric](18, 2) NULL," & _
                "  [ExtraAmount] [numeric](18, 2) NULL," & _
                "  [WagePercent] [numeric](5, 2) NULL," & _
                "  [WageAmount] [numeric](10, 2) NULL," & _
                "  [PrintTextHeader] [nvarchar](max) NULL," & _
                "  [PrintTextFooter] [nvarchar](max) NULL," & _
                "  [CashAmountt] [numeric](18, 2) NULL," & _
                "  [CheckAmountt] [numeric](18, 2) NULL," & _
                "  [ATMAmountt] [numeric](18, 2) NULL," & _
                "  [ATM_bank_acc] [int] NULL," & _
                "  [Check_id] [int] NULL," & _
                "  [Check_bank_acc] [int] NULL," & _
                "  [Check_date] [date] NULL," & _
                "  [CashAmountt_desc] [nvarchar](50) NULL," & _
                "  [ChequeAmountt_desc] [nvarchar](50) NULL," & _
                "  [atmAmountt_desc] [nvarchar](50) NULL," & _
                "  [ImageAlbum] [int] NULL," & _
                "  [profit] [numeric](18, 2) NULL," & _
                "  [totalprofit] [numeric](25, 2) NULL," & _
                "  [CashRegisterID] [int] NULL" & _
                ")"
            Case 22 '  items
                ' id is bigint, comes last in the column list and, like every other column here,
                ' is nullable. BracodeQP is numeric(2, 0), so it holds whole numbers from -99 to
                ' 99. beginningPrice and PurchaseAVGPrice are numeric(25, 3), wider than the
                ' numeric(18, 2) price limits. QtyOnHand, Available and OnPurchaseOrder are
                ' ordinary stored values, not computed columns.
                sql = "CREATE TABLE [items](" & _
                "  [userid] [nvarchar](50) NULL," & _
                "  [year] [numeric](4,0) NULL," & _
                " [Service] [bit] NULL," & _
                " [blabelp] [bit] NULL," & _
                " [blabeltop] [int] NULL," & _
                " [deldate] [date] NULL," & _
                "  [deleted] [bit] NULL," & _
                "  [delby] [int] NULL," & _
                "  [delreason]  [nvarchar](550) NULL," & _
                "  BracodeQP [numeric](2,0) NULL,"  & _
                " [beginningPrice] numeric(25,3) NULL,"  & _
                " [PurchaseAVGPrice] numeric(25,3) NULL,"  & _
                " [barcode1] [nvarchar](50) NULL," & _
                "  [barcode2] [nvarchar](50) NULL," & _
                "  [name] [nvarchar](50) NULL," & _
                "  [TRAno] [nvarchar](50) NULL," & _
                "  [material] [nvarchar](50) NULL," & _
                "  [model] [nvarchar](50) NULL," & _
                "  [brand] [nvarchar](50) NULL," & _
                "  [country] [nvarchar](50) NULL," & _
                "  [partno] [nvarchar](50) NULL," & _
                "  [seri] [nvarchar](50) NULL," & _
                "  [Serialized] [bit] NULL," & _
                "  [serialID] [int] NULL," & _
                "  [assemblyID] [int] NULL," & _
                "  [isMaterial] [bit] NULL," & _
                "  [NonStock] [bit] NULL," & _
                "  [color] [nvarchar](50) NULL," & _
                "  [imageID] [int] NULL," & _
                "  [image] [image] NULL," & _
                "  [PerferedVendorID] [int] NULL," & _
                "  [PreferedBuyer] [int] NULL," & _
                "  [TopListNo] [int] NULL," & _
                "  [LastInvNo] [int] NULL," & _
                "  [LastPurchaseNo] [int] NULL," & _
                "  [Available] [numeric](18, 3) NULL," & _
                "  [RowTotalPrice] [numeric](20, 3) NULL," & _
                "  [QtyOnHand] [numeric](18, 3) NULL," & _
                "  [OnPurchaseOrder] [numeric](18, 3) NULL," & _
                "  [height] [numeric](18, 2) NULL," & _
                "  [width] [numeric](18, 2) NULL," & _
                "  [length] [numeric](18, 2) NULL," & _
                "  [UnitID] [int] NULL," & _
                "  [MinimuPurchasePrice] [numeric](18, 2) NULL," & _
                "  [MaxPurchasePrice] [numeric](18, 2) NULL," & _
                "  [MinimuSalesPrice] [numeric](18, 2) NULL," & _
                "  [MaxSalesPrice] [numeric](18, 2) NULL," & _
                "  [LastPurchasePrice] [numeric](18, 2) NULL," & _
                "  [LastSalesPrice] [numeric](18, 2) NULL," & _
                "  [row] [nvarchar](50) NULL," & _
                "  [columnn] [nvarchar](50) NULL," & _
                "  [floor] [nvarchar](50) NULL," & _
                "  [fixedprc] [bit] NULL," & _
                " [basketno] [nvarchar](50) NULL," & _
                "  [ProfitLoss] [numeric](25, 2) NULL," & _
                "  [QtyOfSales] [numeric](25, 3) NULL," & _
                "  [QtyOfPurchase] [numeric](25, 3) NULL," & _
                "  [storeId] [int] NULL," & _
                "  [description]  nvarchar(MAX) NULL," & _
                " [searchid]  nvarchar(75) NULL," & _
                " [id] [bigint] NULL" & _
                ")"

            Case 23 ' letters
                ' SentByEmail, SentByFax and CalledByPhone are independent bits, each beside its
                ' own email, FaxNo or PhoneNo column, so any combination is allowed, including
                ' none. body is nvarchar(max), while subject and title allow only 50 characters.
                sql = "CREATE TABLE [letters](" & _
                "  [id] [int] NULL," & _
                "  [title] [nvarchar](50) NULL," & _
                "  [deldate] [date] NULL," & _
                "  [deleted] [bit] NULL," & _
                "  [delby] [int] NULL," & _
                "  [delreason]  [nvarchar](550) NULL," & _
                "  [subject] [nvarchar](50) NULL," & _
                "  [body] [nvarchar](max) NULL," & _
                "  [Receiver] [nvarchar](50) NULL," & _
                "  [ReceiverID] [int] NULL," & _
                "  [date] [date] NULL," & _
                "  [DateF] [nchar](10) NULL," & _
                "  [SentByEmail] [bit] NULL," & _
                "  [email] [nvarchar](50) NULL," & _
                "  [SentByFax] [bit] NULL," & _
                "  [FaxNo] [nvarchar](50) NULL," & _
                "  [CalledByPhone] [bit] NULL," & _
                "  [PhoneNo] [nvarchar](50) NULL," & _
                "  [DoneBy] [nvarchar](50) NULL," & _
                "  [DoneByOperator] [int] NULL," & _
                "  [image] [image] NULL," & _
                "  [imageAlbum] [int] NULL," & _
                "  [FilesID] [int] NULL" & _
                ")"
            Case 24 ' operator
                ' Login tracking is split between date columns (LastLogin, LastInvalidLogin) and
                ' time(7) columns (LastLoginTime, LastInvalidLoginTime), so a full moment needs
                ' both read together. IP addresses are kept as nvarchar(50) text. AccessID is a
                ' plain int with no foreign key to the access table of case 1.
                sql = "CREATE TABLE [operator](" & _
                "  [id] [int] Not NULL," & _
                "  [operatorName] [nvarchar](50) NULL," & _
                "  [password] [nvarchar](50) NULL," & _
                "  [image] [image] NULL," & _
                "  [imageAlbum] [int] NULL," & _
                "  [email] [nvarchar](50) NULL," & _
                "  [blocked] [bit] NULL," & _
                "  [WhyBlocked] [nvarchar](50) NULL," & _
                "  [BlockedDate] [date] NULL," & _
                "  [AccessID] [int] NULL," & _
                "  [LastLogin] [date] NULL," & _
                "  [FirstLogin] [date] NULL," & _
                "  [LastInvalidLogin] [date] NULL," & _
                "  [FirstInvaqlidLogin] [date] NULL," & _
                "  [LastValidIPLogin] [nvarchar](50) NULL," & _
                "  [LastInvalid_IP_Login] [nvarchar](50) NULL," & _
                "  [LastLoginTime] [time](7) NULL," & _
                "  [LastInvalidLoginTime] [time](7) NULL" & _
                ")"
            Case 25 '  prices
                ' offpercent is numeric(5, 2), at most 999.99, and offSales is a separate
                ' numeric(18, 2) amount; the table does not derive one from the other. Updated is
                ' a date, and FUpdated is an nchar(10) text column beside it.
                sql = "CREATE TABLE [prices](" & _
                "  [id] [int] NULL," & _
                "  [itemID] [int] NULL," & _
                "  [ClientID] [int] NULL," & _
                "  [Purchase] [numeric](18, 2) NULL," & _
                "  [Sales] [numeric](18, 2) NULL," & _
                "  [Updated] [date] NULL," & _
                "  [FUpdated] [nchar](10) NULL," & _
                "  [SalesQty] [numeric](18, 3) NULL," & _
                "  [PurchaseQty] [numeric](18, 3) NULL," & _
                "  [offSales] [numeric](18, 2) NULL," & _
                "  [offpercent] [numeric](5, 2) NULL" & _
                ")"
            Case 26 '  profiles
                ' profileID is the only Not NULL column. The image columns from
                ' Print_invoice_header to Fax_header hold pictures as raw bytes, and the wr_ and
                ' footer texts are nvarchar(MAX). salestax is numeric(4, 2), so its largest value
                ' is 99.99. smtp, emailid, password and port are all nvarchar(950) text, port
                ' included, and ssl is a bit.
                sql = "CREATE TABLE [profiles](" & _
                "  [profileID] [int] Not NULL," & _
                "  [atobcuppth] nvarchar(1000) NULL," & _
                " [DefaultPaperkind_printer]  nvarchar(50) NULL," & _
                " [lupda]  nvarchar(50) NULL," & _
                "   [about]  nvarchar(500) NULL," & _
                " [activepc] [bit] NULL," & _
                " [wr_in_footer_ar] nvarchar(MAX) NULL," & _
                "[wr_in_footer_en] nvarchar(MAX) NULL," & _
                "[wr_out_footer_ar] nvarchar(MAX) NULL," & _
                "[wr_out_footer_en] nvarchar(MAX) NULL," & _
                "[wr_in_footer_fa] nvarchar(MAX) NULL," & _
                "[wr_out_footer_fa] nvarchar(MAX) NULL," & _
                "[isActive] [bit] NULL," & _
                "  [simei]       [bit] NULL," & _
                " [pimei]       [bit] NULL," & _
                " [brcodrowfoc] [bit] NULL," & _
                " [syear] [bit] NULL," & _
                "  [pyear] [bit] NULL," & _
                "  [vatno] [nvarchar](50) NULL," & _
                "  [Business] [nvarchar](50) NULL," & _
                "  [logo] [image] NULL," & _
                "  [imageAlbum] [int] NULL," & _
                "  [city] [nvarchar](50) NULL," & _
                "  [country] [nvarchar](50) NULL," & _
                "  [subtext] [nvarchar](50) NULL," & _
                "  [defaultprintlabel] [nvarchar](950) NULL," & _
                "  [defaultprintinvoices] [nvarchar](950) NULL," & _
                "  [smtp] [nvarchar](950) NULL," & _
                "  [emailid] [nvarchar](950) NULL," & _
                "  [password] [nvarchar](950) NULL," & _
                "  [port] [nvarchar](950) NULL," & _
                "  [ssl] [bit] NULL," & _
                "  [ecoNo] [nvarchar](50) NULL," & _
                "  [TaxNo] [nvarchar](50) NULL," & _
                "  [tel] [nvarchar](50) NULL," & _
                "  [tel2] [nvarchar](50) NULL," & _
                "  [fax] [nvarchar](50) NULL," & _
                "  [fax2] [nvarchar](50) NULL," & _
                "  [OfficeAddress] [nvarchar](50) NULL," & _
                "  [ShowroomAddress] [nvarchar](50) NULL," & _
                "  [ShowroomAddress2] [nvarchar](50) NULL," & _
                "  [manager] [nvarchar](50) NULL," & _
                "  [ceo] [nvarchar](50) NULL," & _
                "  [Print_invoice_header] [image] NULL," & _
                "  [Print_invoice_footer] [image] NULL," & _
                "  [Print_voucher_header] [image] NULL," & _
                "  [watermark01] [image] NULL," & _
                "  [Print_Cash_RC] [image] NULL," & _
                "  [Print_Cash_Paid] [image] NULL," & _
                "  [Print_letter_a4] [image] NULL," & _
                "  [Print_letter_a5] [image] NULL," & _
                "  [Print_bill_7cm_header] [image] NULL," & _
                "  [Email_header] [image] NULL," & _
                "  [email] [nvarchar](250) NULL," & _
                "  [website] [nvarchar](350) NULL," & _
                "  [pobox] [nvarchar](100) NULL," & _
                "  [invoice_footer] nvarchar(MAX) NULL," & _
                "  [invoice_footer_ar] nvarchar(MAX) NULL," & _
                "  [quotation_footer] nvarchar(MAX) NULL," & _
                "  [quotation_footer_ar] nvarchar(MAX) NULL," & _
                "  [salestax] numeric(4, 2) NULL," & _
                "  [Fax_header] [image] NULL" & _
                ")"
            Case 27 'salespersons
                ' percentage is numeric(5, 2), so 12.5 is stored as 12.50 and 1000 does not fit.
                ' Amounts are paired with dates: maxSaleAmount with MaxSaleDate, MinSaleAmount
                ' with MinSaleDate, and LastSaleAmount with LastSalesDate. There are five image
                ' columns, and accountID is a plain int.
                sql = "CREATE TABLE [salespersons](" & _
                "  [id] [int] NULL," & _
                "  [name] [nvarchar](50) NULL," & _
                "  [family] [nvarchar](50) NULL," & _
                "  [IDcard] [nvarchar](50) NULL," & _
                "  [nationality] [nvarchar](50) NULL," & _
                "  [mobile] [nvarchar](50) NULL," & _
                "  [email] [nvarchar](50) NULL," & _
                "  [position] [nvarchar](50) NULL," & _
                "  [percentage] [numeric](5, 2) NULL," & _
                "  [positioninSale] [int] NULL," & _
                "  [maxSaleAmount] [numeric](18, 2) NULL," & _
                "  [MinSaleAmount] [numeric](18, 2) NULL," & _
                "  [MaxSaleDate] [date] NULL," & _
                "  [MinSaleDate] [date] NULL," & _
                "  [LastSaleAmount] [numeric](18, 2) NULL," & _
                "  [LastSalesDate] [date] NULL," & _
                "  [FacePhoto] [image] NULL," & _
                "  [IdCardPhoto] [image] NULL," & _
                "  [VisaPhoto] [image] NULL," & _
                "  [passportPhoto] [image] NULL," & _
                "  [LabourCardPhoto] [image] NULL," & _
                "  [LastSalaryAmountt] [numeric](18, 2) NULL," & _
                "  [LastSalaryAmountDate] [date] NULL," & _
                "  [LabourNo] [nvarchar](50) NULL," & _
                "  [department] [nvarchar](50) NULL," & _
                "  [accountID] [int] NULL" & _
                ")"
            Case 28 ' serials
                ' id is Not NULL. imei to imei04 allow 50 characters each, while imeiBC and
                ' barcodeBC allow 350. pprice, sprice and profit are numeric(18, 2), and profit is
                ' a stored column that the table does not recompute from sprice and pprice.
                ' WarrantyDays, WarrantyMonth and WarrantyYears are separate ints beside the
                ' StartWarranty date.
                sql = "CREATE TABLE [serials](" & _
                "  [id] [int] Not NULL," & _
                "  [itemid] [int] NULL," & _
                "  [sortno] [int] NULL," & _
                "  ReportExist bit NULL," & _
                " purID int NULL," & _
                "	InvID int NULL," & _
                " NewinTable bit NULL," & _
                " imeiBC nvarchar(350) NULL," & _
                " barcodeBC nvarchar(350) NULL," & _
                " itemDescription nvarchar(350) NULL," & _
                " [pprice] [numeric](18, 2) NULL," & _
                "  [sprice] [numeric](18, 2) NULL," & _
                "  [profit] [numeric](18, 2) NULL," & _
                "  [serialno] [nvarchar](50) NULL," & _
                "  [autoserialno] [nvarchar](100) NULL," & _
                "  [imei] [nvarchar](50) NULL," & _
                "  [imei02] [nvarchar](50) NULL," & _
                "  [imei03] [nvarchar](50) NULL," & _
                "  [imei04] [nvarchar](50) NULL," & _
                "  [exist] [bit] NULL," & _
                "  [invno] [nvarchar](50) NULL," & _
                "  [purno] [nvarchar](50) NULL," & _
                "  [journalID] [int] NULL," & _
                "  [WarrantyDays] [int] NULL," & _
                "  [WarrantyMonth] [int] NULL," & _
                "  [WarrantyYears] [int] NULL," & _
                "  [StartWarranty] [date] NULL," & _
                "  [WarrantyCompany] [nvarchar](50) NULL," & _
                "  [WCompanyTel] [nvarchar](50) NULL," & _
                "  [WCompanyFax] [nvarchar](50) NULL," & _
                "  [WCompanyCity] [nvarchar](50) NULL," & _
                "  [WCompanyCountry] [nvarchar](50) NULL," & _
                "  [WCompanyAddress] [nvarchar](50) NULL," & _
                "  [WCompanySite] [nvarchar](350) NULL," & _
                "  [barcode] [nvarchar](50) NULL," & _
                "  [bornno] [nvarchar](50) NULL" & _
                ")"
            Case 29 ' Setting01
                ' Names such as [0_slabel] and [0prnt] must stay in brackets, because an
                ' unbracketed T-SQL identifier cannot begin with a digit. The print_item_ columns
                ' default to 1 and print_size_invoice to 0. Since they state neither NULL nor Not
                ' NULL, their nullability follows the session's ANSI null default. The prnt
                ' columns are nchar(200), so a short value comes back padded with spaces to 200
                ' characters.
                sql = "CREATE TABLE [setting01](" & _
                "  [ID] int  Not NULL," & _
                "[userID] int NULL," & _
                "[Active] bit NULL," & _
                "[Pre_sLabel] nchar(2) NULL," & _
                " [0_slabel] nchar(1) NULL," & _
                " [1_slabel] nchar(1) NULL," & _
                " [2_slabel] nchar(1) NULL," & _
                " [3_slabel] nchar(1) NULL," & _
                " [4_slabel] nchar(1) NULL," & _
                " [5_slabel] nchar(1) NULL," & _
                " [6_slabel] nchar(1) NULL," & _
                " [7_slabel] nchar(1) NULL," & _
                " [8_slabel] nchar(1) NULL," & _
                " [9_slabel] nchar(1) NULL," & _
                " dec_slabel nchar(1) NULL," & _
                " suf_slabel nchar(2) NULL," & _
                " [print_item_ID] bit  default 1," & _
                " [print_item_category] bit  default 1," & _
                " [print_item_color] bit  default 1," & _
                " [print_item_country] bit  default 1," & _
                " [print_item_comments] bit  default 1," & _
                "  [0prnt] nchar(200) NULL," & _
                " [1prnt] nchar(200) NULL," & _
                " [2prnt] nchar(200) NULL," & _
                " [3prnt] nchar(200) NULL," & _
                "  [print_size_invoice] int default 0," & _
                "  [cashcus_account] [int] NULL" & _
                ")"
            Case 30 ' Stations
                ' Every column, id included, is nullable. ip is nvarchar(50), enough for an IPv6
                ' address in text form, which is at most 45 characters. messageID is an int.
                sql = "CREATE TABLE [stations](" & _
                "  [id] [int] NULL," & _
                "  [stationName] [nvarchar](50) NULL," & _
                "  [description] [nvarchar](max) NULL," & _
                "  [roomNo] [nvarchar](50) NULL," & _
                "  [Floor] [nvarchar](50) NULL," & _
                "  [department] [nvarchar](50) NULL," & _
                "  [building] [nvarchar](50) NULL," & _
                "  [city] [nvarchar](50) NULL," & _
                "  [country] [nvarchar](50) NULL," & _
                "  [tel] [nvarchar](50) NULL," & _
                "  [fax] [nvarchar](50) NULL," & _
                "  [email] [nvarchar](50) NULL," & _
                "  [messageID] [int] NULL," & _
                "  [ip] [nvarchar](50) NULL" & _
                ")"
            Case 31 ' Stores
                ' id is Not NULL. As in branch, langtitude and Latitude are text, so sorting on
                ' them compares characters, not values: '10.5' sorts before '9.2'. googleMapLink
                ' and description allow 550 characters.
                sql = "CREATE TABLE [stores](" & _
                "  [id] [int] Not NULL," & _
                "  [storeName] [nvarchar](50) NULL," & _
                "  [location] [nvarchar](50) NULL," & _
                "  [city] [nvarchar](50) NULL," & _
                "  [country] [nvarchar](50) NULL," & _
                "  [langtitude] [nvarchar](50) NULL," & _
                "  [Latitude] [nvarchar](50) NULL," & _
                "  [googleMapLink] [nvarchar](550) NULL," & _
                "  [Manager] [nvarchar](50) NULL," & _
                "  [tel] [nvarchar](50) NULL," & _
                "  [fax] [nvarchar](50) NULL," & _
                "  [address] [nvarchar](50) NULL," & _
                "  [description] [nvarchar](550) NULL," & _
                "  [imageid] [int] NULL" & _
                ")"
            Case 32 '  tasks
                ' DueDate and FromDate each come with an nchar(10) text partner. isDone is a
                ' nullable bit, so a task can be marked 1, 0 or neither. ClientID, InvoiceID,
                ' JournalID, BranchID and StationID are plain ints with no foreign keys.
                sql = "CREATE TABLE [tasks](" & _
                "  [id] [int] Not NULL," & _
                "  [title] [nvarchar](50) NULL," & _
                "  [description] [nvarchar](max) NULL," & _
                "  [isDone] [bit] NULL," & _
                "  [DueDate] [date] NULL," & _
                "  [DuedateF] [nchar](10) NULL," & _
                "  [FromDate] [date] NULL," & _
                "  [FromDateF] [nchar](10) NULL," & _
                "  [ClientID] [int] NULL," & _
                "  [InvoiceID] [int] NULL," & _
                "  [JournalID] [int] NULL," & _
                "  [BranchID] [int] NULL," & _
                "  [StationID] [int] NULL" & _
                ")"
            Case 33 ' taxes
                ' Each percent column is numeric(5, 2): 5 is stored as 5.00, and values from
                ' -999.99 to 999.99 fit. isDefault is a bit, and nothing in the table stops two
                ' rows from both having it set.
                sql = "CREATE TABLE [taxes](" & _
                "  [id] [int] Not NULL," & _
                "  [Title] [nvarchar](50) NULL," & _
                "  [description] [nvarchar](max) NULL," & _
                "  [percentOnSale] [numeric](5, 2) NULL," & _
                "  [PercentOnPurchase] [numeric](5, 2) NULL," & _
                "  [PercentonRent] [numeric](5, 2) NULL," & _
                "  [PercentonDelivery] [numeric](5, 2) NULL," & _
                "  [isDefault] [bit] NULL," & _
                "  [EconomyDepartment] [nvarchar](50) NULL," & _
                "  [EconomyRule] [nvarchar](50) NULL" & _
                ")"

            Case 34 ' terms
                ' maxDaytoPay is an int, and Interest is numeric(5, 2), so 1.25 is kept exactly
                ' and 1.255 is rounded to 1.26. id is nullable.
                sql = "CREATE TABLE [terms](" & _
                "  [id] [int] NULL," & _
                "  [title] [nvarchar](50) NULL," & _
                "  [description] [nvarchar](max) NULL," & _
                "  [maxDaytoPay] [int] NULL," & _
                "  [Interest] [numeric](5, 2) NULL" & _
                ")"
            Case 35 ' Units
                ' Id and unit are Not NULL. rate is numeric(18, 3), so 0.0005 is rounded to 0.001
                ' and 0.0004 to 0.000. isbase is a bit, and the table does not limit how many
                ' units have it set.
                sql = "CREATE TABLE [units](" & _
                "  [Id] [int] Not NULL," & _
                "  [isbase] [bit] NULL," & _
                "  [unit] [nvarchar](50) Not NULL," & _
                "  [rate] [numeric](18, 3) NULL," & _
                "  [description] [nvarchar](550) NULL" & _
                ")"

            Case 36 ' users
                ' id is Not NULL. lastlogin is datetime, keeping date and time in one column,
                ' unlike the split columns of the operator table. email allows 450 characters.
                ' confirmed and admin are nullable bits, so a row can hold NULL there, neither 1
                ' nor 0.
                sql = "CREATE TABLE [users](" & _
                "  [id] [int] Not NULL," & _
                "  [password] [nvarchar](50) NULL," & _
                "  [name] [nvarchar](50) NULL," & _
                "  [email] [nvarchar](450) NULL," & _
                "  [lastlogin] [datetime] NULL," & _
                "  [lastIPLogin] [nvarchar](50) NULL," & _
                "  [photo] [image] NULL," & _
                "  [accessID] [int] NULL," & _
                "  [branchID] [int] NULL," & _
                "  [random] [int] NULL," & _
                "  [confirmed] [bit] NULL," & _
                "  [admin] [bit] NULL" & _
                ")"

            Case 37 ' visitors
                ' Five nullable columns with no key. accountID is a single int, so a row can refer
                ' to at most one account.
                sql = "CREATE TABLE [visitors](" & _
                "  [id] [int] NULL," & _
                "  [name] [nvarchar](50) NULL," & _
                "  [accountID] [int] NULL," & _
                "  [image] [image] NULL," & _
                "  [imageAlbum] [int] NULL" & _
                ")"
            ' debit, credit and balance are numeric(18, 2), and the OrgCurency columns hold a
            ' second set of the same three figures. CurrencyRate is numeric(18, 10), the same as
            ' rate in the currency table.
            Case 38 ' voucher_dtls
                ' Names are stored beside their ids: accountName, op_accountName, CurrencyName,
                ' ReverseAccountName and ChargeAccountName. The table itself does not update them
                ' when the named account or currency changes. acclevel and acctype share their
                ' names with the accounts columns that addInitialAccounts fills. scanedDoc and
                ' ScandocsID are both of the image type.
                sql = "CREATE TABLE [voucher_dtls](" & _
                "  [ID] [int] NULL," & _
                "  [sortno] [int] NULL," & _
                "  [acclevel]  int NULL," & _
                " [acctype]  int NULL," & _
                " [accountID] [int] NULL," & _
                " [deldate] [date] NULL," & _
                " [deleted] [bit] NULL," & _
                " [delby] [int] NULL," & _
                " [delreason]  [nvarchar](550) NULL," & _
                "  [accountName] [nvarchar](150) NULL," & _
                "  [op_accountID] [int] NULL," & _
                "  [op_accountName] [nvarchar](150) NULL," & _
                "  [vdate] [date] NULL," & _
                "  [description] [nvarchar](300) NULL," & _
                "  [scanedDoc] [image] NULL," & _
                "  [ScandocsID] [image] NULL," & _
                "  [contractID] [int] NULL," & _
                "  [itemID] [int] NULL," & _
                "  [ServiceID] [int] NULL," & _
                "  [debit] [numeric](18, 2) NULL," & _
                "  [credit] [numeric](18, 2) NULL," & _
                "  [balance] [numeric](18, 2) NULL," & _
                "  [OrgCurency_debit] [numeric](18, 2) NULL," & _
                "  [OrgCurency_credit] [numeric](18, 2) NULL," & _
                "  [OrgCurency_balance] [numeric](18, 2) NULL," & _
                "  [StoreID] [int] NULL," & _
                "  [ClientID] [int] NULL," & _
                "  [CurrencyID] [int] NULL," & _
                "  [CurrencyRate] [numeric](18, 10) NULL," & _
                "  [CurrencyName] [nvarchar](50) NULL," & _
                "  [ReverseAccountID] [int] NULL," & _
                "  [ReverseAccountName] [nvarchar](150) NULL," & _
                "  [ChargeAccountID] [int] NULL," & _
                "  [ChargeAccountName] [nvarchar](150) NULL," & _
                "  [font] [nchar](10) NULL," & _
                "  [Bold] [bit] NULL," & _
                "  [Fcolor] [nchar](10) NULL," & _
                "  [Bcolor] [nchar](10) NULL," & _
                "  [underlined] [bit] NULL," & _
                "  [storedline] [bit] NULL," & _
                "  [TextisLeft] [bit] NULL," & _
                "  [TextisRight] [bit] NULL," & _
                "  [TextinCenter] [bit] NULL," & _
                "  [vouchertype] [int] NULL," & _
                "  [voucherid] [int] NULL" & _
                ") "

            ' id is the only Not NULL column. CurrencyRate is numeric(18, 10) here as well.
            Case 39 ' voucher_hdr
                ' crID, invid, purid, cpid, GJID, EXID, QoutID, ChequenID and POSID are separate
                ' nullable ints, so one header can carry several at once; the table does not
                ' require exactly one. Dates are kept both as date and as nchar(10) text: date
                ' with fdate, EntryDate with entryFdate, and DateofApproved with fdateofApproved.
                ' Approved, confirmed, isTemp and Notsaved are nullable bits.
                sql = "CREATE TABLE [voucher_hdr](" & _
                "  [id] [int] Not NULL," & _
                "  [voucherid] [int] NULL," & _
                "  [OneAccountID] [int] NULL," & _
                " [OneAccountName] nvarchar(150) NULL," & _
                " [RefID] [nvarchar](50) NULL," & _
                "  forInvoiceID int NULL," & _
                " crID int NULL," & _
                "invid int NULL," & _
                "purid int NULL," & _
                "cpid int NULL," & _
                "GJID int NULL," & _
                "EXID int NULL," & _
                "QoutID int NULL," & _
                "ChequenID int NULL," & _
                " POSID int NULL," & _
                " [isTemp] [bit] NULL," & _
                "  [fdate] [nchar](10) NULL," & _
                "  [date] [date] NULL," & _
                "  [deldate] [date] NULL," & _
                "  [deleted] [bit] NULL," & _
                "  [delby] [int] NULL," & _
                "  [delreason]  [nvarchar](550) NULL," & _
                "  [entryFdate] [nchar](10) NULL," & _
                "  [EntryDate] [date] NULL," & _
                "  [operatorID] [int] NULL," & _
                "  [ScanedDocsID] [int] NULL," & _
                "  [QuickScanedDoc] [image] NULL," & _
                "  [comments] [nvarchar](550) NULL," & _
                "  [contractID] [int] NULL," & _
                "  [VoucherType] [int] NULL," & _
                "  [VGroup] [int] NULL," & _
                "  [AbsID] [int] NULL," & _
                "  [Approved] [bit] NULL," & _
                "  [confirmed] [bit] NULL," & _
                "  [StoreID] [int] NULL," & _
                "  [AccountantID] [int] NULL," & _
                "  [AccountancyBYID] [int] NULL," & _
                "  [ArrangedBYID] [int] NULL," & _
                "  [PrintFooter] [nvarchar](850) NULL," & _
                "  [PrintHeader] [nvarchar](850) NULL," & _
                "  [currencyID] [int] NULL," & _
                "  [CurrencyRate] [numeric](18, 10) NULL," & _
                "  [ReverseAccountID] [int] NULL," & _
                "  [fdateofApproved] [nchar](10) NULL," & _
                "  [DateofApproved] [date] NULL," & _
                "  [Notsaved] [bit] NULL" & _
                ") "

            Case 40 ' pricecodes
                ' [exists] must stay in brackets, because EXISTS is a reserved word in T-SQL.
                ' Qtyprint is numeric(5, 0), whole numbers up to 99999, and printed is a bit.
                ' existsqty, purchaseno and invno are ints, while purchasePrice and salesPrice are
                ' numeric(18, 2).
                sql = "CREATE TABLE [pricecodes](" & _
                "  [id] [int] Not NULL," & _
                "  [barcoded] [nvarchar](1000) NULL," & _
                "  [text1] [nvarchar](1000) NULL," & _
                "  [text2] [nvarchar](1000) NULL," & _
                "  [supplierName] [nvarchar](200) NULL," & _
                "  [itemid] [int] NULL," & _
                "  [existsqty] [int] NULL," & _
                "  [purchaseno] [int] NULL," & _
                "  [invno] [int] NULL," & _
                "  [purchasePrice] [numeric](18, 2) NULL," & _
                "  [salesPrice] [numeric](18, 2) NULL," & _
                "  [Currency] [int] NULL," & _
                "  [comments] [nvarchar](850) NULL," &
                 " [printed] [bit] NULL," &
                " [Qtyprint] [numeric](5, 0) NULL," &
                " [exists] [bit] NULL" &
                ") "


            Case 41 ' pc_labels
                ' text2 is declared last, after text3 to text5. That order matters only for SELECT
                ' * and for inserts without a column list. barcoded and all five texts allow 1000
                ' characters.
                sql = "CREATE TABLE [pc_labels](" & _
                "  [id] [int] Not NULL," & _
                "  [barcoded] [nvarchar](1000) NULL," & _
                "  [text1] [nvarchar](1000) NULL," & _
                "  [text3] [nvarchar](1000) NULL," & _
                "  [text4] [nvarchar](1000) NULL," & _
                "  [text5] [nvarchar](1000) NULL," & _
                "  [text2] [nvarchar](1000) NULL)  "
            Case 42 ' nlgou
                ' A row combines a date, a time kept as nvarchar(10) text rather than a time
                ' column, several ids, and form, action and ip texts of up to 100 characters.
                ' Because time is text, ordering by it compares characters, so '9:05' sorts after
                ' '10:00'.
                sql = "CREATE TABLE [nlgou](" & _
                "  [id] [int] Not NULL," & _
                "  [date] [date] NULL," & _
                "  [time] [nvarchar](10) NULL," & _
                "  [operator] [int] NULL," & _
                "  [operatorName] [nvarchar](100) NULL," & _
                "  [accountID] [int] NULL," & _
                "  [accountName] [int] NULL," & _
                "  [itemid] [int] NULL," & _
                "  [itemName] [int] NULL," & _
                "  [branchID] [int] NULL," & _
                "  [invoiceid] [int] NULL," & _
                "  [voucherid] [int] NULL," & _
                "  [form] [nvarchar](100) NULL," & _
                "  [action] [nvarchar](100) NULL," & _
                "  [ip] [nvarchar](100) NULL," & _
                "  [text2] [nvarchar](1000) NULL)  "


            Case 43 ' poslist
                ' Every column is nullable and there is no key. lastTransDate, lastTransAmount and
                ' lastTransCard give each row room for only one transaction. DeposittoBankAccount
                ' is an int, with a name stored beside it in DepositToBankAccountName.
                sql = "CREATE TABLE [poslist](" & _
                "  id int NULL," &
                " name nvarchar(150) NULL," &
                " serialno nvarchar(150) NULL," &
                " ServicerName nvarchar(150) NULL," &
                " ServicerCompany nvarchar(150) NULL," &
                " ServiceCoTel nvarchar(50) NULL," &
                "DeposittoBankAccount int NULL," &
                "DepositToBankAccountName nvarchar(150) NULL," &
                "lastTransDate Date NULL," &
                "lastTransAmount Decimal(18, 2) NULL," &
                "lastTransCard nvarchar(50) NULL" &
                ")"

            Case 44 ' visa
                ' voucherID is the only Not NULL column. cost, sold and OverstayFines are
                ' decimal(18, 2), and overstay and duration are ints. creditAccount and
                ' DebitAccount are plain ints. PaidtoCredit and GetPaid are bits, each with its
                ' own voucher int (paidToVoucher, GetpaidVoucher). prossecing is nchar(10), so
                ' shorter text is padded with spaces.
                sql = "CREATE TABLE [visa](" & _
                 "  voucherID int Not NULL," &
                 "Edate Date NULL," &
                 "entrance Date NULL," &
                "exited Date NULL," &
                "overstay int NULL," &
                "OverstayFines Decimal(18, 2) NULL," &
                "validtill Date NULL," &
                "VisaForCountry nvarchar(50) NULL," &
                "cost Decimal(18, 2) NULL," &
                "sold Decimal(18, 2) NULL," &
                "creditAccount int NULL," &
                "DebitAccount int NULL," &
                "payable Date NULL," &
                "PaidtoCredit bit NULL," &
                "GetPaid bit NULL," &
                "paidToVoucher int NULL," &
                "GetpaidVoucher int NULL," &
                "remak nvarchar(550) NULL," &
                "salespersonID int NULL," &
                "visano nvarchar(50) NULL," &
                "airagentID int NULL," &
                "provider int NULL," &
                "applydate Date NULL," &
                "typeofVisa int NULL," &
                "duration int NULL," &
                "prossecing nchar(10) NULL," &
                "passengerID int NULL," &
                "passportID int NULL" &
                 ")"

            Case 45 ' airagents
                ' All twelve columns are nullable, and every text column, website and email
                ' included, is limited to 50 characters, so a 60-character web address fails to
                ' insert. IATAID is text, not a number.
                sql = "CREATE TABLE [airagents](" & _
                 "  id int NULL," &
                 "name nvarchar(50) NULL," &
                 "manager nvarchar(50) NULL," &
                 "country nvarchar(50) NULL," &
                 "city nvarchar(50) NULL," &
                 "address nvarchar(50) NULL," &
                 "tel nvarchar(50) NULL," &
                 "fax nvarchar(50) NULL," &
                 "email nvarchar(50) NULL," &
                 "website nvarchar(50) NULL," &
                 "whatsapp nvarchar(50) NULL," &
                "IATAID nvarchar(50) NULL" &
                 ")"

            Case 46 ' Passengers
                ' passportno is nvarchar(20), and passportID is an int. passportID matches the id
                ' column of passports (case 47) by name only; no foreign key ties them. sex is an
                ' int, dob is a date, and all twenty columns accept NULL.
                sql = "CREATE TABLE [passengers](" & _
                "  id int NULL," &
                "name nvarchar(50) NULL," &
                "lname nvarchar(50) NULL," &
                "passportno nvarchar(20)  NULL," &
                "passportID int NULL," &
                "father nvarchar(50) NULL," &
                "nationality nvarchar(50) NULL," &
                "profession nvarchar(50) NULL," &
                "dob Date NULL," &
                "sex int NULL," &
                "email nvarchar(50) NULL," &
                "mobile nvarchar(50) NULL," &
                "whatsapp nvarchar(50) NULL," &
                "tel nvarchar(50) NULL," &
                "fax nvarchar(50) NULL," &
                "company nvarchar(50) NULL," &
                "city nvarchar(50) NULL," &
                "country nvarchar(50) NULL," &
                "address nvarchar(50) NULL," &
                "pobox nvarchar(50) NULL" &
                ")"


            Case 47 ' passports
                ' scan holds image bytes, issue and expire are dates, and type is an int. Nothing
                ' checks that expire comes after issue.
                sql = "CREATE TABLE [passports](" & _
                "  id int NULL," &
                "serialno nvarchar(50) NULL," &
                "scan image NULL," &
                "issue Date NULL," &
                "expire Date NULL," &
                "place nvarchar(50) NULL," &
                "country nvarchar(50) NULL," &
                "type int NULL" &
                 ")"

            Case 48 ' tickets
                ' voucherid is the only Not NULL column. The Go and Com prefixes split the flight
                ' columns into two matching sets, and oneway and twoway are independent bits.
                ' TotalAmount, Vat and TotalWithVat are stored, not computed: with TotalAmount
                ' 350.00 and Vat 17.50, TotalWithVat is 367.50 only if the writer stores that
                ' value. VatPercent is decimal(5, 2).
                sql = "CREATE TABLE [tickets](" & _
                "  voucherid int Not NULL," &
                "entryDate Date NULL," &
                "Salesperson int NULL," &
                "remarks nvarchar(550) NULL," &
                "ticketID int NULL," &
                "oneway bit NULL," &
                "twoway bit NULL," &
                "GoDate Date NULL," &
                "GoFlightNo nvarchar(50) NULL," &
                "GoAirline int NULL," &
                "GoDestination nvarchar(50) NULL," &
                "ComDate Date NULL," &
                "ComFlightNo nvarchar(50) NULL," &
                "ComAirline int NULL," &
                "ComDestination nvarchar(50) NULL," &
                "PassengerID int NULL," &
                "GoClass int NULL," &
                "ComClass int NULL," &
                "GoAmount Decimal(18, 2) NULL," &
                "ComAmount Decimal(18, 2) NULL," &
                "TotalAmount Decimal(18, 2) NULL," &
                "Vat Decimal(18, 2) NULL," &
                "TotalWithVat Decimal(18, 2) NULL," &
                "VatPercent Decimal(5, 2) NULL," &
                "Comments ntext NULL" &
                ")"

            Case 49 ' Empty_
                ' This number yields the text Null Command! instead of a statement. It is neither
                ' a CREATE TABLE nor an empty string, so a caller that tests only for an empty
                ' result will not detect it.
                sql = "Null Command!"

            Case 50 ' [langs]
                ' AddInitiallanguage inserts into this table, so it must be created first. id is
                ' Not NULL, and text allows 550 characters. rtl and isActive are listed in the
                ' opposite order to that function's INSERT, which works only because the INSERT
                ' names its columns.
                sql = "CREATE TABLE [langs]( " &
                " id int Not NULL," &
                "text nvarchar(550) NULL," &
                "rtl bit NULL," &
                "isActive bit NULL" &
                ")"

            Case 51 ' tlangs
                ' org_text_eng and id1_text to id6_text each allow 1000 characters. There is no
                ' key, so the same org_text_eng value can appear in several rows.
                sql = "CREATE TABLE tlangs( " &
                "org_text_eng nvarchar(1000) NULL," &
                "id1_text nvarchar(1000) NULL," &
                " id2_text nvarchar(1000) NULL," &
                " id3_text nvarchar(1000) NULL," &
                " id4_text nvarchar(1000) NULL," &
                " id5_text nvarchar(1000) NULL," &
                " id6_text nvarchar(1000) NULL)"

            Case 52 ' rooms
                ' roomid and name are Not NULL. floorno, blockno, beds and Space are ints, so 12.5
                ' given for Space is truncated to 12. corridor is nchar(10) and is padded with
                ' spaces.
                sql = "CREATE TABLE rooms( " &
                "roomid Int Not NULL," &
                "floorno Int NULL," &
                "blockno Int NULL," &
                "corridor nchar(10) NULL," &
                "beds Int NULL," &
                "Space Int NULL," &
                "description nvarchar(200) NULL," &
                "name nvarchar(50) Not NULL" &
                ")"

            Case 53 'beds
                ' BedID, roomid and isFull are all Not NULL, so every bed must give a room id and
                ' a full flag. roomid matches the rooms column of the same name, with no foreign
                ' key.
                sql = "CREATE TABLE beds( " &
                "BedID int Not NULL," &
                "BedName nvarchar(50) NULL," &
                "roomid Int Not NULL," &
                "description nvarchar(200) NULL," &
                "isFull bit Not NULL" &
                ")"
            Case 54 'stays
                ' BookID, PassengerID, RoomID and ExitDate are Not NULL, while EnterDate and BedID
                ' are nullable, so a stay needs its exit date but not its entry date. nights and
                ' discountnights are stored ints that the table does not derive from the dates. No
                ' computed column ties Amount to nights times RatePerNight.
                sql = "CREATE TABLE stays( " &
                "BookID int Not NULL," &
                "PassengerID int Not NULL," &
                "BedID Int NULL," &
                "discountnights  int NULL," &
                "RoomID Int Not NULL," &
                "EnterDate Date NULL," &
                "ExitDate Date Not NULL," &
                "VoucherID Int NULL," &
                "VoucherType Int NULL," &
                "VoucherDate Date NULL," &
                "nights Int NULL," &
                "description nvarchar(300) NULL," &
                "FullPaid bit NULL," &
                "CheckedOut bit NULL," &
                "LastBalance numeric(18, 2) NULL," &
                "PrePayment numeric(18, 2) NULL," &
                "Amount numeric(18, 2) NULL," &
                "RatePerNight numeric(18, 2) NULL," &
                "imageID Int NULL," &
                "TimeOfEnterance time(7) NULL," &
                "TimeOfExit time(7) NULL," &
                "Balance numeric(18, 2) NULL" &
                ")"


            Case 55 ' OutOfHotel
                ' accountID is the only Not NULL column. fieldtxt01 to fieldtxt03 hold up to 50
                ' characters. fieldNO01 and fieldNO02 are Decimal(18, 0) and keep whole numbers
                ' only, so 7.6 becomes 8.
                sql = "CREATE TABLE OutOfHotel( " &
                "accountID Int Not NULL," &
                "comments nvarchar(250) NULL," &
                "eDate Date NULL," &
                "ExitDate Date NULL," &
                "InDate Date NULL," &
                "nights Int NULL," &
                "eImage Image NULL," &
                "posted bit NULL," &
                "PostedBookID Int NULL," &
                "confirmed bit NULL," &
                "time time(7) NULL," &
                "fieldtxt01 nvarchar(50) NULL," &
                "fieldtxt02 nvarchar(50) NULL," &
                "fieldtxt03 nvarchar(50) NULL," &
                "fieldNO01 Decimal(18, 0) NULL," &
                "fieldNO02 Decimal(18, 0) NULL," &
                "sortno Int NULL" &
                ")"

            Case 56 ' soldouts
                ' ID and sortno are nullable. qty is Decimal(18, 2), so quantities keep two
                ' decimals here against three in invoice_details. deleted is a bit with no
                ' default, so a row inserted without it holds NULL there.
                sql = "CREATE TABLE SoldOuts( " &
                "sortno Int NULL," &
                "ID Int NULL," &
                "comments nvarchar(250) NULL," &
                "eDate Date NULL," &
                "invno Int NULL," &
                "purchase Int NULL," &
                "price Decimal(18, 2) NULL," &
                "qty Decimal(18, 2) NULL," &
                "deleted bit NULL" &
                ")"
            Case 57 ' warehouse
                ' inputtime, outputtime, vouchertime and lastedit are DateTime, which rounds to
                ' increments of .000, .003 or .007 seconds. enter_date, exit_date and
                ' last_settle_date are date only. rate_day is Decimal(18, 4), so 1.23456 is stored
                ' as 1.2346. input, output, settled and deleted are independent bits.
                sql = "CREATE TABLE warehouse( " &
                "id Int NULL," &
                "Days Int NULL," &
                "customername nvarchar(300) NULL," &
                "[weight] decimal(18, 3) NULL," &
                "[qtytype] nvarchar(50) NULL," &
                "[newID] Int NULL," &
                "[goods_model] nvarchar(250) NULL," &
                "[othercharges] Decimal(18, 2) NULL," &
                " [Othercharge_desc] nvarchar(300) NULL," &
                "    [TransportCharges] Decimal(18, 2) NULL," &
                "    [Transport_desc] nvarchar(350) NULL," &
                "[inputtime] DateTime NULL, " &
                "[outputtime] DateTime NULL, " &
                "[vouchertime] DateTime NULL, " &
                "[lastedit] DateTime NULL," &
                "[oldID] Int NULL," &
                "[changesize] Int NULL," &
                "cusid Int NULL," &
                "container_no nvarchar(50) NULL," &
                "cont_size Int NULL," &
                "goods_size_sq Int NULL," &
                "location_size_sq Decimal(18, 2) NULL," &
                "enter_date Date NULL," &
                "exit_date Date NULL," &
                "rate_day Decimal(18, 4) NULL," &
                "off_loading Decimal(18, 2) NULL," &
                "on_loading Decimal(18, 2) NULL," &
                "packaging Decimal(18, 2) NULL," &
                "description nvarchar(200) NULL," &
                "last_settle_date Date NULL," &
                "barcode nvarchar(50) NULL," &
                "packing_type Int NULL," &
                "location nvarchar(50) NULL," &
                "warehouseno Int NULL," &
                "Operator nvarchar(50) NULL," &
                "truck_no nvarchar(50) NULL," &
                "imageID Int NULL," &
                "deleted bit NULL," &
                "input bit NULL," &
                "output bit NULL," &
                "total_payment Decimal(18, 2) NULL," &
                "settled bit NULL	)"


            Case 58 ' warehouse prameters
                ' monthlyRate and DailyRate are Decimal(18, 13), so thirteen decimals leave five
                ' digits before the point. The largest storable rate is 99999.9999999999999. The
                ' four loading wage columns are Decimal(18, 2), and warehouses_size is an int.
                sql = "CREATE TABLE warehouse_para( " &
                "id int NULL," &
                " monthlyRate Decimal(18, 13) NULL," &
                " DailyRate Decimal(18, 13) NULL," &
                " loading_40ft_wage Decimal(18, 2) NULL," &
                " loading_20ft_wage Decimal(18, 2) NULL," &
                " off_loading_40ft_wage Decimal(18, 2) NULL," &
                " warehouses_size int NULL," &
                " off_loading_20ft_wage Decimal(18, 2) NULL	)"

            Case Else
                ' Any number not listed, such as 0, 59 or a negative, lands here and gets an empty
                ' string rather than an exception.
                sql = ""

        End Select

        ' Each non-empty result other than number 49 is a single CREATE TABLE statement, so a
        ' caller can run each number's text as its own command and tell which table a failure came
        ' from.
        Return sql
    End Function


End Class
