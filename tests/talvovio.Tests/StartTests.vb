' The program's first window and the resources its forms read.
Public Class StartTests
    <Fact>
    Public Sub Form_Start_opens_with_its_form_resources()
        Using f As New Form_Start()
            Assert.NotNull(f.Icon)
        End Using
    End Sub
End Class
