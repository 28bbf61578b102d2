' Tests a connection string typed into the textbox and, when a test connection opens, repoints the
' books table adapter to that string and loads the books table into the dataset.
Imports System.Data.SqlClient
Public Class z_server2
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim sqlconnection1 As New SqlConnection
        sqlconnection1.ConnectionString = tx_connection_string.Text.Trim
        Label1.Text = "Connecting to SQL"
        sqlconnection1.Close()
        ' Open throws on a malformed string or an unreachable server, so nothing below it runs in
        ' that case.
        sqlconnection1.Open()

        Label1.Text = "Connected #"

        If sqlconnection1.State = ConnectionState.Open Then
            Label1.Text = "It is ok"

            Label1.Text = "Finished"


            ' A connection's string cannot be changed while it is open, so it is closed first.
            Me.BooksTableAdapter.Connection.Close()

            Me.BooksTableAdapter.Connection.ConnectionString = tx_connection_string.Text.Trim

            Me.BooksTableAdapter.Connection.Open()
            Me.BooksTableAdapter.Fill(Me.DataSet_books.books)
            Me.BooksTableAdapter.Connection.Close()

        End If


        sqlconnection1.Close()
    End Sub

    Private Sub z_server2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.BooksTableAdapter.Connection.Close()

        Me.BooksTableAdapter.Connection.ConnectionString = tx_connection_string.Text.Trim

        Me.BooksTableAdapter.Connection.Open()
        Me.BooksTableAdapter.Connection.Close()
    End Sub
End Class
