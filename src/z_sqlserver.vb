' Tests a SQL Server connection string typed by the user, reporting progress in Label5, or clears
' two shared Class_center values before calling ActiveDBConnection and then addTables.
Imports System.Data.SqlClient
Public Class z_sqlserver

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Using connection As New SqlConnection()
        connection.ConnectionString = tx_connection_string.Text.Trim()


        Label5.Text = "Connecting to SQL"
        ' If Open throws, Label5 keeps the connecting message, and Using still disposes the
        ' connection.
        connection.Open()
        Label5.Text = "Connected #"
        If connection.State = ConnectionState.Open Then

            Label5.Text = "It is ok"

        End If
        End Using

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        talvovio.Class_center.mmsrv = ""
        talvovio.Class_center.tahesh = ""
        talvovio.Class_center.ActiveDBConnection()
        talvovio.Class_center.addTables()

    End Sub
End Class
