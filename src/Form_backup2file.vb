''' <summary>
''' Puts a backup path, chosen through a save dialog, into a text box, then hands that text to
''' Class_center.ActiveDataBase_backup_file and reports success.
''' </summary>
Public Class Form_backup2file

 
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SaveFileDialog1.FileName = Application.CommonAppDataPath
        SaveFileDialog1.InitialDirectory = Application.CommonAppDataPath
        SaveFileDialog1.ShowDialog()
        ' On cancel, FileName keeps the preset app-data path, and that path lands here.
        TextBox1.Text = SaveFileDialog1.FileName

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Class_center.ActiveDataBase_backup_file(TextBox1.Text)
        MsgBox("Backup has been created")
    End Sub

    Private Sub Form_backup2file_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
