Imports System.Data.SqlClient

Partial Public Class Class_center
    ' The data server, its authentication part and the base database, set by Form_Start from the settings.
    Public Shared mmsrv As String = ""
    Public Shared tahesh As String = ""
    Public Shared Basedibi As String = "iti_books"
    Private Shared _activeDataBase As String = Nothing

    Public Shared Function baseServerDBConnection() As String
        Return "Data Source=" & mmsrv & ";Initial Catalog=" & Basedibi & tahesh
    End Function

    Public Shared Function ActiveDBConnection() As String
        Return "Data Source=" & mmsrv & ";Initial Catalog=" & ActiveDataBase() & tahesh
    End Function

    ''' <summary>The master catalog of the data server, for the database-level commands.</summary>
    Public Shared Function masterDBConnection() As String
        Return "Data Source=" & mmsrv & ";Initial Catalog=master" & tahesh
    End Function

    ''' <summary>The dbname of the book marked active in the base database's books table, or "none".</summary>
    Public Shared Function ActiveDataBase() As String
        If _activeDataBase Is Nothing Then
            _activeDataBase = "none"
            Try
                Using _conn As New SqlConnection(baseServerDBConnection())
                    _conn.Open()
                    Using _command As New SqlCommand("select top 1 dbname from books where active = 1 order by id", _conn)
                        Dim r = _command.ExecuteScalar()
                        If r IsNot Nothing AndAlso Not IsDBNull(r) Then _activeDataBase = r.ToString.Trim
                    End Using
                End Using
            Catch ex As Exception
                _activeDataBase = Nothing
                Return "none"
            End Try
        End If
        Return _activeDataBase
    End Function

    ''' <summary>Forgets the cached active book, so the next ActiveDataBase reads the books table again.</summary>
    Public Shared Sub ResetActiveDataBase()
        _activeDataBase = Nothing
    End Sub

    ''' <summary>A database name as one bracketed identifier ("]" doubled), for the commands that take no parameter for it.</summary>
    Shared Function quotedDB(ByVal _dbname As String) As String
        Return "[" & _dbname.Replace("]", "]]") & "]"
    End Function

    ''' <summary>Runs one statement on its own connection; exceptions go to the caller.</summary>
    Shared Function execOnDB(ByVal _connection As String, ByVal _sql As String, ByVal ParamArray _parameters() As SqlParameter) As Integer
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = _connection
        _conn22.Open()
        Try
            Dim _command As New SqlCommand(_sql, _conn22)
            _command.Parameters.AddRange(_parameters)
            Return _command.ExecuteNonQuery()
        Finally
            _conn22.Close()
        End Try
    End Function

    ''' <summary>Runs one query on its own connection and returns its first value.</summary>
    Shared Function scalarOnDB(ByVal _connection As String, ByVal _sql As String, ByVal ParamArray _parameters() As SqlParameter) As Object
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = _connection
        _conn22.Open()
        Try
            Dim _command As New SqlCommand(_sql, _conn22)
            _command.Parameters.AddRange(_parameters)
            Return _command.ExecuteScalar()
        Finally
            _conn22.Close()
        End Try
    End Function

    ''' <summary>Waits the given seconds while the forms keep painting.</summary>
    Public Shared Sub wait(ByVal _seconds As Integer)
        Dim _end As Date = Now.AddSeconds(_seconds)
        While Now < _end
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>True when the data server of the settings accepts a connection; otherwise says why.</summary>
    Public Shared Function TESTCONNECTION() As Boolean
        Try
            scalarOnDB(masterDBConnection(), "select 1")
            Return True
        Catch ex As Exception
            MsgBox("Data server " & mmsrv & " is not available:" & Chr(13) & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>True when the data server answers as an SQL Server (it reports its version).</summary>
    Public Shared Function CheckLocalDBInstalled() As Boolean
        Try
            Using _conn22 As New SqlConnection(masterDBConnection())
                _conn22.Open()
                Return _conn22.ServerVersion <> ""
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Shared Function CheckDB_Exists(ByVal _dbname As String) As Boolean
        Return CInt(scalarOnDB(masterDBConnection(), "select count(*) from sys.databases where name = @_dbname", New SqlParameter("@_dbname", _dbname))) > 0
    End Function

    ''' <summary>True when the base database (Basedibi) exists on the data server.</summary>
    Public Shared Function CheckDBBooksExists() As Boolean
        Return CheckDB_Exists(Basedibi)
    End Function

    Public Shared Function AnyBooksExist() As Boolean
        Return CInt(scalarOnDB(baseServerDBConnection(), "select count(*) from books")) > 0
    End Function

    Public Shared Function createBaseDB() As Boolean
        Try
            execOnDB(masterDBConnection(), "CREATE DATABASE " & quotedDB(Basedibi))
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>Creates the books table of the base database: one row per company database.</summary>
    Public Shared Function AddTablesToBase() As Boolean
        Try
            execOnDB(baseServerDBConnection(), "CREATE TABLE [books](" &
                  "  [id] [int] Not NULL," &
                  "  [title] [nvarchar](250) NULL," &
                  "  [description] [nvarchar](550) NULL," &
                  "  [active] [bit] NULL," &
                  "  [created] [datetime] NULL," &
                  "  [dbname] [nvarchar](250) NULL" &
                  ")")
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Public Shared Function LastIDforBooks() As String
        Return scalarOnDB(baseServerDBConnection(), "select isnull(max(id), 0) + 1 from books").ToString
    End Function

    Public Shared Function LastNameforBooks() As String
        Return "Iti_bk_" & LastIDforBooks()
    End Function

    ''' <summary>Marks the book with this id as the only active one.</summary>
    Public Shared Function ActivateBook(ByVal _id As Integer) As Boolean
        execOnDB(baseServerDBConnection(), "update books set active = 0 where id <> @_id", New SqlParameter("@_id", _id))
        Dim k As Boolean = execOnDB(baseServerDBConnection(), "update books set active = 1 where id = @_id", New SqlParameter("@_id", _id)) > 0
        ResetActiveDataBase()
        Return k
    End Function

    ''' <summary>Renames a book (Form_selectBook, "Edit Companies").</summary>
    Public Shared Function UpdateBook(ByVal _id As Integer, ByVal _title As String, ByVal _description As String) As Boolean
        Return execOnDB(baseServerDBConnection(), "update books set title = @_title, description = @_description where id = @_id",
                     New SqlParameter("@_title", _title), New SqlParameter("@_description", _description), New SqlParameter("@_id", _id)) > 0
    End Function

    ''' <summary>Adds a row to books for an existing database and makes it the active book.</summary>
    Shared Sub AddBook(ByVal _id As Integer, ByVal _title As String, ByVal _description As String, ByVal _dbname As String)
        execOnDB(baseServerDBConnection(), "insert into books (id, title, description, active, created, dbname) values (@_id, @_title, @_description, 0, @_created, @_dbname)",
              New SqlParameter("@_id", _id), New SqlParameter("@_title", _title), New SqlParameter("@_description", _description),
              New SqlParameter("@_created", Now), New SqlParameter("@_dbname", _dbname))
        ActivateBook(_id)
    End Sub

    ''' <summary>
    ''' Creates the company database, records it in books as the active book and gives it its profile
    ''' (table profiles first); addTables then adds the other tables and the initial rows.
    ''' </summary>
    Public Shared Function createBook(ByVal _id As Integer, ByVal _dbname As String, ByVal _business As String, ByVal _tel As String, ByVal _fax As String,
                                      ByVal _ecoNo As String, ByVal _taxNo As String, ByVal _address As String, ByVal _city As String) As Boolean
        Try
            execOnDB(masterDBConnection(), "CREATE DATABASE " & quotedDB(_dbname))
            AddBook(_id, _business, _address, _dbname)
            AddOneTable(26)
            execOnDB(ActiveDBConnection(), "insert into profiles (profileID, isActive, Business, tel, fax, ecoNo, TaxNo, OfficeAddress, city) values (1, 1, @_business, @_tel, @_fax, @_ecoNo, @_taxNo, @_address, @_city)",
                  New SqlParameter("@_business", _business), New SqlParameter("@_tel", _tel), New SqlParameter("@_fax", _fax),
                  New SqlParameter("@_ecoNo", _ecoNo), New SqlParameter("@_taxNo", _taxNo), New SqlParameter("@_address", _address),
                  New SqlParameter("@_city", _city))
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>Creates every table of Class_initial_accounts.TabelSql that the active database lacks, then its initial accounts, currencies and languages, and brings the tables up to date.</summary>
    Public Shared Function addTables() As Boolean
        For n As Integer = 1 To 58
            AddOneTable(n)
        Next
        Try
            execOnDB(ActiveDBConnection(), Class_initial_accounts.addInitialAccounts())
            execOnDB(ActiveDBConnection(), Class_initial_accounts.addInitialCurrency())
            Class_initial_accounts.AddInitiallanguage()
            ' A new book takes the upgraded table structure at once; Form_Start runs Update_tables only on LocalDB.
            Class_alters.Update_tables()
            Class_alters.Update_tables01()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>Creates table number n of TabelSql in the active database; False when it exists already or fails.</summary>
    Public Shared Function AddOneTable(ByVal n As Integer) As Boolean
        Try
            execOnDB(ActiveDBConnection(), Class_initial_accounts.TabelSql(n))
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>Notes in the active profile when the tables were last brought up to date.</summary>
    Public Shared Sub SetlastUpdatedTables()
        execOnDB(ActiveDBConnection(), "update profiles set lupda = @_lupda where isActive = 1", New SqlParameter("@_lupda", Now.ToString("yyyy-MM-dd HH:mm")))
    End Sub

    ''' <summary>
    ''' Backs up the active database next to the chosen file name (or into the chosen folder). The
    ''' file name carries "iGreen__s_&lt;db&gt;__e_", which Form_restore reads back.
    ''' </summary>
    Public Shared Function ActiveDataBase_backup_file(ByVal _path As String) As Boolean
        Dim _file As String = "iGreen__s_" & ActiveDataBase() & "__e_" & Now.ToString("yyyyMMdd_HHmmss") & ".bak"
        Try
            If IO.Directory.Exists(_path) Then
                _file = IO.Path.Combine(_path, _file)
            Else
                _file = IO.Path.Combine(IO.Path.GetDirectoryName(_path), IO.Path.GetFileNameWithoutExtension(_path) & "_" & _file)
            End If
            execOnDB(masterDBConnection(), "BACKUP DATABASE @_dbname TO DISK = @_file", New SqlParameter("@_dbname", ActiveDataBase()), New SqlParameter("@_file", _file))
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>Attaches a data file (and its log file) as database _dbname and makes it the active book.</summary>
    Public Shared Function attachDB(ByVal _title As String, ByVal _dbname As String, ByVal _mdf As String, ByVal _ldf As String) As Boolean
        Try
            ' CREATE DATABASE takes no parameters: the file names go in as quoted literals.
            execOnDB(masterDBConnection(), "CREATE DATABASE " & quotedDB(_dbname) &
                  " ON (FILENAME = N'" & _mdf.Replace("'", "''") & "'), (FILENAME = N'" & _ldf.Replace("'", "''") & "') FOR ATTACH")
            AddBook(CInt(LastIDforBooks()), _title, "", _dbname)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>Makes the language with this text the active one; False when no language has it.</summary>
    Public Shared Function SelLanguages(ByVal _text As String) As Boolean
        If CInt(scalarOnDB(ActiveDBConnection(), "select count(*) from langs where text = @_text", New SqlParameter("@_text", _text))) = 0 Then Return False
        execOnDB(ActiveDBConnection(), "update langs set isActive = 0 where text <> @_text", New SqlParameter("@_text", _text))
        execOnDB(ActiveDBConnection(), "update langs set isActive = 1 where text = @_text", New SqlParameter("@_text", _text))
        Return True
    End Function

    ''' <summary>
    ''' Shows form_Payam with a message. Kind 1 closes it again after n seconds; kind 2 leaves it open
    ''' (after n seconds) until the caller closes it through Application.OpenForms("form_Payam").
    ''' </summary>
    Public Shared Sub showpayam(ByVal _kind As Integer, ByVal _text As String, ByVal _n As Integer)
        form_Payam.Label1.Text = _text
        form_Payam.Show()
        form_Payam.Refresh()
        wait(_n)
        If _kind = 1 Then form_Payam.Close()
    End Sub
End Class
