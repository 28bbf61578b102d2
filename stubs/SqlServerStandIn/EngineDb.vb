' SQL Server stand-in (not SQL Server): database-level statements of the T-SQL engine: the sys.databases catalogue, USE,
' CREATE/DROP/ALTER DATABASE, BACKUP and RESTORE (files in the stand-in's own format, see WriteBackup) and attaching a file.
Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports Microsoft.SqlServer.TransactSql.ScriptDom
Imports MySqlConnector

Partial Public Class Session
    ''' <summary>
    ''' Maps database-level T-SQL onto MariaDB, with each T-SQL database held as a MariaDB schema
    ''' and listed in a catalogue table that stands in for sys.databases. EnsureCatalog must run
    ''' before the other members, because they all read or write that table. It also brings the
    ''' table into line with the schemas that already exist, by adding rows that are missing and
    ''' deleting stale ones. BACKUP writes table definitions and rows into a gzip stream. RESTORE
    ''' and CREATE DATABASE FOR ATTACH read that stream through ReadBackup and rebuild the tables
    ''' with LoadBackup.
    ''' </summary>
    Private Shared ReadOnly SystemDbs As String() = {"master", "tempdb", "model", "msdb"}
    Private Shared ReadOnly HiddenSchemas As String() = {"information_schema", "mysql", "performance_schema", "sys", "standin_meta"}
    Private Const BackupMagic As String = "SQL Server stand-in backup"

    ''' <summary>Creates the catalogue and the system databases, and brings sys_databases in line with MariaDB's schemas.</summary>
    Private Sub EnsureCatalog()
        Run("CREATE DATABASE IF NOT EXISTS `standin_meta` CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci")
        Run("CREATE TABLE IF NOT EXISTS `standin_meta`.`sys_databases` (" &
            "`name` VARCHAR(128) NOT NULL COMMENT 'tsql:nvarchar(128)', " &
            "`database_id` INT NOT NULL COMMENT 'tsql:int', " &
            "`source_database_id` INT NULL COMMENT 'tsql:int', " &
            "`create_date` DATETIME(3) NOT NULL COMMENT 'tsql:datetime', " &
            "`compatibility_level` TINYINT UNSIGNED NOT NULL DEFAULT 150 COMMENT 'tsql:tinyint', " &
            "`collation_name` VARCHAR(128) NULL DEFAULT 'SQL_Latin1_General_CP1_CI_AS' COMMENT 'tsql:nvarchar(128)', " &
            "`user_access` TINYINT UNSIGNED NOT NULL DEFAULT 0 COMMENT 'tsql:tinyint', " &
            "`user_access_desc` VARCHAR(60) NOT NULL DEFAULT 'MULTI_USER' COMMENT 'tsql:nvarchar(60)', " &
            "`is_read_only` TINYINT(1) NOT NULL DEFAULT 0 COMMENT 'tsql:bit', " &
            "`state` TINYINT UNSIGNED NOT NULL DEFAULT 0 COMMENT 'tsql:tinyint', " &
            "`state_desc` VARCHAR(60) NOT NULL DEFAULT 'ONLINE' COMMENT 'tsql:nvarchar(60)', " &
            "`recovery_model_desc` VARCHAR(60) NOT NULL DEFAULT 'SIMPLE' COMMENT 'tsql:nvarchar(60)', " &
            "PRIMARY KEY (`name`)) DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_general_ci")
        For i = 0 To SystemDbs.Length - 1
            Run("CREATE DATABASE IF NOT EXISTS " & Translator.Q(SystemDbs(i)) & " CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci")
            Run("INSERT IGNORE INTO `standin_meta`.`sys_databases` (`name`, `database_id`, `create_date`) VALUES ('" & SystemDbs(i) & "', " & (i + 1) & ", NOW(3))")
        Next
        Dim schemas As New List(Of String)
        Using cmd = Command("SELECT `SCHEMA_NAME` FROM `information_schema`.`SCHEMATA`", Nothing), rd = cmd.ExecuteReader()
            While rd.Read()
                Dim s = rd.GetString(0)
                If Not HiddenSchemas.Contains(s.ToLowerInvariant()) Then schemas.Add(s)
            End While
        End Using
        For Each s In schemas
            If OriginalDbName(s) Is Nothing Then RegisterDb(s)
        Next
        Dim known As New List(Of String)
        Using cmd = Command("SELECT `name` FROM `standin_meta`.`sys_databases`", Nothing), rd = cmd.ExecuteReader()
            While rd.Read()
                known.Add(rd.GetString(0))
            End While
        End Using
        For Each k In known
            If Not schemas.Any(Function(s) s.Equals(k, StringComparison.OrdinalIgnoreCase)) Then
                Dim tr As New Translator(Me)
                Run("DELETE FROM `standin_meta`.`sys_databases` WHERE `name` = " & tr.Param(k), tr)
            End If
        Next
    End Sub

    Private Sub RegisterDb(name As String)
        Dim tr As New Translator(Me)
        Run("INSERT INTO `standin_meta`.`sys_databases` (`name`, `database_id`, `create_date`) SELECT " & tr.Param(name) &
            ", GREATEST(IFNULL(MAX(`database_id`), 4), 4) + 1, NOW(3) FROM `standin_meta`.`sys_databases`", tr)
    End Sub

    ''' <summary>The database's name as created (case kept), Nothing when there is no such database.</summary>
    Friend Function OriginalDbName(name As String) As String
        Dim tr As New Translator(Me)
        Dim v = Scalar("SELECT `name` FROM `standin_meta`.`sys_databases` WHERE `name` = " & tr.Param(name), tr)
        Return If(v Is Nothing OrElse v Is DBNull.Value, Nothing, CStr(v))
    End Function

    Private Function IsOffline(name As String) As Boolean
        Dim tr As New Translator(Me)
        Return CStr(Scalar("SELECT `state_desc` FROM `standin_meta`.`sys_databases` WHERE `name` = " & tr.Param(name), tr)) = "OFFLINE"
    End Function

    Private Function DbArg(x As IdentifierOrValueExpression) As String
        If x.Identifier IsNot Nothing Then Return x.Identifier.Value
        Return ValueText(x.ValueExpression)
    End Function

    Private Function ValueText(e As ScalarExpression) As String
        If TypeOf e Is StringLiteral Then Return DirectCast(e, StringLiteral).Value
        Dim v = Evaluate(e, New TType("nvarchar", -1))
        Return If(v Is DBNull.Value, "", CStr(v))
    End Function

    Private Function ExistingDb(name As String, errNumber As Integer) As String
        Dim n = OriginalDbName(name)
        If n Is Nothing Then
            If errNumber = 5011 Then Throw New TsqlException(5011, "User does not have permission to alter database '" & name & "', the database does not exist, or the database is not in a state that allows access checks.", 14)
            Throw New TsqlException(911, "Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
        End If
        Return n
    End Function

    Private Sub UseDb(name As String)
        Dim n = ExistingDb(name, 911)
        If IsOffline(n) Then Throw New TsqlException(942, "Database '" & n & "' cannot be opened because it is offline.", 14)
        Run("USE " & Translator.Q(MariaDbName(n)))
        currentDb = n
        results.Add(New SqlResult With {.Kind = ResultKind.DatabaseChanged, .NewDatabase = n})
    End Sub

    Private Sub NewDatabase(name As String)
        ' SQL Server accepts database names of up to 128 characters, but this stub rejects any
        ' name longer than 64 with error 103.
        If name.Length > 64 Then Throw New TsqlException(103, "The identifier that starts with '" & name.Substring(0, 30) & "' is too long.", 15)
        If OriginalDbName(name) IsNot Nothing Then Throw New TsqlException(1801, "Database '" & name & "' already exists. Choose a different database name.")
        Run("CREATE DATABASE " & Translator.Q(MariaDbName(name)) & " CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci")
        RegisterDb(name)
    End Sub

    Private Sub CreateDatabase(st As CreateDatabaseStatement)
        Dim name = st.DatabaseName.Value
        If st.AttachMode <> AttachMode.None Then
            ' FOR ATTACH: the primary file is one this stand-in wrote (a backup file)
            Dim file As String = Nothing
            For Each g In st.FileGroups
                For Each fd In g.FileDeclarations
                    For Each o In fd.Options.OfType(Of FileNameFileDeclarationOption)()
                        If file Is Nothing Then file = o.OSFileName.Value
                    Next
                Next
            Next
            If file Is Nothing Then Throw New TsqlException(1813, "Could not open new database '" & name & "'. CREATE DATABASE is aborted.")
            If OriginalDbName(name) IsNot Nothing Then Throw New TsqlException(1801, "Database '" & name & "' already exists. Choose a different database name.")
            Dim data = ReadBackup(file, 5120)
            NewDatabase(name)
            LoadBackup(name, data)
        Else
            NewDatabase(name)
        End If
        Done()
    End Sub

    Private Sub DropDatabase(st As DropDatabaseStatement)
        For Each id In st.Databases
            Dim n = OriginalDbName(id.Value)
            If n Is Nothing Then
                If st.IsIfExists Then Continue For
                Throw New TsqlException(3701, "Cannot drop the database '" & id.Value & "', because it does not exist or you do not have permission.", 11)
            End If
            If SystemDbs.Contains(n.ToLowerInvariant()) Then Throw New TsqlException(3708, "Cannot drop the database '" & n & "' because it is a system database.")
            If n.Equals(currentDb, StringComparison.OrdinalIgnoreCase) Then Throw New TsqlException(3702, "Cannot drop database """ & n & """ because it is currently in use.")
            Run("DROP DATABASE IF EXISTS " & Translator.Q(MariaDbName(n)))
            Dim tr As New Translator(Me)
            Run("DELETE FROM `standin_meta`.`sys_databases` WHERE `name` = " & tr.Param(n), tr)
        Next
        InvalidateMeta()
        Done()
    End Sub

    Private Sub AlterDatabaseSet(st As AlterDatabaseSetStatement)
        Dim n = If(st.UseCurrent, currentDb, ExistingDb(st.DatabaseName.Value, 5011))
        For Each o In st.Options
            Dim sets As String = Nothing
            Select Case o.OptionKind.ToString().ToLowerInvariant()
                Case "singleuser" : sets = "`user_access` = 1, `user_access_desc` = 'SINGLE_USER'"
                Case "restricteduser" : sets = "`user_access` = 2, `user_access_desc` = 'RESTRICTED_USER'"
                Case "multiuser" : sets = "`user_access` = 0, `user_access_desc` = 'MULTI_USER'"
                Case "offline" : sets = "`state` = 6, `state_desc` = 'OFFLINE'"
                Case "online" : sets = "`state` = 0, `state_desc` = 'ONLINE'"
                Case "emergency" : sets = "`state` = 5, `state_desc` = 'EMERGENCY'"
                Case "readonly" : sets = "`is_read_only` = 1"
                Case "readwrite" : sets = "`is_read_only` = 0"
            End Select
            ' Options outside the list above are skipped silently, whereas SQL Server applies
            ' them. Each listed option only updates the catalogue row.
            If sets Is Nothing Then Continue For
            Dim tr As New Translator(Me)
            Run("UPDATE `standin_meta`.`sys_databases` SET " & sets & " WHERE `name` = " & tr.Param(n), tr)
        Next
        Done()
    End Sub

    ' ================================================================ backup files
    ''' <summary>Where a backup/data file path of the client lives here: an absolute Unix path as it is; a Windows path
    ''' ('c:\data\x.bak') or a relative one under the data folder ($STANDIN_DATA/c/data/x.bak), folders created.</summary>
    Friend Shared Function MapPath(p As String) As String
        p = p.Trim()
        If p.StartsWith("/") Then Return p
        Dim s = p.Replace("\"c, "/"c)
        If s.Length >= 2 AndAlso s(1) = ":"c AndAlso Char.IsLetter(s(0)) Then s = Char.ToLowerInvariant(s(0)) & "/" & s.Substring(2)
        s = s.TrimStart("/"c)
        Dim root = Environment.GetEnvironmentVariable("STANDIN_DATA")
        If String.IsNullOrEmpty(root) Then root = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
        Dim full = Path.Combine(root, s)
        Directory.CreateDirectory(Path.GetDirectoryName(full))
        Return full
    End Function

    Private Function DeviceFile(devices As IList(Of DeviceInfo)) As String
        If devices Is Nothing OrElse devices.Count = 0 Then Throw New TsqlException(3201, "Cannot open backup device ''. Operating system error 2(The system cannot find the file specified.).")
        ' Only the first device is used, and any others are ignored. SQL Server stripes a backup
        ' across every device listed.
        Dim d = devices(0)
        If d.PhysicalDevice Is Nothing Then Throw New TsqlException(3206, "Backup device does not exist. To view existing backup devices, use the sys.backup_devices catalog view.")
        Return ValueText(d.PhysicalDevice)
    End Function

    Private Sub BackupDatabase(st As BackupDatabaseStatement)
        Dim n = ExistingDb(DbArg(st.DatabaseName), 911)
        Dim file = DeviceFile(st.Devices)
        Dim local = MapPath(file)
        Dim schema = MariaDbName(n)
        Dim tables As New List(Of String)
        Dim tr As New Translator(Me)
        Using cmd = Command("SELECT `TABLE_NAME` FROM `information_schema`.`TABLES` WHERE `TABLE_SCHEMA` = " & tr.Param(schema) & " AND `TABLE_TYPE` = 'BASE TABLE' ORDER BY `TABLE_NAME`", tr), rd = cmd.ExecuteReader()
            While rd.Read()
                tables.Add(rd.GetString(0))
            End While
        End Using
        Dim tmp = local & ".part"
        Try
            ' FileMode.Create, together with the delete before the move, replaces any existing
            ' file. SQL Server's default of NOINIT appends a new backup set to the existing media
            ' instead, and backup options such as INIT or COMPRESSION are not read here.
            Using fs As New FileStream(tmp, FileMode.Create, FileAccess.Write), w As New BinaryWriter(New Compression.GZipStream(fs, Compression.CompressionMode.Compress))
                w.Write(BackupMagic)
                w.Write(1)
                w.Write(n)
                w.Write(DateTime.Now.Ticks)
                w.Write(tables.Count)
                For Each t In tables
                    Dim q = Translator.Q(schema) & "." & Translator.Q(t)
                    Dim ddl As String
                    Using cmd = Command("SHOW CREATE TABLE " & q, Nothing), rd = cmd.ExecuteReader()
                        rd.Read()
                        ddl = rd.GetString(1)
                    End Using
                    w.Write(t)
                    w.Write(ddl)
                    Using cmd = Command("SELECT * FROM " & q, Nothing), rd = cmd.ExecuteReader()
                        w.Write(rd.FieldCount)
                        For i = 0 To rd.FieldCount - 1
                            w.Write(rd.GetName(i))
                        Next
                        While rd.Read()
                            w.Write(CByte(1))
                            For i = 0 To rd.FieldCount - 1
                                WriteValue(w, rd.GetValue(i))
                            Next
                        End While
                        w.Write(CByte(0))
                    End Using
                Next
            End Using
            If System.IO.File.Exists(local) Then System.IO.File.Delete(local)
            System.IO.File.Move(tmp, local)
        Catch ex As IOException
            Throw New TsqlException(3201, "Cannot open backup device '" & file & "'. Operating system error 3(" & ex.Message & ").")
        Catch ex As UnauthorizedAccessException
            Throw New TsqlException(3201, "Cannot open backup device '" & file & "'. Operating system error 5(Access is denied.).")
        End Try
        Done()
    End Sub

    Private Shared Sub WriteValue(w As BinaryWriter, v As Object)
        Select Case True
            Case v Is Nothing OrElse v Is DBNull.Value : w.Write(CByte(0))
            Case TypeOf v Is Integer : w.Write(CByte(1)) : w.Write(DirectCast(v, Integer))
            Case TypeOf v Is Long : w.Write(CByte(2)) : w.Write(DirectCast(v, Long))
            Case TypeOf v Is Decimal : w.Write(CByte(3)) : w.Write(DirectCast(v, Decimal))
            Case TypeOf v Is String : w.Write(CByte(4)) : w.Write(DirectCast(v, String))
            Case TypeOf v Is Boolean : w.Write(CByte(5)) : w.Write(DirectCast(v, Boolean))
            Case TypeOf v Is DateTime : w.Write(CByte(6)) : w.Write(DirectCast(v, DateTime).Ticks)
            Case TypeOf v Is TimeSpan : w.Write(CByte(7)) : w.Write(DirectCast(v, TimeSpan).Ticks)
            Case TypeOf v Is Byte()
                Dim b = DirectCast(v, Byte())
                w.Write(CByte(8)) : w.Write(b.Length) : w.Write(b)
            Case TypeOf v Is Double : w.Write(CByte(9)) : w.Write(DirectCast(v, Double))
            Case TypeOf v Is Single : w.Write(CByte(10)) : w.Write(DirectCast(v, Single))
            Case TypeOf v Is Guid : w.Write(CByte(4)) : w.Write(v.ToString())
            Case TypeOf v Is SByte OrElse TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is UShort
                w.Write(CByte(1)) : w.Write(Convert.ToInt32(v))
            Case TypeOf v Is UInteger OrElse TypeOf v Is ULong
                w.Write(CByte(3)) : w.Write(Convert.ToDecimal(v))
            Case Else : w.Write(CByte(4)) : w.Write(TType.AsText(v))
        End Select
    End Sub

    Private Shared Function ReadValue(r As BinaryReader) As Object
        Select Case r.ReadByte()
            Case 0 : Return DBNull.Value
            Case 1 : Return r.ReadInt32()
            Case 2 : Return r.ReadInt64()
            Case 3 : Return r.ReadDecimal()
            Case 4 : Return r.ReadString()
            Case 5 : Return r.ReadBoolean()
            Case 6 : Return New DateTime(r.ReadInt64())
            Case 7 : Return New TimeSpan(r.ReadInt64())
            Case 8 : Return r.ReadBytes(r.ReadInt32())
            Case 9 : Return r.ReadDouble()
            Case 10 : Return r.ReadSingle()
        End Select
        Throw New InvalidDataException()
    End Function

    Private Class BackupTable
        Public Name As String
        Public Ddl As String
        Public Columns As New List(Of String)
        Public Rows As New List(Of Object())
    End Class

    Private Class BackupData
        Public Database As String
        Public Taken As DateTime
        Public Tables As New List(Of BackupTable)
    End Class

    ''' <summary>Reads a file written by BackupDatabase; errNumber is the error for a missing/foreign file (3201 or 5120).</summary>
    Private Shared Function ReadBackup(file As String, errNumber As Integer) As BackupData
        Dim local = MapPath(file)
        If Not System.IO.File.Exists(local) Then
            If errNumber = 5120 Then Throw New TsqlException(5120, "Unable to open the physical file """ & file & """. Operating system error 2: ""2(The system cannot find the file specified.)"".")
            Throw New TsqlException(3201, "Cannot open backup device '" & file & "'. Operating system error 2(The system cannot find the file specified.).")
        End If
        Try
            Using fs As New FileStream(local, FileMode.Open, FileAccess.Read), r As New BinaryReader(New Compression.GZipStream(fs, Compression.CompressionMode.Decompress))
                If r.ReadString() <> BackupMagic Then Throw New InvalidDataException()
                r.ReadInt32()
                Dim d As New BackupData With {.Database = r.ReadString(), .Taken = New DateTime(r.ReadInt64())}
                Dim n = r.ReadInt32()
                For i = 1 To n
                    Dim t As New BackupTable With {.Name = r.ReadString(), .Ddl = r.ReadString()}
                    Dim c = r.ReadInt32()
                    For j = 1 To c
                        t.Columns.Add(r.ReadString())
                    Next
                    While r.ReadByte() = 1
                        Dim row = New Object(c - 1) {}
                        For j = 0 To c - 1
                            row(j) = ReadValue(r)
                        Next
                        t.Rows.Add(row)
                    End While
                    d.Tables.Add(t)
                Next
                Return d
            End Using
        Catch ex As Exception When TypeOf ex Is InvalidDataException OrElse TypeOf ex Is EndOfStreamException OrElse TypeOf ex Is IOException
            If errNumber = 5120 Then Throw New TsqlException(5172, "The header for file '" & file & "' is not a valid database file header.")
            Throw New TsqlException(3241, "The media family on device '" & file & "' is incorrectly formed. SQL Server cannot process this media family.")
        End Try
    End Function

    ''' <summary>Creates the backup's tables with their rows in an (empty) database.</summary>
    Private Sub LoadBackup(name As String, data As BackupData)
        Dim schema = Translator.Q(MariaDbName(name))
        For Each t In data.Tables
            Dim ddl = t.Ddl
            Dim body = ddl.Substring(ddl.IndexOf("("c))
            Run("CREATE TABLE " & schema & "." & Translator.Q(t.Name) & " " & body)
            Dim cols = "(" & String.Join(", ", t.Columns.Select(Function(c) Translator.Q(c))) & ")"
            Dim i = 0
            While i < t.Rows.Count
                Dim tr As New Translator(Me)
                Dim sb As New System.Text.StringBuilder("INSERT INTO " & schema & "." & Translator.Q(t.Name) & " " & cols & " VALUES ")
                Dim bytes = 0L
                Dim first = True
                While i < t.Rows.Count AndAlso bytes < 4000000 AndAlso tr.Params.Count < 20000
                    If Not first Then sb.Append(", ")
                    first = False
                    sb.Append("(").Append(String.Join(", ", t.Rows(i).Select(Function(v) tr.Param(v)))).Append(")")
                    For Each v In t.Rows(i)
                        If TypeOf v Is Byte() Then bytes += DirectCast(v, Byte()).Length * 2 Else If TypeOf v Is String Then bytes += DirectCast(v, String).Length * 4
                    Next
                    i += 1
                End While
                Run(sb.ToString(), tr)
            End While
        Next
        InvalidateMeta()
    End Sub

    Private Sub RestoreDatabase(st As RestoreStatement)
        Dim file = DeviceFile(st.Devices)
        Select Case st.Kind
            Case RestoreStatementKind.FileListOnly, RestoreStatementKind.HeaderOnly, RestoreStatementKind.VerifyOnly
                Dim d = ReadBackup(file, 3201)
                If st.Kind = RestoreStatementKind.VerifyOnly Then Done() : Return
                Dim res As New SqlResult With {.Kind = ResultKind.ResultSet}
                ' FILELISTONLY returns only five columns and two fixed rows whose physical paths
                ' are built from the database name. SQL Server returns many more columns, such as
                ' Size and MaxSize, which describe the real files.
                If st.Kind = RestoreStatementKind.FileListOnly Then
                    res.Columns.Add(MakeColumn("LogicalName", New TType("nvarchar", 128), False))
                    res.Columns.Add(MakeColumn("PhysicalName", New TType("nvarchar", 260), False))
                    res.Columns.Add(MakeColumn("Type", New TType("char", 1), False))
                    res.Columns.Add(MakeColumn("FileGroupName", New TType("nvarchar", 128), True))
                    res.Columns.Add(MakeColumn("FileId", New TType("bigint"), False))
                    res.Rows.Add(New Object() {d.Database, "C:\Data\" & d.Database & ".mdf", "D", "PRIMARY", 1L})
                    res.Rows.Add(New Object() {d.Database & "_log", "C:\Data\" & d.Database & "_log.ldf", "L", DBNull.Value, 2L})
                Else
                    ' HEADERONLY returns seven columns and a single backup set, with the same time
                    ' used for both start and finish. SQL Server's header has many more columns
                    ' and one row for each backup set on the media.
                    res.Columns.Add(MakeColumn("BackupName", New TType("nvarchar", 128), True))
                    res.Columns.Add(MakeColumn("BackupType", New TType("smallint"), False))
                    res.Columns.Add(MakeColumn("DatabaseName", New TType("nvarchar", 128), False))
                    res.Columns.Add(MakeColumn("BackupStartDate", New TType("datetime"), False))
                    res.Columns.Add(MakeColumn("BackupFinishDate", New TType("datetime"), False))
                    res.Columns.Add(MakeColumn("ServerName", New TType("nvarchar", 128), False))
                    res.Columns.Add(MakeColumn("Position", New TType("smallint"), False))
                    res.Rows.Add(New Object() {DBNull.Value, CShort(1), d.Database, d.Taken, d.Taken, Environment.MachineName, CShort(1)})
                End If
                res.RowCount = res.Rows.Count
                results.Add(res)
                Return
            Case RestoreStatementKind.Database
            Case Else
                Throw New TsqlException(50000, "The SQL Server stand-in restores only whole databases.")
        End Select
        Dim name = DbArg(st.DatabaseName)
        Dim data = ReadBackup(file, 3201)
        Dim replace = st.Options IsNot Nothing AndAlso st.Options.Any(Function(o) o.OptionKind = RestoreOptionKind.Replace)
        Dim existing = OriginalDbName(name)
        If existing IsNot Nothing Then
            ' With matching names and no REPLACE, an existing database is still dropped and
            ' rebuilt from the backup.
            If Not replace AndAlso Not existing.Equals(data.Database, StringComparison.OrdinalIgnoreCase) Then
                Throw New TsqlException(3154, "The backup set holds a backup of a database other than the existing '" & existing & "' database.")
            End If
            If existing.Equals(currentDb, StringComparison.OrdinalIgnoreCase) Then
                Throw New TsqlException(3101, "Exclusive access could not be obtained because the database is in use.")
            End If
            Run("DROP DATABASE IF EXISTS " & Translator.Q(MariaDbName(existing)))
            Run("CREATE DATABASE " & Translator.Q(MariaDbName(existing)) & " CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci")
            Dim tr As New Translator(Me)
            Run("UPDATE `standin_meta`.`sys_databases` SET `state` = 0, `state_desc` = 'ONLINE' WHERE `name` = " & tr.Param(existing), tr)
            name = existing
        Else
            NewDatabase(name)
        End If
        InvalidateMeta()
        LoadBackup(name, data)
        Done()
    End Sub
End Class
