''' <summary>
''' The data-server settings file (settings.xml at Form_Start.Npath) and the server file Form_xml
''' exports. Both hold one element each for server, password, user id and database, every value
''' already encrypted by the caller (Simple3Des); this class only writes and reads the texts.
''' </summary>
Public Class Class_xml

    ''' <summary>
    ''' Write_xml and Export_xml_server both end here, so the settings file and an exported file
    ''' share one layout, which load_xml reads back by element name.
    ''' </summary>
    Shared Sub save_xml(ByVal _server As String, ByVal _pasrd As String, ByVal _userid As String, ByVal _dbbase As String, ByVal _file As String)
        Dim doc As New XDocument(New XElement("settings",
                                              New XElement("server", _server),
                                              New XElement("password", _pasrd),
                                              New XElement("userid", _userid),
                                              New XElement("database", _dbbase)))
        ' Save overwrites any file already at the path.
        doc.Save(_file)
    End Sub

    Shared Function load_xml(ByVal _file As String, ByVal _name As String) As String
        ' A missing file makes Load throw, and a missing element makes Element return Nothing so
        ' Value throws; the readers do not catch either, so their callers must.
        Return XDocument.Load(_file).Root.Element(_name).Value
    End Function

    Public Shared Function Write_xml(ByVal _server As String, ByVal _pasrd As String, ByVal _userid As String, ByVal _dbbase As String) As Boolean
        Try
            ' Any error writing to Form_Start.Npath is shown and reported as False instead of
            ' thrown.
            save_xml(_server, _pasrd, _userid, _dbbase, Form_Start.Npath)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Public Shared Function read_server() As String
        Return load_xml(Form_Start.Npath, "server")
    End Function

    Public Shared Function read_pasrd() As String
        Return load_xml(Form_Start.Npath, "password")
    End Function

    Public Shared Function read_userid() As String
        Return load_xml(Form_Start.Npath, "userid")
    End Function

    Public Shared Sub Export_xml_server(ByVal _server As String, ByVal _pasrd As String, ByVal _userid As String, ByVal _dbbase As String, ByVal _file As String)
        ' Errors are not caught here, unlike Write_xml, so they reach the caller.
        save_xml(_server, _pasrd, _userid, _dbbase, _file)
    End Sub

    Public Shared Function Load_xml_server(ByVal _file As String) As String
        ' Each reader loads the whole file again for a single element.
        Return load_xml(_file, "server")
    End Function

    Public Shared Function load_xml_pasrd(ByVal _file As String) As String
        Return load_xml(_file, "password")
    End Function

    Public Shared Function load_xml_userid(ByVal _file As String) As String
        Return load_xml(_file, "userid")
    End Function

    Public Shared Function Load_xml_dbbase(ByVal _file As String) As String
        Return load_xml(_file, "database")
    End Function
End Class
