''' <summary>
''' Fills the langs table of DataSet_langs when the form loads, using the connection string from
''' Class_center.ActiveDBConnection.
''' </summary>
Public Class form_sellang

    Private Sub Form_SelLang_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string can only be replaced while the connection is closed.
        Me.LangsTableAdapter.Connection.Close()
        Me.LangsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.LangsTableAdapter.Connection.Open()
        Me.LangsTableAdapter.Fill(Me.DataSet_langs.langs)
        Me.LangsTableAdapter.Connection.Close()
    End Sub

End Class
