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
End Class
