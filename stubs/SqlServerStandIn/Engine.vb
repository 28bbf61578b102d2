' SQL Server stand-in (not SQL Server): the T-SQL engine. One Session per TDS connection; it parses the T-SQL the program
' sends (ScriptDom, TSql160Parser) and runs it on MariaDB, translated statement by statement (Translate.vb).
'
' MariaDB it needs (mysqld options): --lower-case-table-names=1 --character-set-server=utf8mb4
'   --collation-server=utf8mb4_general_ci --max-allowed-packet=256M (images). The session sets its own
'   sql_mode = STRICT_ALL_TABLES,NO_ENGINE_SUBSTITUTION,ERROR_FOR_DIVISION_BY_ZERO
'   (a global --sql-mode with the same value does no harm). --max-connections well above 151: the program leaves many
'   connections open until they are collected, and each is one session with a MariaDB connection of its own.
' Each SQL Server database is one MariaDB schema (utf8mb4_general_ci: case- and trailing-space-insensitive like CI_AS).
' The schema `standin_meta` keeps sys.databases (table sys_databases, with the names in their original case).
' Every column keeps its T-SQL type in its COMMENT ('tsql:nvarchar(50)'), so result metadata reports SQL Server's types.
' Backup files (BACKUP DATABASE … TO DISK, also read by RESTORE and by CREATE DATABASE … FOR ATTACH) are the stand-in's
' own binary format (EngineDb.vb). Windows paths map to the data folder: 'c:\data\x.bak' → $STANDIN_DATA/c/data/x.bak
' (STANDIN_DATA defaults to <program folder>/data); an absolute Unix path is used as it is.
Imports System.Collections.Generic
Imports System.Data
Imports System.IO
Imports System.Linq
Imports Microsoft.SqlServer.TransactSql.ScriptDom
Imports MySqlConnector

Partial Public Class Session
    Private ReadOnly conn As MySqlConnection
    Private loginDb As String = "master"
    Private currentDb As String = "master"
    Private vars As New Dictionary(Of String, TVar)(StringComparer.OrdinalIgnoreCase)
    Private noCount As Boolean
    Friend LastRowCount As Long
    Friend LastError As Integer
    Private results As List(Of SqlResult)
    Private lastUse As DateTime = DateTime.UtcNow
    Private ReadOnly tempTables As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly tempMeta As New Dictionary(Of String, Dictionary(Of String, TType))(StringComparer.OrdinalIgnoreCase)

    Private Shared ReadOnly initLock As New Object()
    Private Shared initialized As Boolean
    Private Shared ReadOnly metaLock As New Object()
    Private Shared metaCache As New Dictionary(Of String, Dictionary(Of String, TType))(StringComparer.OrdinalIgnoreCase)

    Friend Const SessionSqlMode As String = "STRICT_ALL_TABLES,NO_ENGINE_SUBSTITUTION,ERROR_FOR_DIVISION_BY_ZERO"

    ''' <summary>mysqlConnectionString: how to reach MariaDB (socket or 127.0.0.1), without a database.</summary>
    Public Sub New(mysqlConnectionString As String)
        Dim b As New MySqlConnectionStringBuilder(mysqlConnectionString)
        b.UseAffectedRows = False
        b.Pooling = False               ' each session keeps its own MariaDB connection for its lifetime
        b.AllowUserVariables = True
        b.DefaultCommandTimeout = 0
        b.GuidFormat = MySqlGuidFormat.None
        b.Database = ""
        conn = New MySqlConnection(b.ConnectionString)
        conn.Open()
        Run("SET SESSION sql_mode = '" & SessionSqlMode & "'; SET NAMES utf8mb4 COLLATE utf8mb4_general_ci")
        SyncLock initLock
            If Not initialized Then
                EnsureCatalog()
                initialized = True
            End If
        End SyncLock
        Run("USE `master`")
    End Sub

    ''' <summary>The current database.</summary>
    Public ReadOnly Property Database As String
        Get
            Return currentDb
        End Get
    End Property

    Friend ReadOnly Property ServerVersion As String
        Get
            Return conn.ServerVersion
        End Get
    End Property

    ''' <summary>Makes the login's database current: Nothing when it exists, else an Error result (4060).</summary>
    Public Function Login(database As String) As SqlResult
        If String.IsNullOrEmpty(database) Then database = "master"
        Dim name = OriginalDbName(database)
        If name Is Nothing OrElse IsOffline(name) Then
            Return New SqlResult With {.Kind = ResultKind.Error, .ErrorNumber = 4060, .Severity = 11,
                .ErrorMessage = "Cannot open database """ & database & """ requested by the login. The login failed."}
        End If
        Run("USE " & Translator.Q(name))
        loginDb = name
        currentDb = name
        Return Nothing
    End Function

    ''' <summary>Reopens the MariaDB connection when it was lost (server restart, wait_timeout), keeping the current database.</summary>
    Private Sub EnsureOpen()
        If conn.State = ConnectionState.Open AndAlso (DateTime.UtcNow - lastUse).TotalSeconds < 60 Then
            lastUse = DateTime.UtcNow
            Return
        End If
        If conn.State = ConnectionState.Open AndAlso conn.Ping() Then
            lastUse = DateTime.UtcNow
            Return
        End If
        Try
            conn.Close()
        Catch ex As Exception
        End Try
        conn.Open()
        Run("SET SESSION sql_mode = '" & SessionSqlMode & "'; SET NAMES utf8mb4 COLLATE utf8mb4_general_ci")
        Run("USE " & Translator.Q(MariaDbName(currentDb)))
        lastUse = DateTime.UtcNow
    End Sub

    ''' <summary>Runs a batch (or an RPC's statement text with its parameters); one result per statement that produces one.</summary>
    Public Function Execute(sql As String, params As List(Of SqlParam)) As List(Of SqlResult)
        results = New List(Of SqlResult)
        Try
            EnsureOpen()
        Catch ex As Exception
            results.Add(ErrorResult(New TsqlException(50000, "SQL Server stand-in: MariaDB is not reachable: " & ex.Message, 20)))
            Return results
        End Try
        vars = New Dictionary(Of String, TVar)(StringComparer.OrdinalIgnoreCase)
        If params IsNot Nothing Then
            For Each p In params
                Dim t = If(String.IsNullOrEmpty(p.TypeName), TType.OfValue(p.Value), TType.Parse(p.TypeName))
                Dim v = p.Value
                Try
                    v = t.Coerce(v)
                Catch ex As TsqlException
                End Try
                vars(If(p.Name.StartsWith("@"), p.Name, "@" & p.Name)) = New TVar With {.Type = t, .Value = v}
            Next
        End If
        Dim parser As New TSql160Parser(True)
        Dim errors As IList(Of ParseError) = Nothing
        Dim script As TSqlFragment
        Using r As New StringReader(sql)
            script = parser.Parse(r, errors)
        End Using
        If errors IsNot Nothing AndAlso errors.Count > 0 Then
            results.Add(ErrorResult(New TsqlException(102, SyntaxMessage(errors(0)))))
            LastError = 102
            Return results
        End If
        Try
            ' ScriptDom splits the text at GO into separate batches, and all of them run here in
            ' one call with one set of variables. SQL Server itself does not accept GO; only
            ' client tools split on it.
            For Each batch In DirectCast(script, TSqlScript).Batches
                For Each st In batch.Statements
                    If Not RunStatement(st) Then Return results
                Next
            Next
        Catch ex As ReturnSignal
        End Try
        Return results
    End Function

    Private Shared Function SyntaxMessage(e As ParseError) As String
        Dim m = System.Text.RegularExpressions.Regex.Match(e.Message, "near (.*?)\.?$")
        Dim near = If(m.Success, m.Groups(1).Value.Trim("'"c), "")
        Return "Incorrect syntax near '" & near & "'."
    End Function

    ''' <summary>RESETCONNECTION: back to the login's database, variables and temp state dropped.</summary>
    Public Sub Reset()
        vars.Clear()
        noCount = False
        Try
            EnsureOpen()
            Run("ROLLBACK")
            For Each t In tempTables
                Run("DROP TEMPORARY TABLE IF EXISTS " & Translator.Q(t))
            Next
            tempTables.Clear()
            tempMeta.Clear()
            Run("USE " & Translator.Q(loginDb))
            currentDb = loginDb
        Catch ex As MySqlException
        End Try
    End Sub

    Public Sub Close()
        Try
            conn.Close()
        Catch ex As Exception
        End Try
    End Sub

    ' ================================================================ statements
    Private Class ReturnSignal
        Inherits Exception
    End Class
    Private Class LoopSignal
        Inherits Exception
        Public IsBreak As Boolean
    End Class

    ''' <summary>Runs one statement; False when an error ends the batch.</summary>
    Private Function RunStatement(st As TSqlStatement) As Boolean
        Try
            Exec(st)
            Return True
        Catch ex As TsqlException
            results.Add(ErrorResult(ex))
            LastError = ex.Number
            Return ex.EndsStatementOnly
        Catch ex As MySqlException
            Dim t = TsqlException.FromMaria(ex)
            results.Add(ErrorResult(t))
            LastError = t.Number
            Return t.EndsStatementOnly
        Catch ex As Exception When Not TypeOf ex Is ReturnSignal AndAlso Not TypeOf ex Is LoopSignal
            results.Add(ErrorResult(New TsqlException(50000, "SQL Server stand-in: " & ex.Message)))
            LastError = 50000
            Return False
        End Try
    End Function

    Private Shared Function ErrorResult(ex As TsqlException) As SqlResult
        Return New SqlResult With {.Kind = ResultKind.Error, .ErrorNumber = ex.Number, .ErrorMessage = ex.Message, .Severity = ex.Severity}
    End Function

    Private Sub Exec(st As TSqlStatement)
        LastError = 0
        Select Case True
            Case TypeOf st Is SelectStatement : ExecSelect(DirectCast(st, SelectStatement))
            Case TypeOf st Is InsertStatement
                Dim tr As New Translator(Me)
                Dml(tr.Insert(DirectCast(st, InsertStatement)), tr)
            Case TypeOf st Is UpdateStatement : ExecUpdate(DirectCast(st, UpdateStatement))
            Case TypeOf st Is DeleteStatement
                Dim tr As New Translator(Me)
                Dml(tr.Delete(DirectCast(st, DeleteStatement)), tr)
            Case TypeOf st Is DeclareVariableStatement
                For Each d In DirectCast(st, DeclareVariableStatement).Declarations
                    If vars.ContainsKey(d.VariableName.Value) Then
                        Throw New TsqlException(134, "The variable name '" & d.VariableName.Value & "' has already been declared. Variable names must be unique within a query batch or stored procedure.")
                    End If
                    Dim t = TType.FromReference(d.DataType)
                    Dim v As New TVar With {.Type = t}
                    If d.Value IsNot Nothing Then v.Value = Evaluate(d.Value, t)
                    vars(d.VariableName.Value) = v
                Next
            Case TypeOf st Is SetVariableStatement
                Dim s = DirectCast(st, SetVariableStatement)
                Dim v = GetVar(s.Variable.Name)
                If s.Expression Is Nothing Then Throw New TsqlException(50000, "The SQL Server stand-in does not support this SET.")
                Dim e = s.Expression
                If s.AssignmentKind <> AssignmentKind.Equals Then
                    e = New BinaryExpression With {.FirstExpression = s.Variable, .SecondExpression = s.Expression, .BinaryExpressionType = Translator.CompoundOp(s.AssignmentKind)}
                End If
                v.Value = Evaluate(e, v.Type)
            Case TypeOf st Is IfStatement
                Dim s = DirectCast(st, IfStatement)
                If EvaluateBool(s.Predicate) Then
                    Exec(s.ThenStatement)
                ElseIf s.ElseStatement IsNot Nothing Then
                    Exec(s.ElseStatement)
                End If
            Case TypeOf st Is WhileStatement
                Dim s = DirectCast(st, WhileStatement)
                While EvaluateBool(s.Predicate)
                    Try
                        Exec(s.Statement)
                    Catch ex As LoopSignal
                        If ex.IsBreak Then Exit While
                    End Try
                End While
            Case TypeOf st Is BreakStatement : Throw New LoopSignal With {.IsBreak = True}
            Case TypeOf st Is ContinueStatement : Throw New LoopSignal With {.IsBreak = False}
            Case TypeOf st Is ReturnStatement : Throw New ReturnSignal()
            Case TypeOf st Is BeginEndBlockStatement
                For Each s In DirectCast(st, BeginEndBlockStatement).StatementList.Statements
                    Exec(s)
                Next
            Case TypeOf st Is CreateTableStatement : CreateTable(DirectCast(st, CreateTableStatement))
            Case TypeOf st Is AlterTableAddTableElementStatement : AlterTableAdd(DirectCast(st, AlterTableAddTableElementStatement))
            Case TypeOf st Is AlterTableAlterColumnStatement : AlterTableAlterColumn(DirectCast(st, AlterTableAlterColumnStatement))
            Case TypeOf st Is AlterTableDropTableElementStatement : AlterTableDrop(DirectCast(st, AlterTableDropTableElementStatement))
            ' SQL Server rejects explicit values for an identity column unless IDENTITY_INSERT is
            ' ON for that table. Here the statement is ignored, so an OFF setting is never
            ' enforced either.
            Case TypeOf st Is SetIdentityInsertStatement
                ' MariaDB takes explicit values for AUTO_INCREMENT columns at any time
            Case TypeOf st Is DropTableStatement
                Dim s = DirectCast(st, DropTableStatement)
                Dim tr As New Translator(Me)
                Run("DROP " & If(s.Objects.Any(Function(o) o.BaseIdentifier.Value.StartsWith("#")), "TEMPORARY ", "") & "TABLE " & If(s.IsIfExists, "IF EXISTS ", "") & String.Join(", ", s.Objects.Select(Function(o) tr.Tbl(o))))
                InvalidateMeta()
                Done()
            Case TypeOf st Is TruncateTableStatement
                Run("TRUNCATE TABLE " & New Translator(Me).Tbl(DirectCast(st, TruncateTableStatement).TableName))
                Done()
            Case TypeOf st Is UseStatement : UseDb(DirectCast(st, UseStatement).DatabaseName.Value)
            Case TypeOf st Is CreateDatabaseStatement : CreateDatabase(DirectCast(st, CreateDatabaseStatement))
            Case TypeOf st Is DropDatabaseStatement : DropDatabase(DirectCast(st, DropDatabaseStatement))
            Case TypeOf st Is AlterDatabaseSetStatement : AlterDatabaseSet(DirectCast(st, AlterDatabaseSetStatement))
            Case TypeOf st Is BackupDatabaseStatement : BackupDatabase(DirectCast(st, BackupDatabaseStatement))
            Case TypeOf st Is RestoreStatement : RestoreDatabase(DirectCast(st, RestoreStatement))
            Case TypeOf st Is PredicateSetStatement
                Dim s = DirectCast(st, PredicateSetStatement)
                ' Of the options this statement kind carries, only NOCOUNT changes anything.
                ' ANSI_NULLS, QUOTED_IDENTIFIER and the other options are accepted and ignored,
                ' while SQL Server applies them to the session.
                If (s.Options And SetOptions.NoCount) <> 0 Then noCount = s.IsOn
            ' PRINT is dropped: SQL Server sends its text to the client as an informational
            ' message, but nothing is sent here. The isolation level is not passed on to MariaDB
            ' either.
            Case TypeOf st Is SetTransactionIsolationLevelStatement, TypeOf st Is PrintStatement,
                 TypeOf st Is SetCommandStatement
                ' accepted, nothing to do
            Case TypeOf st Is BeginTransactionStatement : Run("START TRANSACTION")
            Case TypeOf st Is CommitTransactionStatement : Run("COMMIT")
            ' Any transaction or savepoint name is ignored, so the whole transaction is always
            ' rolled back. When the name is a savepoint, SQL Server rolls back only to that
            ' savepoint.
            Case TypeOf st Is RollbackTransactionStatement : Run("ROLLBACK")
            Case Else
                Throw New TsqlException(50000, "The SQL Server stand-in does not support this statement: " & st.GetType().Name)
        End Select
    End Sub

    Private Sub Done()
        results.Add(New SqlResult With {.Kind = ResultKind.Done})
    End Sub

    Private Sub Dml(sql As String, tr As Translator)
        Using cmd = Command(sql, tr)
            Dim n = cmd.ExecuteNonQuery()
            LastRowCount = n
            If noCount Then
                Done()
            Else
                results.Add(New SqlResult With {.Kind = ResultKind.RowCount, .RowCount = n})
            End If
        End Using
    End Sub

    Private Sub ExecUpdate(st As UpdateStatement)
        Dim tr As New Translator(Me)
        Dim sql = tr.Update(st)
        If tr.UserVars.Count = 0 Then
            Dml(sql, tr)
            Return
        End If
        ' UPDATE t SET @v = col = @v + 1: the variables run as MariaDB user variables and come back afterwards
        Dim pre As New Translator(Me)
        Run("SET " & String.Join(", ", tr.UserVars.Select(Function(kv) kv.Value & " = " & pre.Param(GetVar(kv.Key).Value))), pre)
        Dml(sql, tr)
        For Each kv In tr.UserVars
            Using cmd = Command("SELECT " & kv.Value, New Translator(Me))
                Dim v = GetVar(kv.Key)
                v.Value = v.Type.Coerce(cmd.ExecuteScalar())
            End Using
        Next
    End Sub

    Private Sub ExecSelect(st As SelectStatement)
        If st.Into IsNot Nothing Then Throw New TsqlException(50000, "The SQL Server stand-in does not support SELECT … INTO.")
        Dim tr As New Translator(Me)
        Dim sql = tr.Query(st.QueryExpression, True)
        If tr.TopAssignments IsNot Nothing Then
            ' SELECT @a = x, @b = y FROM …: the last row's values go into the variables
            Using cmd = Command(sql, tr), rd = cmd.ExecuteReader()
                Dim last As Object() = Nothing
                While rd.Read()
                    last = New Object(rd.FieldCount - 1) {}
                    rd.GetValues(last)
                End While
                If last IsNot Nothing Then
                    For i = 0 To tr.TopAssignments.Count - 1
                        Dim v = GetVar(tr.TopAssignments(i).Variable.Name)
                        v.Value = v.Type.Coerce(last(i))
                    Next
                End If
            End Using
            Return
        End If
        Dim res = Query(sql, tr, tr.TopColumns)
        LastRowCount = res.Rows.Count
        results.Add(res)
    End Sub

    ''' <summary>Runs a query and reads its rows and SQL Server column types.</summary>
    Private Function Query(sql As String, tr As Translator, infos As List(Of ColInfo)) As SqlResult
        Dim res As New SqlResult With {.Kind = ResultKind.ResultSet}
        Dim names As New List(Of String)
        Dim bases As New List(Of String())
        Dim readerTypes As New List(Of TType)
        Dim nullables As New List(Of Boolean)
        Dim raw As New List(Of Object())
        Using cmd = Command(sql, tr), rd = cmd.ExecuteReader()
            Dim schema = rd.GetSchemaTable()
            For i = 0 To rd.FieldCount - 1
                Dim row = schema.Rows(i)
                bases.Add({TryCast(row("BaseSchemaName"), String), TryCast(row("BaseTableName"), String), TryCast(row("BaseColumnName"), String)})
                readerTypes.Add(ReaderType(rd, i, row))
                names.Add(rd.GetName(i))
                nullables.Add(row.IsNull("AllowDBNull") OrElse CBool(row("AllowDBNull")))
            Next
            While rd.Read()
                Dim vals = New Object(rd.FieldCount - 1) {}
                For i = 0 To rd.FieldCount - 1
                    Try
                        vals(i) = rd.GetValue(i)
                    Catch ex As InvalidCastException
                        vals(i) = DBNull.Value
                    End Try
                Next
                raw.Add(vals)
            End While
        End Using
        Dim types As New List(Of TType)
        For i = 0 To names.Count - 1
            Dim t As TType = Nothing
            If Not String.IsNullOrEmpty(bases(i)(1)) AndAlso Not String.IsNullOrEmpty(bases(i)(2)) Then
                Dim cols = ColumnTypes(If(String.IsNullOrEmpty(bases(i)(0)), Nothing, bases(i)(0)), bases(i)(1))
                If cols IsNot Nothing Then cols.TryGetValue(bases(i)(2), t)
            End If
            Dim info = If(infos IsNot Nothing AndAlso i < infos.Count, infos(i), Nothing)
            If t Is Nothing AndAlso info IsNot Nothing Then t = info.Type
            If t Is Nothing Then t = readerTypes(i)
            types.Add(t)
            res.Columns.Add(MakeColumn(If(info IsNot Nothing AndAlso info.NoName, "", names(i)), t, nullables(i) OrElse (info IsNot Nothing AndAlso info.FromVariable)))
        Next
        For Each vals In raw
            For i = 0 To vals.Length - 1
                vals(i) = types(i).Coerce(vals(i))
            Next
            res.Rows.Add(vals)
        Next
        ' string columns typed by inference: make room for the longest value
        For i = 0 To res.Columns.Count - 1
            Dim c = res.Columns(i)
            If (c.SqlType = "nvarchar" OrElse c.SqlType = "varchar") AndAlso c.Length > 0 Then
                Dim longest = 0
                For Each r In res.Rows
                    If TypeOf r(i) Is String Then longest = Math.Max(longest, DirectCast(r(i), String).Length)
                Next
                If longest > c.Length Then c.Length = If(longest > 4000, -1, longest)
            End If
        Next
        res.RowCount = res.Rows.Count
        Return res
    End Function

    Private Shared Function ReaderType(rd As MySqlDataReader, i As Integer, row As DataRow) As TType
        Dim ft = rd.GetFieldType(i)
        Dim dtn = rd.GetDataTypeName(i).ToUpperInvariant()
        If ft Is GetType(Integer) OrElse ft Is GetType(Short) OrElse ft Is GetType(SByte) OrElse ft Is GetType(UShort) OrElse ft Is GetType(Byte) Then Return New TType("int")
        If ft Is GetType(Long) OrElse ft Is GetType(UInteger) OrElse ft Is GetType(ULong) Then Return New TType("bigint")
        If ft Is GetType(Boolean) Then Return New TType("bit")
        If ft Is GetType(Decimal) Then
            Dim p = If(row.IsNull("NumericPrecision"), 38, Math.Min(38, CInt(row("NumericPrecision"))))
            Dim s = If(row.IsNull("NumericScale"), 0, Math.Min(p, CInt(row("NumericScale"))))
            Return New TType("decimal", 0, Math.Max(1, p), s)
        End If
        If ft Is GetType(Double) Then Return New TType("float")
        If ft Is GetType(Single) Then Return New TType("real")
        If ft Is GetType(DateTime) Then Return New TType(If(dtn = "DATE", "date", "datetime"))
        If ft Is GetType(TimeSpan) Then Return New TType("time")
        If ft Is GetType(Byte()) Then Return New TType("varbinary", -1)
        If ft Is GetType(Guid) Then Return New TType("uniqueidentifier")
        Dim size = If(row.IsNull("ColumnSize"), -1, CLng(row("ColumnSize")))
        Return New TType("nvarchar", If(size <= 0 OrElse size > 4000, -1, CInt(size)))
    End Function

    Private Shared Function MakeColumn(name As String, t As TType, nullable As Boolean) As SqlColumn
        Dim c As New SqlColumn With {.Name = name, .Nullable = nullable}
        ' Several types are reported as a nearby type rather than their own. Text and xml become
        ' ntext, binary and timestamp become varbinary, and smalldatetime becomes datetime.
        ' Datetimeoffset becomes datetime2, smallmoney becomes money, and sql_variant becomes
        ' nvarchar(max). SQL Server reports each of these columns with its own type.
        Select Case t.Name
            Case "numeric", "decimal" : c.SqlType = "decimal"
            Case "smallmoney" : c.SqlType = "money"
            Case "smalldatetime" : c.SqlType = "datetime"
            Case "datetimeoffset" : c.SqlType = "datetime2"
            Case "text", "xml" : c.SqlType = "ntext"
            Case "binary", "timestamp" : c.SqlType = "varbinary"
            Case "sql_variant" : c.SqlType = "nvarchar"
            Case Else : c.SqlType = t.Name
        End Select
        Select Case c.SqlType
            Case "nvarchar", "varchar", "nchar", "char", "varbinary" : c.Length = If(t.Name = "sql_variant", -1, t.Length)
            Case "ntext", "image" : c.Length = -1
            Case "decimal", "money" : c.Precision = CByte(Math.Min(38, Math.Max(1, t.Precision))) : c.Scale = CByte(Math.Min(t.Scale, t.Precision))
            Case "time", "datetime2" : c.Scale = CByte(Math.Min(7, t.Scale))
        End Select
        Return c
    End Function

    ' ================================================================ variables and evaluation
    Friend Function FindVar(name As String) As TVar
        Dim v As TVar = Nothing
        vars.TryGetValue(name, v)
        Return v
    End Function

    Friend Function GetVar(name As String) As TVar
        Dim v = FindVar(name)
        If v Is Nothing Then Throw New TsqlException(137, "Must declare the scalar variable """ & name & """.", 15)
        Return v
    End Function

    ''' <summary>Evaluates an expression on MariaDB, converted to a T-SQL type.</summary>
    Friend Function Evaluate(e As ScalarExpression, t As TType) As Object
        Dim tr As New Translator(Me)
        Dim x = tr.Expr(e)
        Dim ct = t.MariaCastType()
        Dim src = tr.InferType(e)
        If t.Name = "bit" Then
            x = "IF((" & x & ") IS NULL, NULL, (" & x & ") <> 0)"
        ElseIf t.IsInteger AndAlso src IsNot Nothing AndAlso (src.IsExact OrElse src.Name = "float" OrElse src.Name = "real") Then
            x = "CAST(TRUNCATE(" & x & ", 0) AS SIGNED)"
        ElseIf ct IsNot Nothing AndAlso Not (src IsNot Nothing AndAlso src.Name = t.Name AndAlso src.ToString() = t.ToString()) Then
            x = "CAST((" & x & ") AS " & ct & If(ct.StartsWith("CHAR"), " CHARACTER SET utf8mb4", "") & ")"
        End If
        Using cmd = Command("SELECT " & x, tr)
            Return t.Coerce(cmd.ExecuteScalar())
        End Using
    End Function

    Private Function EvaluateBool(b As BooleanExpression) As Boolean
        Dim tr As New Translator(Me)
        Using cmd = Command("SELECT CASE WHEN " & tr.Bool(b) & " THEN 1 ELSE 0 END", tr)
            Return Convert.ToInt32(cmd.ExecuteScalar()) = 1
        End Using
    End Function

    ' ================================================================ MariaDB access
    Friend Function Command(sql As String, tr As Translator) As MySqlCommand
        Dim cmd As New MySqlCommand(sql, conn)
        If tr IsNot Nothing Then
            For Each p In tr.Params
                cmd.Parameters.Add(p)
            Next
        End If
        Return cmd
    End Function

    Friend Sub Run(sql As String, Optional tr As Translator = Nothing)
        Using cmd = Command(sql, tr)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Friend Function Scalar(sql As String, Optional tr As Translator = Nothing) As Object
        Using cmd = Command(sql, tr)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>The MariaDB schema for a SQL Server database name.</summary>
    Friend Function MariaDbName(name As String) As String
        Return name.ToLowerInvariant()
    End Function

    ''' <summary>T-SQL types of a table's columns (from the column comments), Nothing when the table is unknown.</summary>
    Friend Function ColumnTypes(db As String, table As String) As Dictionary(Of String, TType)
        Dim schema = If(db, MariaDbName(currentDb))
        If table.StartsWith("#") Then
            Dim tt As Dictionary(Of String, TType) = Nothing
            tempMeta.TryGetValue(table, tt)
            Return tt
        End If
        Dim key = schema & "." & table
        SyncLock metaLock
            Dim d As Dictionary(Of String, TType) = Nothing
            If metaCache.TryGetValue(key, d) Then Return d
        End SyncLock
        Dim cols As New Dictionary(Of String, TType)(StringComparer.OrdinalIgnoreCase)
        Dim tr As New Translator(Me)
        Using cmd = Command("SELECT `COLUMN_NAME`, `COLUMN_COMMENT`, `COLUMN_TYPE` FROM `information_schema`.`COLUMNS` WHERE `TABLE_SCHEMA` = " & tr.Param(schema.ToLowerInvariant()) & " AND `TABLE_NAME` = " & tr.Param(table.ToLowerInvariant()) & " ORDER BY `ORDINAL_POSITION`", tr),
              rd = cmd.ExecuteReader()
            While rd.Read()
                Dim comment = rd.GetString(1)
                If comment.StartsWith("tsql:") Then cols(rd.GetString(0)) = TType.Parse(comment.Substring(5))
            End While
        End Using
        If cols.Count = 0 Then Return Nothing
        SyncLock metaLock
            metaCache(key) = cols
        End SyncLock
        Return cols
    End Function

    Friend Shared Sub InvalidateMeta()
        SyncLock metaLock
            metaCache.Clear()
        End SyncLock
    End Sub

    ' ================================================================ tables
    Private Sub CreateTable(st As CreateTableStatement)
        Dim tr As New Translator(Me)
        Dim name = st.SchemaObjectName
        Dim isTemp = name.BaseIdentifier.Value.StartsWith("#")
        Dim defs As New List(Of String)
        Dim keys As New List(Of String)
        ' MariaDB rows hold at most 65535 bytes: the longest nvarchar(n) columns go to TEXT when they would not fit
        Dim colsDef = st.Definition.ColumnDefinitions
        Dim sizes = colsDef.Select(Function(c) TType.FromReference(c.DataType).RowBytes()).ToList()
        Dim asText As New HashSet(Of Integer)
        Dim total = sizes.Sum()
        For Each idx In Enumerable.Range(0, sizes.Count).OrderByDescending(Function(i) sizes(i))
            If total <= 60000 Then Exit For
            asText.Add(idx)
            total -= sizes(idx) - 12
        Next
        For i = 0 To colsDef.Count - 1
            Dim extra As String = Nothing
            defs.Add(tr.ColumnDef(colsDef(i), True, asText.Contains(i), extra))
            If extra IsNot Nothing Then keys.Add(extra)
        Next
        For Each k In st.Definition.TableConstraints
            Dim s = tr.TableConstraint(k)
            If s IsNot Nothing Then keys.Add(s)
        Next
        Dim sql = "CREATE " & If(isTemp, "TEMPORARY ", "") & "TABLE " & tr.Tbl(name) & " (" & String.Join(", ", defs.Concat(keys)) & ") DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci"
        Dim ident = colsDef.FirstOrDefault(Function(c) c.IdentityOptions IsNot Nothing AndAlso c.IdentityOptions.IdentitySeed IsNot Nothing)
        ' Only the identity seed is carried over, as the AUTO_INCREMENT start value. The increment
        ' is ignored, so IDENTITY(1,10) still counts 1, 2, 3, where SQL Server gives 1, 11, 21.
        If ident IsNot Nothing Then sql &= " AUTO_INCREMENT=" & Translator.FragmentText(ident.IdentityOptions.IdentitySeed).Trim()
        Run(sql, tr)
        If isTemp Then
            tempTables.Add(name.BaseIdentifier.Value)
            Dim d As New Dictionary(Of String, TType)(StringComparer.OrdinalIgnoreCase)
            For Each c In colsDef
                d(c.ColumnIdentifier.Value) = TType.FromReference(c.DataType)
            Next
            tempMeta(name.BaseIdentifier.Value) = d
        End If
        InvalidateMeta()
        Done()
    End Sub

    Private Sub AlterTableAdd(st As AlterTableAddTableElementStatement)
        Dim tr As New Translator(Me)
        Dim table = tr.Tbl(st.SchemaObjectName)
        Dim existing = ColumnTypes(If(st.SchemaObjectName.DatabaseIdentifier IsNot Nothing, MariaDbName(st.SchemaObjectName.DatabaseIdentifier.Value), Nothing), st.SchemaObjectName.BaseIdentifier.Value)
        If existing Is Nothing AndAlso Not CBool(Scalar("SELECT COUNT(*) FROM `information_schema`.`TABLES` WHERE `TABLE_SCHEMA` = DATABASE() AND `TABLE_NAME` = '" & st.SchemaObjectName.BaseIdentifier.Value.Replace("'", "''").ToLowerInvariant() & "'")) Then
            Throw New TsqlException(4902, "Cannot find the object """ & st.SchemaObjectName.BaseIdentifier.Value & """ because it does not exist or you do not have permissions.")
        End If
        Dim total = If(existing Is Nothing, 0, existing.Values.Sum(Function(t) t.RowBytes()))
        Dim parts As New List(Of String)
        Dim later As New List(Of String)
        For Each c In st.Definition.ColumnDefinitions
            Dim t = TType.FromReference(c.DataType)
            total += t.RowBytes()
            Dim nullable = Not c.Constraints.OfType(Of NullableConstraintDefinition)().Any(Function(n) Not n.Nullable) AndAlso c.IdentityOptions Is Nothing
            ' SQL Server fills existing rows with the default only WITH VALUES (or for NOT NULL columns)
            Dim fill = c.DefaultConstraint Is Nothing OrElse c.DefaultConstraint.WithValues OrElse Not nullable
            Dim extra As String = Nothing
            parts.Add("ADD COLUMN " & tr.ColumnDef(c, fill, total > 60000, extra))
            If extra IsNot Nothing Then parts.Add("ADD " & extra)
            If Not fill Then
                Dim d = c.DefaultConstraint.Expression
                later.Add("ALTER TABLE " & table & " ALTER COLUMN " & Translator.Q(c.ColumnIdentifier.Value) & " SET DEFAULT " & If(TypeOf d Is ParenthesisExpression, tr.Expr(d), "(" & tr.Expr(d) & ")"))
            End If
        Next
        For Each k In st.Definition.TableConstraints
            Dim s = tr.TableConstraint(k)
            If s IsNot Nothing Then parts.Add("ADD " & s)
        Next
        If parts.Count = 0 Then
            Done()
            Return
        End If
        Try
            Run("ALTER TABLE " & table & " " & String.Join(", ", parts), tr)
            For Each s In later
                Run(s, tr)
            Next
        Catch ex As MySqlException When ex.Number = 1060
            Dim m = System.Text.RegularExpressions.Regex.Match(ex.Message, "'([^']*)'")
            Throw New TsqlException(2705, "Column names in each table must be unique. Column name '" & m.Groups(1).Value & "' in table '" & st.SchemaObjectName.BaseIdentifier.Value & "' is specified more than once.")
        Finally
            InvalidateMeta()
        End Try
        Done()
    End Sub
    Private Sub AlterTableAlterColumn(st As AlterTableAlterColumnStatement)
        Dim tr As New Translator(Me)
        If st.DataType Is Nothing Then Throw New TsqlException(50000, "The SQL Server stand-in supports ALTER COLUMN only with a data type.")
        Dim t = TType.FromReference(st.DataType)
        Dim notNull = System.Text.RegularExpressions.Regex.IsMatch(Translator.FragmentText(st).ToUpperInvariant(), "\bNOT\s+NULL\s*;?\s*$")
        ' On MariaDB, MODIFY COLUMN redefines the whole column, so a DEFAULT set on it earlier is
        ' lost. SQL Server's ALTER COLUMN leaves the column's default constraint in place.
        Run("ALTER TABLE " & tr.Tbl(st.SchemaObjectName) & " MODIFY COLUMN " & Translator.Q(st.ColumnIdentifier.Value) & " " & t.MariaColumnType() &
            If(notNull, " NOT NULL", " NULL") & " COMMENT " & Translator.Lit("tsql:" & t.ToString()), tr)
        InvalidateMeta()
        Done()
    End Sub

    Private Sub AlterTableDrop(st As AlterTableDropTableElementStatement)
        Dim tr As New Translator(Me)
        Dim parts As New List(Of String)
        For Each el In st.AlterTableDropTableElements
            If el.TableElementType = TableElementType.Column Then
                parts.Add("DROP COLUMN " & Translator.Q(el.Name.Value))
            ElseIf el.TableElementType = TableElementType.Constraint Then
                ' defaults and keys named by SQL Server are not kept: nothing to drop
            End If
        Next
        If parts.Count > 0 Then Run("ALTER TABLE " & tr.Tbl(st.SchemaObjectName) & " " & String.Join(", ", parts), tr)
        InvalidateMeta()
        Done()
    End Sub
End Class
