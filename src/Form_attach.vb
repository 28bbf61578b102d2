''' <summary>
''' Lets the user pick an .mdf file and attach it through attachDB, and on first display builds the
''' base database and its tables when CheckDBBooksExists returns False.
''' </summary>
Public Class Form_attach
    Private Sub Form_attach_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Label2.Text = "بازیابی فایل اطلاعات حسابداری آسمان".Replace("ی", "ي")
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Me.OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Me.TextBox1.Text = Me.OpenFileDialog1.FileName
        ' The log path is derived by case-insensitive replacement of every ".mdf", so
        ' C:\data\Book.MDF becomes C:\data\Book_log.ldf.
        Dim yy As String = Strings.Replace(Me.TextBox1.Text, ".mdf", "_log.ldf", 1, -1, CompareMethod.Text)
        ' Example: Book.mdf yields the name Book.
        Dim xx As String = Strings.Replace(System.IO.Path.GetFileName(Me.OpenFileDialog1.FileName), ".mdf", "", 1, -1, CompareMethod.Text)
        If attachDB("دفتر بازیابی", xx, Me.TextBox1.Text, yy) Then
            MsgBox("بازیابی انجام شد")
        End If
    End Sub
    Private Sub Form_attach_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If CheckDBBooksExists() = False Then
            Try
                showpayam(2, "ایجاد لیست دفاتر... لطفا صبر کنید", 1)
                Dim myresult As Boolean = createBaseDB()
                If myresult = True Then
                    ' Tables are added only after createBaseDB succeeds.
                    Dim myresult2 As Boolean = AddTablesToBase()
                    If myresult2 = True Then
                        ' The wait form is closed only when both steps succeed; on failure it
                        ' stays open.
                        Application.OpenForms("form_Payam").Close()

                    Else
                    End If
                Else
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

End Class
