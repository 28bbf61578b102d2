' Reads and writes the settings of the profiles row flagged isActive = 1, and adds, replaces and
' deletes rows of the images table in SQL Server. Two helpers at the end draw a form's controls
' onto a Graphics and escape text for a DataView LIKE filter. Each data method builds its own
' SqlConnection from ActiveDBConnection(), runs one SqlCommand and closes the connection in a
' Finally block. So no connection or command is shared between calls, and the methods can be
' called in any order. A writer returns True when ExecuteNonQuery reports at least one affected
' row; False means no row matched the WHERE clause. Images become byte arrays through
' ImageConverter before they are bound as SqlDbType.Image parameters.
Imports System.Data.SqlClient
Imports System
Imports System.Drawing.Printing
Imports System.Management

Imports System.Security.Cryptography

Partial Public Class Class_center
    ''' <summary>
    ''' Stores the watermark picture in watermark01 of every profiles row with isActive = 1. A
    ''' Nothing image is saved as a zero-length byte array rather than NULL, so a reader gets an
    ''' empty value back, not DBNull.
    ''' </summary>
    Public Shared Function Save_watermark_image_To_active(ByVal _watermarkImage As Image) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        ' Close on a connection that was never opened does nothing. Open then uses the connection
        ' string set just above, and any failure there is thrown before the Try, so the Finally
        ' has nothing to close.
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            Dim myConverter22 As New ImageConverter
            Dim _w() As Byte = If(_watermarkImage Is Nothing, New Byte() {}, DirectCast(myConverter22.ConvertTo(_watermarkImage, GetType(Byte())), Byte()))

            ' Size 0 leaves the length to the provider, which takes it from the byte array.
            ' "watermark01" is only the parameter's SourceColumn; the UPDATE text below decides
            ' which column is written.
            .Parameters.Add(New SqlParameter("@_watermarkImage", SqlDbType.Image, 0, ParameterDirection.Input, 0, 0, "watermark01", DataRowVersion.Current, False, _w, "", "", ""))
            _commandtext = "update profiles  set watermark01= @_watermarkImage where isActive = 1"
            .CommandText = _commandtext
            ' ExecuteNonQuery returns the count of updated rows. For example, two active rows give
            ' 2 and True, and no active row gives 0 and False without an exception.
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function
    ''' <summary>
    ''' Inserts one images row. The integers id, sortno, voucherID and vtype are spliced into the
    ''' SQL text through ToString. Both pictures, the title and the description travel as
    ''' parameters. The pictures are converted with no Nothing check, unlike the profile image
    ''' savers in this class.
    ''' </summary>
    Public Shared Function Save_image_To_images(ByVal _id As Integer, _
                                          ByVal _sortno As Integer, _
                                             ByVal _Image As Image, _
                                                  ByVal _voucherID As Integer, _
                                                     ByVal _title As String, _
                                             ByVal _description As String, _
                                              ByVal _thumb As Image, _
                                               ByVal _vtype As Integer) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            Dim myConverter22 As New ImageConverter
            Dim _w() As Byte = DirectCast(myConverter22.ConvertTo(_Image, GetType(Byte())), Byte())

            .Parameters.Add(New SqlParameter("@_image", SqlDbType.Image, 0, ParameterDirection.Input, 0, 0, "image", DataRowVersion.Current, False, _w, "", "", ""))
            Dim _ww() As Byte = DirectCast(myConverter22.ConvertTo(_thumb, GetType(Byte())), Byte())
            .Parameters.Add(New SqlParameter("@_thumbimage", SqlDbType.Image, 0, ParameterDirection.Input, 0, 0, "tumbimage", DataRowVersion.Current, False, _ww, "", "", ""))
            ' Nothing strings become "" because a parameter whose value is Nothing is not sent to
            ' the server, and the INSERT would then fail for a missing parameter.
            .Parameters.AddWithValue("@_title", If(_title, ""))
            .Parameters.AddWithValue("@_description", If(_description, ""))
            ' Example: _id 7, _sortno 2, _voucherID 15, _vtype 1 give "insert into images(...)
            ' values(7, 2,15, @_image,@_title,@_description,@_thumbimage,1)". The values line up
            ' with the column list in order, so @_thumbimage lands in tumbimage.
            _commandtext = "insert into images([id],[sortno],[voucherID],[image],[title],[description],[tumbimage],[vtype]) values(" _
                & _id.ToString & ", " _
                         & _sortno.ToString & "," _
                         & _voucherID.ToString & ", @_image," _
                         & "@_title," _
                          & "@_description,@_thumbimage," _
                         & _vtype.ToString & ")"
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function

    ''' <summary>
    ''' Deletes every images row whose id equals _id. It returns True if at least one row went and
    ''' False if none had that id.
    ''' </summary>
    Public Shared Function Delete_imageID_From_images(ByVal _id As Integer) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            _commandtext = "delete images where id =" & _id.ToString()
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function
    ''' <summary>
    ''' Replaces only the image column of each images row with the given id. Every other column
    ''' keeps its stored value, because the statement below names no other column.
    ''' </summary>
    Public Shared Function update_image_To_images(ByVal _id As Integer, _
                                                ByVal _sortno As Integer, _
                                             ByVal _Image As Image, _
                                                  ByVal _voucherID As Integer, _
                                                      ByVal _title As String, _
                                            ByVal _description As String, _
                                            ByVal _thumb As Image, _
                                               ByVal _vtype As Integer) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            Dim myConverter22 As New ImageConverter
            Dim _w() As Byte = DirectCast(myConverter22.ConvertTo(_Image, GetType(Byte())), Byte())

            .Parameters.Add(New SqlParameter("@_image", SqlDbType.Image, 0, ParameterDirection.Input, 0, 0, "image", DataRowVersion.Current, False, _w, "", "", ""))
            Dim _ww() As Byte = DirectCast(myConverter22.ConvertTo(_thumb, GetType(Byte())), Byte())
            .Parameters.Add(New SqlParameter("@_thumbimage", SqlDbType.Image, 0, ParameterDirection.Input, 0, 0, "tumbimage", DataRowVersion.Current, False, _ww, "", "", ""))
            ' Example: _id 12 gives "update images set image = @_image where id =12".
            _commandtext = "update images set image = @_image where id =" & _id.ToString()
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function

    ''' <summary>
    ''' Same flow as the watermark saver, but the target is Print_invoice_footer of the active
    ''' profile. A Nothing picture again becomes an empty byte array.
    ''' </summary>
    Public Shared Function Save_invoice_footer_image_To_active(ByVal _logoImage As Image) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            Dim myConverter22 As New ImageConverter
            Dim _w() As Byte = If(_logoImage Is Nothing, New Byte() {}, DirectCast(myConverter22.ConvertTo(_logoImage, GetType(Byte())), Byte()))

            .Parameters.Add(New SqlParameter("@_logoimage", SqlDbType.Image, 0, ParameterDirection.Input, 0, 0, "Print_invoice_footer", DataRowVersion.Current, False, _w, "", "", ""))
            _commandtext = "update profiles  set Print_invoice_footer= @_logoimage where isActive = 1"
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function

    ''' <summary>
    ''' Overwrites ten text columns of every active profile row in one statement. Parameter and
    ''' column names differ in places: _Name goes to Business and _address goes to OfficeAddress.
    ''' Each Nothing argument is stored as "".
    ''' </summary>
    Public Shared Function Save_Profile_To_active(ByVal _Name As String, _
                                                 ByVal _city As String, _
                                                      ByVal _country As String, _
                                                          ByVal _tel As String, _
                                                              ByVal _fax As String, _
                                                           ByVal _address As String, _
                                                           ByVal _email As String, _
                                                           ByVal _website As String, _
                                                           ByVal _pobox As String, _
                                                            ByVal _about As String) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text

            .Parameters.AddWithValue("@_Name", If(_Name, ""))
            .Parameters.AddWithValue("@_city", If(_city, ""))
            .Parameters.AddWithValue("@_country", If(_country, ""))
            .Parameters.AddWithValue("@_tel", If(_tel, ""))
            .Parameters.AddWithValue("@_fax", If(_fax, ""))
            .Parameters.AddWithValue("@_address", If(_address, ""))
            .Parameters.AddWithValue("@_email", If(_email, ""))
            .Parameters.AddWithValue("@_website", If(_website, ""))
            .Parameters.AddWithValue("@_pobox", If(_pobox, ""))
            .Parameters.AddWithValue("@_about", If(_about, ""))

            ' Each SET pair uses a named parameter added above. SqlClient matches parameters by
            ' name, so the order of the Add calls does not have to follow the order of the columns
            ' here.
            _commandtext = "update profiles  set Business= @_Name, " _
                 & "city= @_city, " _
             & "country= @_country, " _
             & " tel=@_tel, " _
             & "  fax=@_fax, " _
             & "  OfficeAddress= @_address," _
              & " email=@_email," _
               & " website=@_website," _
             & "pobox=@_pobox," _
             & "about= @_about " _
             & " where isActive = 1"
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function


    ''' <summary>
    ''' Stores the VAT number as text in vatno. Nothing is stored as "".
    ''' </summary>
    Public Shared Function Save_VATNO_To_ActiveProfile(ByVal _vatno As String) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text

            .Parameters.AddWithValue("@_vatno", If(_vatno, ""))
            _commandtext = "update profiles  set vatno =@_vatno  where isActive = 1"
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function

    ''' <summary>
    ''' Writes invoice_footer_ar, while Save_InvoiceFooter_To_ActiveProfile below writes
    ''' invoice_footer. Both use the same parameter name and the same single-row pattern.
    ''' </summary>
    Public Shared Function Save_InvoiceFooter_ar_To_ActiveProfile(ByVal _FooterText As String) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text

            .Parameters.AddWithValue("@_FooterText", If(_FooterText, ""))
            _commandtext = "update profiles  set invoice_footer_ar = @_FooterText  where isActive = 1"
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function

    Public Shared Function Save_InvoiceFooter_To_ActiveProfile(ByVal _FooterText As String) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text

            .Parameters.AddWithValue("@_FooterText", If(_FooterText, ""))
            _commandtext = "update profiles  set invoice_footer=@_FooterText  where isActive = 1"
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function

    ''' <summary>
    ''' Sets the six wr_in_footer_* and wr_out_footer_* columns together. The *_FooterText arguments
    ''' go to the wr_in_ columns and the *_FooterOut arguments to the wr_out_ columns. The arguments
    ''' come in fa, en, ar order but are bound ar, en, fa; binding is by name, so the two orders do
    ''' not conflict.
    ''' </summary>
    Public Shared Function Save_Wr_Footer_To_ActiveProfile(ByVal _fa_FooterText As String, _
                                                           ByVal _en_FooterText As String, _
                                                            ByVal _ar_FooterText As String, _
                                                           ByVal _fa_FooterOut As String, _
                                                           ByVal _en_FooterOut As String, _
                                                            ByVal _ar_FooterOut As String) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text

            .Parameters.AddWithValue("@_ar_FooterText", If(_ar_FooterText, ""))
            .Parameters.AddWithValue("@_en_FooterText", If(_en_FooterText, ""))
            .Parameters.AddWithValue("@_fa_FooterText", If(_fa_FooterText, ""))
            .Parameters.AddWithValue("@_ar_FooterOut", If(_ar_FooterOut, ""))
            .Parameters.AddWithValue("@_en_FooterOut", If(_en_FooterOut, ""))
            .Parameters.AddWithValue("@_fa_FooterOut", If(_fa_FooterOut, ""))

            _commandtext = "update profiles  set " _
                & " [wr_in_footer_ar]=@_ar_FooterText, " _
                & " [wr_in_footer_en]=@_en_FooterText, " _
                 & " [wr_in_footer_fa]=@_fa_FooterText," _
                   & "[wr_out_footer_ar]=@_ar_FooterOut, " _
                & " [wr_out_footer_en]=@_en_FooterOut, " _
                 & " [wr_out_footer_fa]=@_fa_FooterOut  where isActive = 1"
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function

    ''' <summary>
    ''' Writes quotation_footer; the _ar variant below writes quotation_footer_ar. Nothing is stored
    ''' as "".
    ''' </summary>
    Public Shared Function Save_Quotation_Footer_To_ActiveProfile(ByVal _FooterText As String) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text

            .Parameters.AddWithValue("@_FooterText", If(_FooterText, ""))
            _commandtext = "update profiles  set quotation_footer=@_FooterText  where isActive = 1"
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function

    Public Shared Function Save_Quotation_Footer_ar_To_ActiveProfile(ByVal _FooterText As String) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text

            .Parameters.AddWithValue("@_FooterText", If(_FooterText, ""))
            _commandtext = "update profiles  set quotation_footer_ar = @_FooterText  where isActive = 1"
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function

    ''' <summary>
    ''' Turns the five flags into 0 or 1 and writes them to pyear, syear, pimei, simei and activepc
    ''' of the active profile. brcodrowfoc is not touched here; read_options_of_ActiveProfile reads
    ''' it back and Save_SalesTax_To_ActiveProfile1 writes it.
    ''' </summary>
    Public Shared Function Save_options_To_ActiveProfile(ByVal _simei As Boolean, ByVal _pimei As Boolean, ByVal _pyear As Boolean, ByVal _syear As Boolean, ByVal _activepriceCode As Boolean) As Boolean
        Dim _pycode As Integer
        Dim _sycode As Integer
        Dim _pimeicode As Integer
        Dim _simeicode As Integer
        Dim _activepc As Integer
        If _activepriceCode Then
            _activepc = 1
        Else
            _activepc = 0
        End If
        If _simei Then
            _simeicode = 1
        Else
            _simeicode = 0
        End If
        If _pimei Then
            _pimeicode = 1
        Else
            _pimeicode = 0
        End If
        If _pyear Then
            _pycode = 1
        Else
            _pycode = 0
        End If
        If _syear Then
            _sycode = 1
        Else
            _sycode = 0
        End If

        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text


            ' The values are digits produced from the flags above, so no parameters are needed.
            ' Example: _pyear True with the others False gives "update profiles  set pyear=1,
            ' syear=0, pimei=0, simei=0, activepc=0  where isActive = 1".
            _commandtext = "update profiles  set pyear=" & _pycode.ToString & ", " _
                 & "syear=" & _sycode.ToString & ", " _
             & "pimei=" & _pimeicode.ToString & ", " _
             & "simei=" & _simeicode.ToString & ", " _
             & "activepc=" & _activepc.ToString _
             & "  where isActive = 1"
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function


    ''' <summary>
    ''' Stores the label printer name in defaultprintlabel.
    ''' Save_DefaultPrinter_options_To_ActiveProfile writes the same column along with two others.
    ''' </summary>
    Public Shared Function Save_DefaultPrinter_label_To_ActiveProfile(ByVal _printlabels As String) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text

            .Parameters.AddWithValue("@_printlabels", If(_printlabels, ""))
            _commandtext = "update profiles  set  defaultprintlabel=@_printlabels where isActive = 1"
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function


    ''' <summary>
    ''' Stores the invoice printer name in defaultprintinvoices. Nothing is stored as "".
    ''' </summary>
    Public Shared Function Save_DefaultPrinter_invoices_To_ActiveProfile(ByVal _printInvoices As String) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text

            .Parameters.AddWithValue("@_printInvoices", If(_printInvoices, ""))
            _commandtext = "update profiles  set  defaultprintinvoices=@_printInvoices where isActive = 1"
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function
    ''' <summary>
    ''' Writes the label printer, invoice printer and paper kind in one UPDATE, so the three values
    ''' always change together.
    ''' </summary>
    Public Shared Function Save_DefaultPrinter_options_To_ActiveProfile(ByVal _printInvoices As String, ByVal _printlabels As String, ByVal _DefaultpaperKind As String) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text

            .Parameters.AddWithValue("@_printlabels", If(_printlabels, ""))
            .Parameters.AddWithValue("@_printInvoices", If(_printInvoices, ""))
            .Parameters.AddWithValue("@_DefaultpaperKind", If(_DefaultpaperKind, ""))
            _commandtext = "update profiles  set  defaultprintlabel=@_printlabels, defaultprintinvoices=@_printInvoices, DefaultPaperkind_printer=@_DefaultpaperKind  where isActive = 1"
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function
    ''' <summary>
    ''' Fills the six ByRef flags from the first active profile row the reader returns. If no active
    ''' row exists, every flag is set to False. The method returns True on every path that does not
    ''' throw, so the caller learns whether a row existed only from the flags.
    ''' </summary>
    Public Shared Function read_options_of_ActiveProfile(ByRef _simei As Boolean, ByRef _pimei As Boolean, ByRef _pyear As Boolean, ByRef _syear As Boolean, ByRef _activepriceCode As Boolean, ByRef _BarcodeRowFocusinSales As Boolean) As Boolean
        Dim _command As New SqlCommand
        Dim _reader2 As SqlDataReader

        Dim _conn2 As New SqlConnection()
        _conn2.ConnectionString = ActiveDBConnection()
        _conn2.Close()

        _conn2.Open()

        Try
        With _command
            .Connection = _conn2
            .CommandType = CommandType.Text
            ' There is no ORDER BY, so with more than one active row the row that is read first is
            ' not fixed.
            .CommandText = "select pyear, syear, pimei, simei, activepc, brcodrowfoc from profiles  where isActive = 1"
            _reader2 = .ExecuteReader()
            If _reader2.HasRows Then
                _reader2.Read()
                ' IIf evaluates both branches, which is harmless here because reading Item does
                ' not throw on NULL. The Object it returns is converted to Boolean on assignment,
                ' so a NULL column yields False and a stored value passes through as the flag.
                _activepriceCode = IIf(IsDBNull(_reader2.Item("activepc")), False, _reader2.Item("activepc"))
                _pyear = IIf(IsDBNull(_reader2.Item("pyear")), False, _reader2.Item("pyear"))
                _syear = IIf(IsDBNull(_reader2.Item("syear")), False, _reader2.Item("syear"))

                _simei = IIf(IsDBNull(_reader2.Item("simei")), False, _reader2.Item("simei"))
                _pimei = IIf(IsDBNull(_reader2.Item("pimei")), False, _reader2.Item("pimei"))


                _BarcodeRowFocusinSales = IIf(IsDBNull(_reader2.Item("brcodrowfoc")), False, _reader2.Item("brcodrowfoc"))
            Else
                _activepriceCode = False

                _pyear = False
                _syear = False
                _simei = False
                _pimei = False
                _BarcodeRowFocusinSales = False
            End If

        End With

        Finally
        _conn2.Close()
        End Try
        ' Closing the connection in the Finally also ends the open reader, so no separate Close
        ' call on the reader is needed.
        Return True
    End Function

    ''' <summary>
    ''' Stores the sales tax rate. AddWithValue infers a decimal parameter from _vat, so the value
    ''' reaches salestax without going through text.
    ''' </summary>
    Public Shared Function Save_SalesTax_To_ActiveProfile(ByVal _vat As Decimal) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text

            .Parameters.AddWithValue("@_vat", _vat)
            _commandtext = "update profiles  set salestax=@_vat  where isActive = 1"
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function
    ''' <summary>
    ''' Despite its name, this method writes only brcodrowfoc, as a literal 1 or 0 chosen by
    ''' _BarcodeRowFocusSale. That is the value read_options_of_ActiveProfile returns as
    ''' _BarcodeRowFocusinSales.
    ''' </summary>
    Public Shared Function Save_SalesTax_To_ActiveProfile1(ByVal _BarcodeRowFocusSale As Boolean) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text


            If _BarcodeRowFocusSale Then
                _commandtext = "update profiles  set brcodrowfoc=1 where isActive = 1"
            Else
                _commandtext = "update profiles  set brcodrowfoc=0 where isActive = 1"
            End If

            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function

    ''' <summary>
    ''' Saves the mail settings of the active profile. Server, account and password are parameters.
    ''' The port is spliced in as an integer, and ssl becomes a literal 1 or 0.
    ''' </summary>
    Public Shared Function Save_SMTP_To_ActiveProfile(ByVal _SMTP As String, ByVal _emailid As String, ByVal _pass As String, ByVal _port As Integer, ByVal _ssl As Boolean) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text

            .Parameters.AddWithValue("@_SMTP", If(_SMTP, ""))
            .Parameters.AddWithValue("@_emailid", If(_emailid, ""))
            .Parameters.AddWithValue("@_pass", If(_pass, ""))
            If _ssl Then
                ' Example: _port 587 with _ssl True gives "...password=@_pass,port=587, ssl= 1
                ' where isActive = 1".
                _commandtext = "update profiles  set smtp=@_SMTP, emailid=@_emailid, password=@_pass,port=" & _port.ToString & ", ssl= 1  where isActive = 1"
            Else
                _commandtext = "update profiles  set smtp=@_SMTP, emailid=@_emailid, password=@_pass,port=" & _port.ToString & ", ssl= 0  where isActive = 1"

            End If

            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function

    ''' <summary>
    ''' Stores the folder path given for atobcuppth of the active profile. Nothing is stored as "".
    ''' </summary>
    Public Shared Function Save_AutoBCUPPath_To_ActiveProfile(ByVal _AutoBCKPPath As String) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text

            .Parameters.AddWithValue("@_AutoBCKPPath", If(_AutoBCKPPath, ""))
            _commandtext = "update profiles  set atobcuppth=@_AutoBCKPPath  where isActive = 1"
            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function

    ''' <summary>
    ''' Returns True when at least one profiles row has isActive = 1. A failure in Open is thrown to
    ''' the caller. A failure while running the query is caught and yields False.
    ''' </summary>
    Public Shared Function ActiveProfile_exists() As Boolean
        Dim _command As New SqlCommand
        Dim _reader As SqlDataReader
        Dim _conn2 As New SqlConnection()
        _conn2.ConnectionString = ActiveDBConnection()
        _conn2.Close()

        _conn2.Open()
        With _command
            .Connection = _conn2
            .CommandType = CommandType.Text
            .CommandText = "select Business from profiles where(isActive  = 1);"
            Dim _ac As Boolean = False
            Try
                _reader = .ExecuteReader()
                If _reader.HasRows Then
                    _ac = True
                Else
                    _ac = False
                End If
            Catch ex As Exception
            End Try
            ' This Close runs after the Try/Catch, so the connection is closed whether the query
            ' succeeded or was caught. The open reader ends with it.
            _conn2.Close()
            Return _ac
        End With
    End Function


    ''' <summary>
    ''' Inserts a new profiles row whose profileID is supplied by the caller, with isActive set to 1
    ''' or 0. Other rows are not changed. If another row is already active, two rows then carry
    ''' isActive = 1, and every "where isActive = 1" statement in this class updates both.
    ''' </summary>
    Public Shared Function Save_Profile_active_IT(ByVal _id As Integer, ByVal _isActive As Boolean, ByVal _Name As String, _
                                                 ByVal _city As String, _
                                                      ByVal _country As String, _
                                                          ByVal _tel As String, _
                                                              ByVal _fax As String, _
                                                           ByVal _address As String) As Boolean
        Dim _command As New SqlCommand
        Dim _commandtext As String
        Dim k As Boolean
        k = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = ActiveDBConnection()
        _conn22.Close()
        _conn22.Open()
        Try
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            .Parameters.AddWithValue("@_Name", If(_Name, ""))
            .Parameters.AddWithValue("@_city", If(_city, ""))
            .Parameters.AddWithValue("@_country", If(_country, ""))
            .Parameters.AddWithValue("@_tel", If(_tel, ""))
            .Parameters.AddWithValue("@_fax", If(_fax, ""))
            .Parameters.AddWithValue("@_address", If(_address, ""))
            If _isActive Then
                ' Example: _id 3 with _isActive True gives "values (3, 1 , @_Name, @_city,
                ' @_country, @_tel, @_fax, @_address)". The text fields stay parameters.
                _commandtext = "insert into profiles (profileID, isActive, Business, city, country,  tel, fax, OfficeAddress) values (" _
                  & _id.ToString & ", 1 " _
             & ", @_Name, @_city, @_country, @_tel, @_fax, @_address)  "
            Else
                _commandtext = "insert into profiles (profileID, isActive, Business, city, country,  tel, fax, OfficeAddress) values (" _
                    & _id.ToString & ", 0 " _
               & ", @_Name, @_city, @_country, @_tel, @_fax, @_address)  "
            End If

            .CommandText = _commandtext
            k = .ExecuteNonQuery <> 0
        End With
        Finally
        _conn22.Close()
        End Try
        Return k
    End Function

    ''' <summary>
    ''' A picture of what a window shows, for its printed page or a saved image (Mono's Control.DrawToBitmap paints
    ''' the background of the control alone, without its children).
    ''' Draws the visible children of parent where they stand, parent's corner at origin: the texts of labels, boxes,
    ''' group boxes and of the option chosen, in their own fonts and colours, and the pictures of picture boxes,
    ''' zoomed into their boxes, and so on inside group boxes and panels. Buttons and options not chosen are left out.
    ''' </summary>
    Public Shared Sub DrawChildren(ByVal g As Graphics, ByVal parent As Control, ByVal origin As Point)
        ' Walks only the direct children here; nested levels are reached through the recursive
        ' call at the end of the loop.
        For Each c As Control In parent.Controls
            ' ButtonBase covers Button, CheckBox and RadioButton. So check boxes are never drawn,
            ' and radio buttons are drawn only when Checked. An invisible control is skipped
            ' before the recursion, so none of its children are drawn either.
            Dim shown As Boolean = c.Visible AndAlso (Not TypeOf c Is ButtonBase OrElse (TypeOf c Is RadioButton AndAlso DirectCast(c, RadioButton).Checked))
            If Not shown Then Continue For
            ' Left and Top are relative to the parent, so they are added to the parent's drawn
            ' origin. Example: origin (10,20) and a child at Left 5, Top 8 give (15,28).
            Dim at As New Point(origin.X + c.Left, origin.Y + c.Top)
            ' A PictureBox with no Image falls back to its BackgroundImage. Other controls get
            ' Nothing and go to the text branch.
            Dim img As Image = If(TypeOf c Is PictureBox, If(DirectCast(c, PictureBox).Image, c.BackgroundImage), Nothing)
            If img IsNot Nothing Then
                ' Taking the smaller of the two ratios makes the picture fit both width and
                ' height. The / operator on integers gives a Double in Visual Basic, so no ratio
                ' is cut to a whole number.
                Dim r As Single = Math.Min(c.Width / img.Width, c.Height / img.Height)
                ' Centres the scaled picture in the box. Example: a 200x100 box and a 400x100
                ' picture give r = Min(0.5, 1) = 0.5, drawn 200x50 at x offset 0 and y offset 25.
                g.DrawImage(img, at.X + (c.Width - img.Width * r) / 2, at.Y + (c.Height - img.Height * r) / 2, img.Width * r, img.Height * r)
            ElseIf c.Text <> "" Then
                Using b As New SolidBrush(c.ForeColor)
                    ' The text starts at the control's top-left corner, with no alignment,
                    ' wrapping or clipping to the control's size.
                    g.DrawString(c.Text, c.Font, b, at)
                End Using
            End If
            ' Descends with the child's drawn position as the new origin, so nesting adds up level
            ' by level. Children of controls that are not GroupBox, Panel or ContainerControl are
            ' not drawn.
            If TypeOf c Is GroupBox OrElse TypeOf c Is Panel OrElse TypeOf c Is ContainerControl Then DrawChildren(g, c, at)
        Next
    End Sub
    ''' <summary>The text for a DataView LIKE filter's string literal: quotes doubled, brackets and wildcards
    ''' bracketed, so the typed text matches as it is.</summary>
    Public Shared Function EscapeLike(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        ' For Each over a Nothing string throws, so callers must pass a string; "" returns "".
        For Each ch As Char In value
            ' In a DataView filter only * and % are wildcards and [ ] do the bracketing, so _ and
            ' other characters pass through unchanged. Example: "50%[x]" becomes "50[%][[]x[]]".
            If ch = "["c OrElse ch = "]"c OrElse ch = "*"c OrElse ch = "%"c Then
                sb.Append("[").Append(ch).Append("]")
            Else
                sb.Append(ch)
            End If
        Next
        ' Quotes are doubled after bracketing; bracketing never adds a quote, so the two steps do
        ' not interfere. Example: "O'Neil*" becomes "O''Neil[*]". The caller supplies the
        ' surrounding quotes and any wildcards it wants.
        Return sb.ToString().Replace("'", "''")
    End Function
End Class
