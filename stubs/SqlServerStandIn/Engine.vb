' SQL Server stand-in (not SQL Server): the T-SQL engine. One Session per TDS connection; it parses the T-SQL the program
' sends and runs it on MariaDB.
Imports System.Collections.Generic

Public Class Session
    ''' <summary>mysqlConnectionString: how to reach MariaDB (socket or 127.0.0.1), without a database.</summary>
    Public Sub New(mysqlConnectionString As String)
    End Sub

    ''' <summary>The current database.</summary>
    Public ReadOnly Property Database As String
        Get
            Return ""
        End Get
    End Property

    ''' <summary>Makes the login's database current: Nothing when it exists, else an Error result (4060).</summary>
    Public Function Login(database As String) As SqlResult
        Return Nothing
    End Function

    ''' <summary>Runs a batch (or an RPC's statement text with its parameters); one result per statement that produces one.</summary>
    Public Function Execute(sql As String, params As List(Of SqlParam)) As List(Of SqlResult)
        Return New List(Of SqlResult)
    End Function

    ''' <summary>RESETCONNECTION: back to the login's database, variables and temp state dropped.</summary>
    Public Sub Reset()
    End Sub

    Public Sub Close()
    End Sub
End Class
