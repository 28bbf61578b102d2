Imports System.Data.SqlClient

''' <summary>
''' The users of the active company (table users of Class_initial_accounts.TabelSql) and the user
''' logged in now. Talvovio_userid 0 means nobody has logged in (no users exist), which the callers
''' treat as the administrator.
''' </summary>
Public Class Class_users
    ''' <summary>
    ''' Shared across the program; only a successful LoginUser changes it, and a failed login leaves
    ''' the previous id and name as they were.
    ''' </summary>
    Public Shared Talvovio_userid As Integer = 0
    Public Shared Talvovio_userName As String = ""

    Public Shared Function HasUsers() As Boolean
        ' Every method here opens its own connection on ActiveDBConnection, so it always works
        ' against the company that is active at the moment of the call.
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Open()
        Dim _command As New SqlCommand("select count(*) from users", _conn22)
        ' The users table holds at least one row exactly when the count is above zero.
        Dim k As Boolean = CInt(_command.ExecuteScalar()) > 0
        _conn22.Close()
        Return k
    End Function

    ''' <summary>Checks name and password against users; on success the user becomes the logged-in one.</summary>
    Public Shared Function LoginUser(ByVal _name As String, ByVal _password As String) As Boolean
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Open()
        Dim _command As New SqlCommand("select id, name from users where name = @_name and password = @_password", _conn22)
        ' Only the name is trimmed. The password must match exactly as it was stored.
        _command.Parameters.AddWithValue("@_name", _name.Trim)
        _command.Parameters.AddWithValue("@_password", _password)
        Dim _reader As SqlDataReader = _command.ExecuteReader()
        ' Only the first matching row is read. If two users share a name and password, the first
        ' row the server returns becomes the logged-in user.
        Dim k As Boolean = _reader.Read()
        If k Then
            Talvovio_userid = _reader.Item("id")
            Talvovio_userName = _reader.Item("name").ToString.Trim
        End If
        _conn22.Close()
        Return k
    End Function

    Public Shared Function checkAdminofUser(ByVal _id As Integer) As Boolean
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Open()
        Dim _command As New SqlCommand("select admin from users where id = @_id", _conn22)
        _command.Parameters.AddWithValue("@_id", _id)
        Dim r = _command.ExecuteScalar()
        _conn22.Close()
        ' An unknown id gives Nothing and a NULL admin column gives DBNull. Both count as not an
        ' admin instead of failing in CBool.
        Return r IsNot Nothing AndAlso Not IsDBNull(r) AndAlso CBool(r)
    End Function

    Public Shared Function AddUser(ByVal _id As Integer, ByVal _password As String, ByVal _name As String, ByVal _email As String, ByVal _branchID As Integer, ByVal _admin As Boolean) As Boolean
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Open()
        Dim _command As New SqlCommand("insert into users (id, password, name, email, branchID, admin) values (@_id, @_password, @_name, @_email, @_branchID, @_admin)", _conn22)
        With _command.Parameters
            .AddWithValue("@_id", _id)
            .AddWithValue("@_password", _password)
            .AddWithValue("@_name", _name)
            ' A Nothing email is stored as an empty string. The password and name are stored
            ' exactly as passed.
            .AddWithValue("@_email", If(_email, ""))
            .AddWithValue("@_branchID", _branchID)
            .AddWithValue("@_admin", _admin)
        End With
        ' ExecuteNonQuery reports one affected row for a successful insert, so the result is True.
        Dim k As Boolean = _command.ExecuteNonQuery() <> 0
        _conn22.Close()
        Return k
    End Function

    Public Shared Function DeleUser(ByVal _id As Integer) As Boolean
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Open()
        Dim _command As New SqlCommand("delete from users where id = @_id", _conn22)
        _command.Parameters.AddWithValue("@_id", _id)
        ' This is False when no user had this id, for example when that user was already deleted.
        Dim k As Boolean = _command.ExecuteNonQuery() <> 0
        _conn22.Close()
        Return k
    End Function

    Public Shared Function LastIDforNewUser() As String
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Open()
        ' An empty table gives 0 + 1 = 1, and a highest id of 7 gives 8. The result comes back as
        ' text, so callers convert it before passing it to AddUser.
        Dim _command As New SqlCommand("select isnull(max(id), 0) + 1 from users", _conn22)
        Dim k As String = _command.ExecuteScalar().ToString
        _conn22.Close()
        Return k
    End Function

    Public Shared Function BranchID2Name(ByVal _id As Integer) As String
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Open()
        Dim _command As New SqlCommand("select branchName from branch where id = @_id", _conn22)
        _command.Parameters.AddWithValue("@_id", _id)
        Dim r = _command.ExecuteScalar()
        _conn22.Close()
        ' An unknown branch id or a NULL branchName both give an empty string.
        If r Is Nothing OrElse IsDBNull(r) Then Return ""
        Return r.ToString.Trim
    End Function
End Class
