Imports System.Data.SqlClient
Imports System.Net
Imports System.Net.Mail

''' <summary>
''' Customers and suppliers (clients table). A client is found by its AccountID, the id of its
''' account in accounts, which Class_center.AddAccounts makes beside it. The lookups return an
''' empty string when no client has the account id or the column is NULL.
''' </summary>
Public Class Class_clients

    ''' <summary>
    ''' Inserts a client for account _AccountID under parent account _ParentID (11000 customers,
    ''' 20000 suppliers). An _id below 1 takes the next free client id. _clientType (1 customer,
    ''' 2 supplier) has no column in clients; the account keeps it as its accType.
    ''' </summary>
    Public Shared Function Save_CLient(ByVal _ParentID As Integer, ByVal _clientType As Integer, ByVal _id As Integer, ByVal _AccountID As Integer, _
                                       ByVal _name As String, ByVal _description As String, ByVal _business As String, ByVal _HasBought As Boolean, _
                                       ByVal _HasSell As Boolean, ByVal _LastVoucherID As Integer, ByVal _phone As String, ByVal _tel As String, _
                                       ByVal _tel2 As String, ByVal _mobile As String, ByVal _mobile2 As String, ByVal _fax As String, _
                                       ByVal _fax2 As String, ByVal _address As String, ByVal _city As String, ByVal _manager As String, _
                                       ByVal _ceo As String, ByVal _country As String, ByVal _DeliveryAddress As String, ByVal _DeliveryEmail As String, _
                                       ByVal _image As Image, ByVal _imageAlbum As Integer, ByVal _trn As String) As Boolean
        ' Each call opens its own connection from Class_center.ActiveDBConnection and closes it
        ' before returning. The id lookup and the insert below share that one connection.
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' An id of 0 or less is taken from the table instead. With clients 1 to 41 present,
            ' max returns 41 and the new client gets 42. On an empty table max returns NULL, so
            ' _id stays 1.
            If _id < 1 Then
                .CommandText = "select max(id) from clients"
                Dim r = .ExecuteScalar()
                _id = 1
                ' r is the boxed result of max(id), and late binding adds 1 to it. ExecuteScalar
                ' returns Nothing when there is no row and DBNull when max has no ids to work on.
                If r IsNot Nothing AndAlso Not IsDBNull(r) Then _id = r + 1
            End If
            .CommandText = "insert into clients ([id], [AccountID], [name], [description], [business], [HasBought], [HasSell], [LastVoucherID], [phone], [tel], [tel2], [mobile], [mobile2], [fax], [fax2], [address], [city], [manager], [ceo], [country], [DeliveryAddress], [DeliveryEmail], [image], [ParentID], [imageAlbum], [trn]) " _
                & "values (@id, @AccountID, @name, @description, @business, @HasBought, @HasSell, @LastVoucherID, @phone, @tel, @tel2, @mobile, @mobile2, @fax, @fax2, @address, @city, @manager, @ceo, @country, @DeliveryAddress, @DeliveryEmail, @image, @ParentID, @imageAlbum, @trn)"
            .Parameters.AddWithValue("@id", _id)
            .Parameters.AddWithValue("@AccountID", _AccountID)
            ' A text argument that is Nothing is stored as "" rather than NULL, so the
            ' AccountID_to_* lookups read such a field back as "".
            .Parameters.AddWithValue("@name", If(_name, ""))
            .Parameters.AddWithValue("@description", If(_description, ""))
            .Parameters.AddWithValue("@business", If(_business, ""))
            .Parameters.AddWithValue("@HasBought", _HasBought)
            .Parameters.AddWithValue("@HasSell", _HasSell)
            .Parameters.AddWithValue("@LastVoucherID", _LastVoucherID)
            .Parameters.AddWithValue("@phone", If(_phone, ""))
            .Parameters.AddWithValue("@tel", If(_tel, ""))
            .Parameters.AddWithValue("@tel2", If(_tel2, ""))
            .Parameters.AddWithValue("@mobile", If(_mobile, ""))
            .Parameters.AddWithValue("@mobile2", If(_mobile2, ""))
            .Parameters.AddWithValue("@fax", If(_fax, ""))
            .Parameters.AddWithValue("@fax2", If(_fax2, ""))
            .Parameters.AddWithValue("@address", If(_address, ""))
            .Parameters.AddWithValue("@city", If(_city, ""))
            .Parameters.AddWithValue("@manager", If(_manager, ""))
            .Parameters.AddWithValue("@ceo", If(_ceo, ""))
            .Parameters.AddWithValue("@country", If(_country, ""))
            .Parameters.AddWithValue("@DeliveryAddress", If(_DeliveryAddress, ""))
            .Parameters.AddWithValue("@DeliveryEmail", If(_DeliveryEmail, ""))
            ' A missing image is stored as NULL. Otherwise ImageConverter turns the Image into its
            ' encoded bytes for the image column.
            If _image Is Nothing Then
                .Parameters.Add("@image", SqlDbType.Image).Value = DBNull.Value
            Else
                Dim myConverter22 As New ImageConverter
                .Parameters.Add("@image", SqlDbType.Image).Value = myConverter22.ConvertTo(_image, GetType(Byte()))
            End If
            .Parameters.AddWithValue("@ParentID", _ParentID)
            .Parameters.AddWithValue("@imageAlbum", _imageAlbum)
            .Parameters.AddWithValue("@trn", If(_trn, ""))
            ' True when the insert wrote a row. A failing insert, such as an id already in use
            ' under a unique key, raises an exception out of this method rather than returning
            ' False.
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>Rewrites the telephone, address and delivery address of the client of _AccountID.</summary>
    Public Shared Function Update_Client_tel_mobile(ByVal _AccountID As Integer, ByVal _tel As String, ByVal _address As String, ByVal _DeliveryAddress As String) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' Every client row with this AccountID is rewritten. The result is False only when no
            ' row matches.
            .CommandText = "update clients set tel = @tel, address = @address, DeliveryAddress = @DeliveryAddress where AccountID = @AccountID"
            ' Nothing becomes "", so passing Nothing for a field clears it rather than leaving its
            ' old value.
            .Parameters.AddWithValue("@tel", If(_tel, ""))
            .Parameters.AddWithValue("@address", If(_address, ""))
            .Parameters.AddWithValue("@DeliveryAddress", If(_DeliveryAddress, ""))
            .Parameters.AddWithValue("@AccountID", _AccountID)
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>One text column of the client of _AccountID; _column is one of the fixed names below.</summary>
    Private Shared Function AccountID_to_column(ByVal _AccountID As Integer, ByVal _column As String) As String
        Dim _command As New SqlCommand
        Dim _value As String = ""
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            ' A column name cannot be a SQL parameter, so _column is written into the command text
            ' inside brackets. The account id stays a parameter.
            .CommandText = "select [" & _column & "] from clients where AccountID = @AccountID"
            .Parameters.AddWithValue("@AccountID", _AccountID)
            ' ExecuteScalar returns the first column of the first row only. If several clients
            ' share the account id, the value comes from just one of them.
            Dim r = .ExecuteScalar()
            ' The value is trimmed, so a field of only spaces comes back as "", the same as NULL
            ' or no matching client.
            If r IsNot Nothing AndAlso Not IsDBNull(r) Then _value = r.ToString.Trim
        End With
        _conn22.Close()
        Return _value
    End Function

    Public Shared Function AccountID_to_name(ByVal _AccountID As Integer) As String
        Return AccountID_to_column(_AccountID, "name")
    End Function

    Public Shared Function AccountID_to_address(ByVal _AccountID As Integer) As String
        Return AccountID_to_column(_AccountID, "address")
    End Function

    Public Shared Function AccountID_to_DeliveryAddress(ByVal _AccountID As Integer) As String
        Return AccountID_to_column(_AccountID, "DeliveryAddress")
    End Function

    Public Shared Function AccountID_to_tel(ByVal _AccountID As Integer) As String
        Return AccountID_to_column(_AccountID, "tel")
    End Function

    ''' <summary>The phone column, or the telephone (tel) the invoice forms save when phone is empty.</summary>
    Public Shared Function AccountID_to_phone_(ByVal _AccountID As Integer) As String
        ' The phone lookup is trimmed like the others. Example: phone "" and tel "12 34" gives "12
        ' 34", and phone NULL falls through to tel in the same way.
        Dim _phone As String = AccountID_to_column(_AccountID, "phone")
        If _phone.Length = 0 Then _phone = AccountID_to_tel(_AccountID)
        Return _phone
    End Function

    Public Shared Function AccountID_to_mobile(ByVal _AccountID As Integer) As String
        Return AccountID_to_column(_AccountID, "mobile")
    End Function

    ''' <summary>
    ''' Sends a mail through the SMTP server of the active profile (profiles.smtp, port, ssl, and
    ''' emailid/password as the login). An empty _from sends from emailid. True when the server
    ''' took the mail, False on any failure (no active profile, no server, refused login...).
    ''' </summary>
    Public Shared Function sendEmail(ByVal _subject As String, ByVal _body As String, ByVal _from As String, ByVal _to As String) As Boolean
        ' Any exception is caught below and turned into False. This covers the profile query,
        ' parsing the port, building the addresses and the SMTP send.
        Try
            Dim _smtp, _emailid, _password, _port As String
            Dim _ssl As Boolean = False
            Dim _command As New SqlCommand
            Dim _conn22 As New SqlConnection()
            _conn22.ConnectionString = Class_center.ActiveDBConnection()
            _conn22.Open()
            With _command
                .Connection = _conn22
                .CommandType = CommandType.Text
                ' Only the first row read is used if more than one profile has isActive = 1.
                .CommandText = "select smtp, port, ssl, emailid, password from profiles where isActive = 1"
                Dim _reader As SqlDataReader = .ExecuteReader()
                ' With no active profile, the reader and connection are closed and False is
                ' returned before any mail is built.
                If Not _reader.Read() Then
                    _reader.Close()
                    _conn22.Close()
                    Return False
                End If
                _smtp = If(IsDBNull(_reader("smtp")), "", _reader("smtp").ToString.Trim)
                _port = If(IsDBNull(_reader("port")), "", _reader("port").ToString.Trim)
                ' ssl is assigned through late binding from the column value. A NULL ssl leaves
                ' SSL off.
                If Not IsDBNull(_reader("ssl")) Then _ssl = _reader("ssl")
                _emailid = If(IsDBNull(_reader("emailid")), "", _reader("emailid").ToString.Trim)
                ' The password is not trimmed, unlike the other fields, so its spaces are kept for
                ' the login.
                _password = If(IsDBNull(_reader("password")), "", _reader("password").ToString)
                _reader.Close()
            End With
            _conn22.Close()

            ' A _from of Nothing, "" or only spaces falls back to the profile's emailid.
            If If(_from, "").Trim.Length = 0 Then _from = _emailid
            ' MailMessage throws on an empty or malformed address, and _to being Nothing throws on
            ' Trim. Either ends in the Catch with False, for example when there is no _from and
            ' emailid is empty.
            Dim _mail As New MailMessage(_from.Trim, _to.Trim, If(_subject, ""), If(_body, ""))
            ' Integer.Parse throws on an empty or non-numeric port. A NULL port is read as "", so
            ' a profile without a port always makes this method return False.
            Dim _client As New SmtpClient(_smtp, Integer.Parse(_port))
            _client.EnableSsl = _ssl
            ' The login always uses the profile's emailid and password, even when the mail is sent
            ' from another _from.
            _client.Credentials = New NetworkCredential(_emailid, _password)
            ' Send runs synchronously: it returns once the server has taken the mail, or throws.
            _client.Send(_mail)
            _mail.Dispose()
            Return True
        Catch ex As Exception
            ' The exception itself is dropped, so a caller cannot tell which step failed.
            Return False
        End Try
    End Function
End Class
