''' <summary>
''' Brings an existing database up to the current column layout by sending ALTER TABLE ... ADD
''' statements one at a time. A statement that fails, for example because the column already exists,
''' is caught and skipped. Running the same method again on an upgraded database therefore changes
''' nothing and returns False.
''' </summary>
Public Class Class_alters
    ''' <summary>
    ''' Becomes True when any statement succeeds. Update_tables01 and Update_tables reset it to
    ''' False on entry. exsql only ever sets it, so after exsql it can still reflect earlier calls.
    ''' </summary>
    Public Shared anyupdated As Boolean
    ''' <summary>
    ''' Holds the outcome of the most recent statement only: True after success, False after any
    ''' exception. Earlier failures are not kept, so it cannot tell whether a whole run succeeded.
    ''' </summary>
    Public Shared sqlread As Boolean
    ''' <summary>
    ''' Runs one statement on a new connection of its own, separate from the connection the update
    ''' methods share. Any exception is swallowed, including a failed Open, and is reported only
    ''' through sqlread.
    ''' </summary>
    Shared Sub exsql(_sqlcmd As String)
        Dim comm1 As SqlClient.SqlCommand
        Dim connected1 As SqlClient.SqlConnection
        comm1 = New SqlClient.SqlCommand
        connected1 = New SqlClient.SqlConnection
        connected1.ConnectionString = Class_center.ActiveDBConnection
        comm1.Connection = connected1

        comm1.CommandText = _sqlcmd

        Try
            connected1.Open()
            ' For DDL, ExecuteNonQuery returns -1, which converts to True. The next line sets True
            ' regardless.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            ' Success alone counts as a change, even when the statement affected no rows.
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        ' Reached after both success and failure, so the connection is always closed. Close on a
        ' connection that never opened does nothing.
        connected1.Close()
    End Sub
    ''' <summary>
    ''' Applies a short set of changes to setting01 and warehouse over one shared connection.
    ''' Returns True if at least one statement succeeded in this call.
    ''' </summary>
    Shared Function Update_tables01() As Boolean
        Dim comm1 As SqlClient.SqlCommand
        Dim connected1 As SqlClient.SqlConnection
        ' _tablename is only used to build the command text. Setting it at the start of each step
        ' names the table that both statements of that step work on.
        Dim _tablename As String = ""
        ' Set to True on entry. By the end of the method it holds only the outcome of the last
        ' step: the four-column warehouse ALTER or the renumbering that follows it.
        sqlread = True
        ' Reset here so the return value covers only this call and not earlier exsql calls.
        anyupdated = False


        ' Both objects are created once per call and reused by every step below. Each step swaps
        ' only CommandText, so the steps run strictly one after another on one open connection.
        comm1 = New SqlClient.SqlCommand
        connected1 = New SqlClient.SqlConnection
        ' The string is read once, here. Changing Class_center.ActiveDBConnection later in the run
        ' does not affect this connection.
        connected1.ConnectionString = Class_center.ActiveDBConnection
        ' Attaching the connection once is enough, because later steps change only the command
        ' text of this same command.
        comm1.Connection = connected1
        ' Close on a new connection does nothing.
        connected1.Close()

        ' Opens the connection. If Open fails, the call returns False without running any
        ' statement.
        Try
            ' No transaction is started on this connection, so each ALTER and each UPDATE commits
            ' as soon as it runs. A failure in a later step does not undo columns already added
            ' earlier in the call.
            connected1.Open()
        Catch ex As Exception
            ' Returning here skips every step, so no column is added and anyupdated is still the
            ' False set on entry. sqlread keeps the True set on entry even though nothing ran.
            Return False
        End Try

        ' The name must be set before the command text is built. The value is copied into the
        ' string at that moment, and later changes to _tablename do not reach a string that is
        ' already built.
        _tablename = "setting01"

        ' Adding a column that already exists throws and jumps to Catch, which also skips the
        ' renumbering on the next lines. Renumbering therefore happens only in the run that
        ' actually adds the column.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD print_img_invoice int NULL;"

        Try
            ' The driver returns -1 for ALTER TABLE, and VB converts that to True. The value here
            ' matters only until the renumbering overwrites sqlread.
            sqlread = comm1.ExecuteNonQuery
            ' Writes 1, 2, 3 … into BookID in the order the server scans the rows: with three
            ' rows, BookID becomes 1, 2 and 3. If this statement throws after the ALTER succeeded,
            ' the column stays added but anyupdated is not set by this step.
            comm1.CommandText = "Declare @SRNO INT=0;UPDATE " + _tablename + " Set @SRNO =BookID= @SRNO + 1 ;"
            ' The UPDATE returns the number of rows it touched. A three-row table gives 3, which
            ' converts to True, and an empty table gives 0, which converts to False until the next
            ' line. Each command is bound by the default 30-second command timeout, so renumbering
            ' a very large table can throw and land in Catch.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            ' A failure at either statement lands here. A renumbering that threw after its column
            ' was added is not retried by running the method again, because that run's ALTER fails
            ' first and skips it.
            sqlread = False
        End Try


        '################################
        _tablename = "warehouse"

        ' Each warehouse step below follows the same pattern. The ALTER must succeed before the
        ' BookID renumbering runs.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD voucherID int NULL;"

        Try
            ' If voucherID already exists, this line throws at once and the warehouse renumbering
            ' is skipped. The method then moves to the next step with the connection still open.
            sqlread = comm1.ExecuteNonQuery
            comm1.CommandText = "Declare @SRNO INT=0;UPDATE " + _tablename + " Set @SRNO =BookID= @SRNO + 1 ;"
            ' warehouse can be renumbered again by each later warehouse step whose ALTER succeeds,
            ' so one call may renumber it up to three times. Each pass restarts at 1 and follows
            ' the scan order of that pass.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '##############################

        _tablename = "warehouse"

        ' nvarchar(300) accepts up to 300 characters. Every existing warehouse row gets NULL in
        ' customername, because the column has no default.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD customername nvarchar(300) NULL;"

        Try
            ' When voucherID was also added just before in this call, success here triggers a
            ' second renumbering of warehouse in the same run.
            sqlread = comm1.ExecuteNonQuery
            comm1.CommandText = "Declare @SRNO INT=0;UPDATE " + _tablename + " Set @SRNO =BookID= @SRNO + 1 ;"
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '##############################

        _tablename = "warehouse"

        ' One ALTER that lists several columns is a single statement. If any one of the four
        ' already exists, none of them is added.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD inputtime DateTime NULL, outputtime DateTime NULL, vouchertime DateTime NULL, lastedit DateTime NULL;"

        Try
            ' All four new datetime columns start as NULL in every existing row. The renumbering
            ' that follows rewrites only BookID.
            sqlread = comm1.ExecuteNonQuery
            comm1.CommandText = "Declare @SRNO INT=0;UPDATE " + _tablename + " Set @SRNO =BookID= @SRNO + 1 ;"
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            ' This is the last step, so the sqlread value set here is what callers read after
            ' Update_tables01 returns.
            sqlread = False
        End Try

        ' Closes the shared connection after the last step, whatever the outcomes were.
        connected1.Close()

        ' True when at least one ALTER or renumbering succeeded in this call.
        Return anyupdated


    End Function
    ''' <summary>
    ''' Full upgrade over one shared connection. It runs the Class_initial_accounts.TabelSql
    ''' statements first, then every column addition in order, then a second pass over some TabelSql
    ''' statements. Each step sits in its own Try, so a failure affects only that step. Returns True
    ''' if at least one statement succeeded.
    ''' </summary>
    Shared Function Update_tables() As Boolean
        ' As in Update_tables01, one command and one connection are created here and shared by
        ' every step. CommandText is replaced before each execution.
        Dim comm1 As SqlClient.SqlCommand
        Dim connected1 As SqlClient.SqlConnection
        ' Most steps set _tablename first. Steps that do not set it reuse the value left by the
        ' step before, and the images and clients steps write their table name inline instead.
        Dim _tablename As String = ""
        ' When the method ends this holds the outcome of the last step only, the salestax ALTER on
        ' profiles, because every step catches its own exception.
        sqlread = True
        ' Reset so the result reflects only this call.
        anyupdated = False


        comm1 = New SqlClient.SqlCommand
        connected1 = New SqlClient.SqlConnection
        ' The connection string is taken once here, so later changes to
        ' Class_center.ActiveDBConnection have no effect on the rest of this run.
        connected1.ConnectionString = Class_center.ActiveDBConnection
        comm1.Connection = connected1
        ' Close on a new connection does nothing.
        connected1.Close()

        ' Opens the connection. If Open fails, the call returns False without running any
        ' statement.
        Try
            ' The connection is opened once, before the first step. Every statement in this long
            ' method therefore runs in the same session, so session settings such as the ANSI null
            ' default apply to all of them alike.
            connected1.Open()
        Catch ex As Exception
            ' This early return also skips Class_center.SetlastUpdatedTables at the end, so that
            ' call happens only when the connection opened.
            Return False
        End Try

        '###################################accuount types update
        For xxx = 1 To 58
            ' Indexes 1 to 58 run in ascending order, each in its own Try, so one failing
            ' statement does not stop the rest.
            comm1.CommandText = Class_initial_accounts.TabelSql(xxx)

            Try
                ' The entry at each index is sent as a single command. Whatever it holds, a
                ' success counts toward the return value just as a column addition does.
                sqlread = comm1.ExecuteNonQuery
                sqlread = True
                ' Any of these 58 statements can set anyupdated. Update_tables can therefore
                ' return True even when every column addition below fails because the columns
                ' already exist.
                anyupdated = True
            Catch ex As Exception
                ' A failing index only sets sqlread to False, and the loop continues with the next
                ' index on the same connection.
                sqlread = False
            End Try
        Next


        ' warehouse is named again in each of the next several steps, and every one of those steps
        ' that succeeds renumbers BookID on warehouse afresh.
        _tablename = "warehouse"

        ' Four columns in one statement: they are added together or not at all.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD othercharges Decimal(18, 2) NULL, Othercharge_desc nvarchar(300) NULL,    TransportCharges Decimal(18, 2) NULL,    Transport_desc nvarchar(350) NULL;"

        Try
            ' If any of the four columns already exists, the whole statement throws on this line
            ' and the renumbering below is skipped.
            sqlread = comm1.ExecuteNonQuery

            ' As in Update_tables01, this renumbering runs only when the ALTER just before it
            ' succeeded in this call.
            comm1.CommandText = "Declare @SRNO INT=0;UPDATE " + _tablename + " Set @SRNO =BookID= @SRNO + 1 ;"
            ' The return value is the number of warehouse rows updated. An empty warehouse gives
            ' 0, which leaves False in sqlread until the next line.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '########################

        _tablename = "warehouse"

        ' decimal(20, 4) keeps four places after the point and up to 16 before it. A value such as
        ' 12.34567 is stored rounded to 12.3457.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD rate_day Decimal(20, 4) NULL;"

        Try
            ' When rate_day is new, it is NULL in every existing row; the renumbering rewrites
            ' only BookID.
            sqlread = comm1.ExecuteNonQuery
            comm1.CommandText = "Declare @SRNO INT=0;UPDATE " + _tablename + " Set @SRNO =BookID= @SRNO + 1 ;"
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '########################

        _tablename = "warehouse"

        ' nvarchar(50) limits qtytype to 50 characters, and a 51-character value is rejected with
        ' a truncation error.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD qtytype nvarchar(50) NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            comm1.CommandText = "Declare @SRNO INT=0;UPDATE " + _tablename + " Set @SRNO =BookID= @SRNO + 1 ;"
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '########################  goods_model      weight


        _tablename = "warehouse"

        ' decimal(18, 3) keeps three places after the point: 1.2345 is stored as 1.235.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD weight decimal(18, 3) NULL;"

        Try
            ' When weight and the warehouse columns before it are all new, warehouse is renumbered
            ' once for each of those successful steps in this call.
            sqlread = comm1.ExecuteNonQuery
            comm1.CommandText = "Declare @SRNO INT=0;UPDATE " + _tablename + " Set @SRNO =BookID= @SRNO + 1 ;"
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '########################

        _tablename = "warehouse"

        ' goods_model allows up to 250 characters and starts as NULL in existing rows.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD goods_model nvarchar(250) NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            comm1.CommandText = "Declare @SRNO INT=0;UPDATE " + _tablename + " Set @SRNO =BookID= @SRNO + 1 ;"
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '#########################################################################################3

        _tablename = "langs"

        ' A bit column stores 0, 1 or NULL, and any non-zero number written to it, such as 5, is
        ' stored as 1.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD rtl bit NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            ' langs is renumbered only in the run that adds rtl, and the UPDATE needs langs to
            ' have a BookID column. If the UPDATE throws, rtl still stays added.
            comm1.CommandText = "Declare @SRNO INT=0;UPDATE " + _tablename + " Set @SRNO =BookID= @SRNO + 1 ;"
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        ' Both invoice_details steps here renumber BookID, each only when its own ALTER succeeds.
        _tablename = "invoice_details"

        ' invoice_details is renumbered by BookID only in the call that adds uid. The same applies
        ' to SoldOutNo below.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD uid int NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            comm1.CommandText = "Declare @SRNO INT=0;UPDATE " + _tablename + " Set @SRNO =BookID= @SRNO + 1 ;"
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#########################################################################################3

        _tablename = "invoice_details"

        ' T-SQL accepts bracketed type names such as [int] just like plain ones, and the extra
        ' space before the column name makes no difference.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [SoldOutNo] [int] NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            comm1.CommandText = "Declare @SRNO INT=0;UPDATE " + _tablename + " Set @SRNO =BookID= @SRNO + 1 ;"
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#################################

        '#########################################################################################3
        _tablename = "stays"

        ' A NOT NULL column with a default fills every existing row with 0. The renumbering on the
        ' following lines then replaces those zeros with 1 to N, for example 1, 2, 3 for three
        ' rows.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [BookID] int Not NULL default 0;"

        Try
            ' If stays already has BookID, this ALTER throws and the renumbering is skipped, so
            ' existing BookID values on stays are left as they are.
            sqlread = comm1.ExecuteNonQuery
            comm1.CommandText = "Declare @SRNO INT=0;UPDATE " + _tablename + " Set @SRNO =BookID= @SRNO + 1 ;"
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        ' From here on, most steps add a column with no renumbering. The success of the ALTER
        ' alone sets anyupdated.
        _tablename = "voucher_dtls"

        ' int covers -2,147,483,648 to 2,147,483,647. The column starts as NULL in existing rows.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [acclevel]  int NULL;"

        Try
            ' From this step on there is no renumbering, so a successful ALTER is the whole of
            ' each step.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "voucher_dtls"

        ' This is a separate statement from acclevel, so either column can be added even when the
        ' other already exists.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [acctype]  int NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "stays"

        ' PassengerName accepts up to 200 characters.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [PassengerName]  nvarchar(200) NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "stays"

        ' This is a plain nullable int with no default, so existing stays rows read NULL here, not
        ' 0.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [discountnights]  int NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#################################

        _tablename = "profiles"

        ' Six footer columns in one statement: all are added together or none.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
    + " wr_in_footer_ar nvarchar(MAX) NULL," _
    + "  wr_in_footer_en nvarchar(MAX) NULL," _
    + "  wr_out_footer_ar nvarchar(MAX) NULL," _
    + "  wr_out_footer_en nvarchar(MAX) NULL," _
    + " wr_in_footer_fa nvarchar(MAX) NULL," _
    + " wr_out_footer_fa nvarchar(MAX) NULL" _
    + ";"

        ' nvarchar(MAX) stores up to 2 GB per value, and all six columns start as NULL.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '#################################

        _tablename = "profiles"

        ' image holds variable-length binary data, and existing profiles rows get NULL.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [watermark01] [image] NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '#################################

        _tablename = "profiles"

        ' atobcuppth accepts up to 1000 characters.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [atobcuppth]  nvarchar(1000) NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#################################

        _tablename = "clients"

        ' numeric(18, 3) allows up to 15 digits before the point and three after.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [balance01]   [numeric](18, 3) NULL;"

        ' A value with more than three decimals is rounded on storage: 12.3456 is kept as 12.346.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '###############################################################################3

        '#################################

        _tablename = "profiles"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [atobcuppth]  nvarchar(1000) NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#################################

        _tablename = "profiles"

        ' about holds up to 500 characters and is NULL in existing rows.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [about]  nvarchar(500) NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '#################################

        _tablename = "profiles"

        ' DefaultPaperkind_printer accepts up to 50 characters.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [DefaultPaperkind_printer]  nvarchar(50) NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        ' No _tablename assignment comes before this statement. It relies on "profiles" still
        ' being set by the step before, so a step inserted between them that sets another table
        ' would send lupda to that table.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [lupda]  nvarchar(50) NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#################################

        _tablename = "invoice_details"

        ' itemIDtxt holds up to 75 characters.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [itemIDtxt]  nvarchar(75) NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '#################################

        _tablename = "invoice_details"

        ' This is a nullable bit with no default, so existing rows get NULL rather than 0.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [isService] bit NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '#################################

        _tablename = "invoice_details"

        ' The date type keeps only the calendar date, so a value passed with a time of day loses
        ' the time when it is stored.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [SFromDate] date NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '#################################

        _tablename = "invoice_details"

        ' SToDate has the same type as SFromDate, so the two can be compared directly in queries.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [SToDate] date NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#################################

        _tablename = "invoice_details"

        ' prntTxt holds up to 300 characters.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [prntTxt]  nvarchar(300) NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '#################################

        _tablename = "invoice_details"

        ' No default is given, so existing invoice_details rows read NULL in fixedprcitem.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [fixedprcitem]  bit NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '######################################################################################################################

        _tablename = "items"

        ' searchid holds up to 75 characters.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [searchid]  nvarchar(75) NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#################################
        _tablename = "items"

        ' This is a nullable bit with no default, so existing items rows read NULL.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [blabelp]  bit NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#################################
        _tablename = "items"

        ' blabeltop is an int with no default, so existing rows read NULL.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [blabeltop]  int NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#######################################
        _tablename = "items"

        ' This has no WITH VALUES, so rows that already exist get NULL in fixedprc. Only rows
        ' inserted later without a value receive the default 0.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [fixedprc]  bit default 0;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#################################################
        _tablename = "passengers"

        ' nvarchar(20): a longer value is rejected with a truncation error on insert or update
        ' rather than being cut short.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [passportno] nvarchar(20)  NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#####################################################################################################################################

        '#################################

        _tablename = "items"

        ' numeric(20, 3) keeps up to 17 digits before the point and three after.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [RowTotalPrice] [numeric](20, 3) NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#################

        '#################################

        _tablename = "Invoice_header"

        ' customer_name accepts up to 250 characters.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  customer_name nvarchar(250) NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#################

        '#################################

        _tablename = "Invoice_header"

        ' exported starts as NULL for every existing invoice header.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  exported bit NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#################
        _tablename = "voucher_hdr"

        ' Both columns are in one statement, so they are added together or not at all.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  OneAccountID int NULL,OneAccountName nvarchar(150) NULL;"

        ' OneAccountName accepts up to 150 characters; OneAccountID is a nullable int.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '#################################

        '################################

        _tablename = "setting01"

        ' Names that start with a digit must be bracketed in T-SQL. nchar(200) is fixed-length, so
        ' stored values come back padded with spaces to 200 characters.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [0prnt] nchar(200) NULL, [1prnt] nchar(200) NULL, [2prnt] nchar(200) NULL, [3prnt] nchar(200) NULL"

        ' T-SQL does not require a closing semicolon, so this statement and the others without one
        ' run the same way.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '#################################

        _tablename = "setting01"

        ' WITH VALUES writes the default 0 into every existing row as well, instead of leaving
        ' those rows NULL.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [print_size_invoice] int default 0  with values"

        ' The default belongs to the column definition, so later inserts that leave
        ' print_size_invoice out also receive 0.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '#################################

        _tablename = "setting01"

        ' ID is NOT NULL, so it takes the default 1, which the server needs once setting01 has
        ' rows and which fills those rows with 1, the ID that readers of setting01 look for.
        ' suf_slabel gives neither NULL nor NOT NULL, so its nullability follows the session's
        ' ANSI null default setting.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [ID] int Not NULL default 1, [userID] int NULL,[Active] bit NULL, Pre_sLabel nchar(2) NULL," _
            + "[0_slabel] nchar(1) NULL," _
            + "	[1_slabel] nchar(1) NULL," _
            + "	[2_slabel] nchar(1) NULL," _
            + "	[3_slabel] nchar(1) NULL," _
            + "	[4_slabel] nchar(1) NULL," _
            + "	[5_slabel] nchar(1) NULL," _
            + "	[6_slabel] nchar(1) NULL," _
            + "	[7_slabel] nchar(1) NULL," _
            + "	[8_slabel] nchar(1) NULL," _
            + "	[9_slabel] nchar(1) NULL," _
            + "	dec_slabel nchar(1) NULL," _
            + "	suf_slabel nchar(2)"

        ' All sixteen columns are added by one statement: if any one of them already exists, none
        ' of the sixteen is added.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '########################################

        _tablename = "setting01"

        ' Neither NULL nor NOT NULL is given, so nullability follows the session's ANSI null
        ' default setting. nchar(15) pads stored values with spaces to 15 characters.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [invoice_p_f_color] nchar(15)"

        ' This column is added by its own statement, so it does not depend on the multi-column
        ' steps around it.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "setting01"

        ' Five columns in one statement, each defaulting to 1 WITH VALUES, so existing rows get 1
        ' in all five. If any of the five already exists, none is added.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [print_item_ID] bit  default 1  with values, [print_item_category] bit  default 1  with values, [print_item_color] bit  default 1  with values, [print_item_country] bit  default 1  with values, [print_item_comments] bit  default 1  with values"

        ' With bit defaults of 1, existing setting01 rows have all five print flags set to 1.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "setting01"

        ' Existing rows receive 'white', which nchar(15) pads with spaces to 15 characters.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [inv_p_hdr_f_clr] nchar(15)  default 'white' with values"

        ' The default is stored as nchar(15), so 'white' reads back as 'white' followed by ten
        ' spaces.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '########################################
        _tablename = "setting01"

        ' Existing rows receive 'gray', padded the same way.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD  [inv_p_hdr_b_clr] nchar(15)  default 'gray' with values"

        ' 'gray' has four characters, so it reads back followed by eleven spaces.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#########################################################################################
        _tablename = "visa"

        ' Fifteen columns in one statement. If a single one is already present, the whole
        ' statement fails and none of them is added.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " entrance date NULL,	exited date NULL,	overstay int NULL,	OverstayFines decimal(18, 2) NULL,	validtill date NULL,	VisaForCountry nvarchar(50) NULL,	cost decimal(18, 2) NULL,	sold decimal(18, 2) NULL,	creditAccount int NULL,	DebitAccount int NULL,	payable date NULL,	PaidtoCredit bit NULL,	GetPaid bit NULL,	paidToVoucher int NULL,	GetpaidVoucher int NULL" _
            + ""

        ' cost, sold and OverstayFines are decimal(18, 2) and keep two places, so 9.999 is stored
        ' as 10.00.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '###########################    call back accounts


        '#1
        comm1.CommandText = Class_initial_accounts.TabelSql(47)

        ' A second pass over TabelSql indexes that the loop at the start already ran once. This
        ' pass comes after all the column additions above, in the order 47, 46, 45, 44, 43, 42,
        ' 40, 41.
        Try
            ' The second pass reuses the shared connection and command. A statement that already
            ' ran in the loop may fail here; that only sets sqlread to False and moves on.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#2
        comm1.CommandText = Class_initial_accounts.TabelSql(46)

        ' Each entry of the second pass runs in its own Try, so a failure at one index does not
        ' stop the indexes after it.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#3
        comm1.CommandText = Class_initial_accounts.TabelSql(45)

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#4
        comm1.CommandText = Class_initial_accounts.TabelSql(44)

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '5
        comm1.CommandText = Class_initial_accounts.TabelSql(43)

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '6
        comm1.CommandText = Class_initial_accounts.TabelSql(42)

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '7
        comm1.CommandText = Class_initial_accounts.TabelSql(40)

        ' Index 40 runs before 41 here, unlike the ascending order of the first loop.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '8
        comm1.CommandText = Class_initial_accounts.TabelSql(41)

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            ' After the last entry of the second pass, sqlread reflects index 41 alone.
            sqlread = False
        End Try
        '#######################################################################################################################################
        _tablename = "accounts"

        ' Existing accounts rows get ImageID 0 instead of NULL.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD ImageID int default 0 with values;"

        ' ImageID has no NOT NULL, so later inserts can still store NULL explicitly. The default
        ' covers only inserts that leave the column out.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '#######################################################################################################################################
        _tablename = "serials"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD NewinTable bit NULL;"

        Try
            ' NewinTable starts as NULL on existing serials rows.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#############
        '#################################

        _tablename = "profiles"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [smtp] [nvarchar](950) NULL, [emailid] [nvarchar](950) NULL, [password] [nvarchar](950) NULL, [port] [nvarchar](950) NULL, [ssl] [bit] NULL;"

        ' All five columns are added by one statement, so they are added together or not at all.
        ' Each nvarchar(950) column accepts up to 950 characters.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#################################

        _tablename = "profiles"

        ' brcodrowfoc is a nullable bit with no default.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [brcodrowfoc] [bit] NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#################################

        _tablename = "Invoice_header"

        ' Three columns in one statement: all or none.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD Total decimal(18, 2) NULL," _
            + "	TotalAndAmount decimal(18, 2) NULL," _
            + "	paid bit NULL;"

        ' Total and TotalAndAmount are decimal(18, 2) and hold up to 16 digits before the point.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#################################

        _tablename = "profiles"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [defaultprintlabel] [nvarchar](950) NULL, [defaultprintinvoices] [nvarchar](950) NULL;"

        ' Both columns are in one statement, so both exist afterwards or neither does.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#############
        _tablename = "serials"

        ' Four columns in one statement: all or none.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD imeiBC nvarchar(350) NULL,ReportExist bit NULL, barcodeBC nvarchar(350) NULL,	itemDescription nvarchar(350) NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "serials"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD purID int NULL,	InvID int NULL;"

        ' The two int columns are in one statement and are added together or not at all.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "voucher_hdr"

        ' Seven columns in one statement. If any already exists, none of the seven is added.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "crID int NULL, invid int NULL, purid int NULL, cpid int NULL, GJID int NULL, EXID int NULL, QoutID int NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "voucher_hdr"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD forInvoiceID int NULL,	ChequenID int NULL,	POSID int NULL;"

        ' The three columns are added together or not at all.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD isnew bit NULL;"

        ' isnew starts as NULL in every existing invoice header.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD tokenIDinSave int NULL;"

        ' tokenIDinSave is a nullable int with no default.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD update_datetime datetime NULL;"

        ' datetime keeps both date and time. It rounds fractions of a second to steps of .000,
        ' .003 or .007, so .005 is stored as .007.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD confirmSave bit NULL;"

        ' confirmSave is a nullable bit, and existing headers read NULL.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#############################################################################################################################


        _tablename = "invoice_details"

        ' The column is nullable, but WITH VALUES gives existing rows 0. A later insert that
        ' passes NULL explicitly still stores NULL.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD sold bit NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "invoice_details"

        ' This follows the same pattern as sold: existing rows get 0 in show01.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD show01 bit NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "invoice_details"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD isservice bit NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "invoice_details"

        ' decimal(18, 2) keeps two places after the point: 10.005 is stored as 10.01.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD profit decimal(18, 2) NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "invoice_details"

        ' Existing rows get 0.00 in pprice, while rows inserted later with an explicit NULL keep
        ' NULL.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD pprice decimal(18, 2) NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#############################################################################################################################

        _tablename = "accounts"

        ' The four columns delreason, delby, deleted and deldate are added to several tables
        ' below. Each is its own statement, so one column already present does not block the
        ' others. With WITH VALUES, existing rows get '', 0, 0 and the date literal in the
        ' default.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delreason]  [nvarchar](550) NULL  default '' with values;"

        Try
            ' The next three statements set no table name of their own and reuse "accounts" from
            ' here.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        ' Existing accounts rows get delby 0.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delby] [int] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        ' Existing rows get deleted 0, so a filter on deleted = 0 matches every row that existed
        ' before the upgrade.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deleted] [bit] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        ' Existing rows get the fixed date from the default. Rows inserted later without a deldate
        ' get it too.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deldate] [date] NULL  default '2018-03-15' with values;"

        Try
            ' This is the last of the four accounts columns. Because each one ran as its own
            ' statement, an earlier run may have left only some of them, and the missing ones are
            ' still added now.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#########################################################################################

        _tablename = "checks"

        ' The same four columns and defaults as for accounts.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delreason]  [nvarchar](550) NULL  default '' with values;"

        Try
            ' checks receives the four columns in the same order as accounts.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delby] [int] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deleted] [bit] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deldate] [date] NULL  default '2018-03-15' with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#########################################################################################

        _tablename = "invoice_details"

        ' The same four columns and defaults as for accounts.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delreason]  [nvarchar](550) NULL  default '' with values;"

        Try
            ' invoice_details receives delreason here, after its other column additions earlier in
            ' this method.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delby] [int] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deleted] [bit] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deldate] [date] NULL  default '2018-03-15' with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '####################################################################################3

        _tablename = "Invoice_header"

        ' numeric(25, 2) holds up to 23 digits before the point, and existing headers get 0.00.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [totalprofit] [numeric](25, 2) NULL default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "Invoice_header"

        ' numeric(18, 2) holds up to 16 digits before the point, and existing headers get 0.00.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [profit] [numeric](18, 2) NULL default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        '#########################################################################################

        _tablename = "Invoice_header"

        ' The same four columns and defaults as for accounts.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delreason]  [nvarchar](550) NULL  default '' with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delby] [int] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delreason]  [nvarchar](550) NULL  default '' with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delby] [int] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deleted] [bit] NULL  default 0 with values;"

        ' Existing invoice headers get deleted 0.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deldate] [date] NULL  default '2018-03-15' with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#########################################################################################

        _tablename = "items"

        ' The same four columns and defaults as for accounts.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delreason]  [nvarchar](550) NULL  default '' with values;"

        Try
            ' items receives the same four deletion columns, each by its own statement.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delby] [int] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deleted] [bit] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deldate] [date] NULL  default '2018-03-15' with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#########################################################################################

        _tablename = "letters"

        ' The same four columns and defaults as for accounts.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delreason]  [nvarchar](550) NULL  default '' with values;"

        Try
            ' letters receives the same four deletion columns.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delby] [int] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deleted] [bit] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deldate] [date] NULL  default '2018-03-15' with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#########################################################################################

        _tablename = "voucher_dtls"

        ' The same four columns and defaults as for accounts.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delreason]  [nvarchar](550) NULL  default '' with values;"

        Try
            ' voucher_dtls receives the same four deletion columns.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delby] [int] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deleted] [bit] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deldate] [date] NULL  default '2018-03-15' with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#########################################################################################

        _tablename = "voucher_hdr"

        ' The same four columns and defaults as for accounts.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delreason]  [nvarchar](550) NULL  default '' with values;"

        Try
            ' voucher_hdr receives the same four deletion columns.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delby] [int] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deleted] [bit] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deldate] [date] NULL  default '2018-03-15' with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#######################################
        _tablename = "serials"

        ' The same four columns and defaults as for accounts.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delreason]  [nvarchar](550) NULL  default '' with values;"

        Try
            ' serials receives the same four deletion columns.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [delby] [int] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deleted] [bit] NULL  default 0 with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [deldate] [date] NULL  default '2018-03-15' with values;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try



        '#########################################################################################

        comm1.CommandText = "ALTER TABLE [" + "images" + "] ADD [tumbimage] [image] NULL;"

        ' The table name is written inline here and in the images steps that follow, so _tablename
        ' keeps "serials" from the step before and is not used.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception

            sqlread = False
        End Try


        comm1.CommandText = "ALTER TABLE [" + "images" + "] ADD [vtype] [int] NULL;"

        Try
            ' vtype is a nullable int with no default.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception

            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + "images" + "] ADD [longdescription] [nvarchar](1350) NULL;"

        Try
            ' longdescription holds up to 1350 characters.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception

            sqlread = False
        End Try


        comm1.CommandText = "ALTER TABLE [" + "images" + "] ADD [title] [nvarchar](200) NULL;"

        Try
            ' title holds up to 200 characters.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception

            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + "images" + "] ADD [voucherID] [int] NULL;"

        Try
            ' voucherID on images is a nullable int, so existing rows read NULL.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception

            sqlread = False
        End Try



        comm1.CommandText = "ALTER TABLE [" + "images" + "] ADD [accountID] [int] NULL;"

        Try
            ' accountID is a nullable int with no default.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception

            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + "images" + "] ADD [show] [bit] NULL;"

        Try
            ' show is a nullable bit, so existing images rows read NULL.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception

            sqlread = False
        End Try

        '####################################
        comm1.CommandText = "ALTER TABLE [" + "serials" + "] ADD [profit] [numeric](18, 2) NULL;"

        Try
            ' profit on serials keeps two decimals and has no default, so existing rows read NULL.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception

            sqlread = False
        End Try

        '####################################
        comm1.CommandText = "ALTER TABLE [" + "serials" + "] ADD [profit] [numeric](18, 2) NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception

            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + "serials" + "] ADD [purno] [nvarchar](50) NULL;"

        Try
            ' purno holds up to 50 characters.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception

            sqlread = False
        End Try
        '####################################
        comm1.CommandText = "ALTER TABLE [" + "serials" + "] ADD [sprice] [numeric](18, 2) NULL;"

        Try
            ' sprice keeps two decimals, so 4.125 is stored rounded to 4.13.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception

            sqlread = False
        End Try

        '####################################
        comm1.CommandText = "ALTER TABLE [" + "serials" + "] ADD [pprice] [numeric](18, 2) NULL;"

        Try
            ' pprice on serials has no default, while pprice on invoice_details gets 0 with
            ' values. Existing serials rows therefore read NULL.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception

            sqlread = False
        End Try
        '#########################################################
        comm1.CommandText = "ALTER TABLE [" + "clients" + "] ADD trn nvarchar(150) NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            ' These two assignments are in the reverse order from the other steps, which makes no
            ' difference because neither line can throw.
            anyupdated = True
            sqlread = True
        Catch ex As Exception
            sqlread = False
        End Try

        ' The imei columns on serials are nvarchar(50), while those on invoice_details are
        ' nvarchar(20). A 25-character value fits here but is rejected there.
        _tablename = "serials"
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [imei04] [nvarchar](50) NULL;"
        Try
            ' Each imei column is its own statement, added in the order 04, 03, 02.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [imei03] [nvarchar](50) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [imei02] [nvarchar](50) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [itemid] [int] NULL;"
        Try
            ' itemid on serials is a nullable int.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#############################
        _tablename = "items"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
           + " [Service] [bit] NULL;"
        Try
            ' Service on items is a nullable bit with no default.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '#
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
           + " PurchaseAVGPrice numeric(25,3) NULL;"
        Try
            ' numeric(25, 3) keeps up to 22 digits before the point and three after.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        '######
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
           + " BracodeQP numeric(2,0) NULL;"
        ' numeric(2, 0) holds whole numbers from -99 to 99. A value of 100 raises an arithmetic
        ' overflow error.
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        ''#################################################################################################3
        _tablename = "profiles"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [quotation_footer] nvarchar(MAX) NULL;"

        Try
            ' quotation_footer is nvarchar(MAX) and starts as NULL.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        ''#####################
        _tablename = "profiles"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [quotation_footer_ar] nvarchar(MAX) NULL;"

        Try
            ' quotation_footer_ar is added by its own statement, so it does not depend on
            ' quotation_footer.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "profiles"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [pyear] [bit] NULL;"

        Try
            ' pyear, syear, pimei and simei are each separate nullable bits that start as NULL.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        ''#####################
        _tablename = "profiles"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [syear] [bit] NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        ''#####################
        _tablename = "profiles"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [pimei] [bit] NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "profiles"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD [simei] [bit] NULL;"

        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        ''#####################
        _tablename = "profiles"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [vatno] [nvarchar](50) NULL;"
        Try
            ' vatno holds up to 50 characters.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        'activepc

        _tablename = "profiles"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [activepc] [bit] NULL;"
        Try
            ' activepc is a nullable bit with no default.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        ''#####################
        _tablename = "files"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [mid] [int] NULL;"
        Try
            ' mid on files is a nullable int.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        ''#####################
        _tablename = "pc_labels"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [text5] [nvarchar](1000) NULL;"
        Try
            ' pc_labels receives text5, text4 and text3 in that order, each by its own statement,
            ' so each one can be added even when another already exists.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "pc_labels"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [text4] [nvarchar](1000) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "pc_labels"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [text3] [nvarchar](1000) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        ''#####################
        _tablename = "pricecodes"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [supplierName] [nvarchar](200) NULL;"
        Try
            ' supplierName holds up to 200 characters.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        ''#####################
        _tablename = "invoice_details"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [ssort] [int] NULL;"
        Try
            ' ssort is a nullable int with no default.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        ''#####################
        _tablename = "invoice_details"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [eDate] [date] NULL;"
        Try
            ' eDate keeps only the calendar date.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try
        ''#####################
        _tablename = "invoice_details"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [TotalWVat] [numeric](18, 2) NULL;"
        Try
            ' TotalWVat keeps two decimals and up to 16 digits before the point.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        ''#####################
        _tablename = "invoice_details"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [shand] [bit] NULL;"
        Try
            ' shand is a nullable bit.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        ''#####################
        _tablename = "invoice_details"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [pricecode] [int] NULL;"
        Try
            ' pricecode is a nullable int, and existing rows read NULL.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        ''#####################
        _tablename = "invoice_details"

        ' nvarchar(20): values longer than 20 characters are rejected, although serials stores its
        ' imei columns as nvarchar(50).
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [imei01] [nvarchar](20) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        ''#####################
        _tablename = "invoice_details"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [imei02] [nvarchar](20) NULL;"
        Try
            ' imei02 on invoice_details holds 20 characters at most.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        ''#####################
        _tablename = "invoice_details"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [imei03] [nvarchar](20) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        ''#####################
        _tablename = "invoice_details"

        ' numeric(4, 0) holds whole numbers up to 9999. Fractions are rounded: 12.5 is stored as
        ' 13.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [itemyear] [numeric](4,0) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        ''PostDated cheques
        ''#####################
        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[SnOFCheque] [nvarchar](50) NULL;"
        Try
            ' Each Invoice_header column from here down to ExtraAmount is added by its own
            ' statement, so columns that already exist fail one by one while the rest are still
            ' added.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[DateOfCheque] date NULL;"
        Try
            ' DateOfCheque keeps only the calendar date.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[BankAccOfCheque] [nvarchar](50) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[BankOfCheque] [nvarchar](50) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[CashAccountName] [nvarchar](50) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[POSCardName] [nvarchar](50) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[PosCardType] [nvarchar](50) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[cashAccountID] [int] NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "posID [int] NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[atmAmountt_desc] [nvarchar](50) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[clientName] [nvarchar](200) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[ChequeAmountt_desc] [nvarchar](50) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[CashAmountt_desc] [nvarchar](50) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[Check_date] [date] NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[Check_bank_acc] [int] NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[Check_id] [int] NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[ATM_bank_acc] [int] NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[porder] [nvarchar](50) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        _tablename = "Invoice_header"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [ExtraAmount] [numeric](18, 2) NULL;"
        Try
            ' ExtraAmount keeps two decimals, and existing headers read NULL.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        ''#####################
        _tablename = "invoice_details"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " myear numeric(4,0) NULL;"
        Try
            ' myear has the same type as itemyear: whole numbers up to 9999, with fractions
            ' rounded.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        ''#####################
        _tablename = "items"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " beginningPrice numeric(25,3) NULL;"
        Try
            ' beginningPrice keeps up to 22 digits before the point and three after.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        ''#####################
        _tablename = "items"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " year numeric(4,0) NULL;"
        Try
            ' numeric(4, 0) holds whole numbers up to 9999, so 2024.6 would be stored as 2025.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        ''#####################
        _tablename = "items"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " beginningInventory numeric(18, 3) NULL;"
        Try
            ' numeric(18, 3) keeps three decimals, so 1.0005 is stored as 1.001.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        ''#####################
        _tablename = "items"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [description]  nvarchar(MAX) NULL;"
        Try
            ' description is nvarchar(MAX) and starts as NULL.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#####################
        _tablename = "invoice_details"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "model nvarchar(50) NULL;"
        Try
            ' model holds up to 50 characters.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        '#####################
        _tablename = "invoice_details"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "country nvarchar(50) NULL;"
        Try
            ' country holds up to 50 characters.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try




        ''#####################
        _tablename = "profiles"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [invoice_footer_ar] nvarchar(MAX) NULL;"
        Try
            ' invoice_footer_ar is nvarchar(MAX) and is added by its own statement.
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        ''#####################
        _tablename = "profiles"

        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + " [invoice_footer]  nvarchar(MAX) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try


        ''#####################
        _tablename = "profiles"

        ' numeric(3, 2) holds -9.99 to 9.99. A rate stored as 0.05 fits, while 15 raises an
        ' arithmetic overflow error.
        comm1.CommandText = "ALTER TABLE [" + _tablename + "] ADD " _
            + "[salestax] numeric(3, 2) NULL;"
        Try
            sqlread = comm1.ExecuteNonQuery
            sqlread = True
            anyupdated = True
        Catch ex As Exception
            sqlread = False
        End Try

        ' The connection is closed before SetlastUpdatedTables, which is called whether or not
        ' anything changed.
        connected1.Close()
        ' Update_tables01 makes no such call, so only a run of this method reaches Class_center
        ' afterwards.
        Class_center.SetlastUpdatedTables()
        ' True when at least one statement in this call succeeded, including the TabelSql
        ' statements.
        Return anyupdated

    End Function
End Class
