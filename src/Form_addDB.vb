''' <summary>
''' A Windows Forms form whose Load and Button1 Click handlers both currently run no code.
''' </summary>
Public Class Form_addDB

    Private Sub Form_addDB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub
End Class
