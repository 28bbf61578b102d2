' The start: the program's first window, the settings file, the base database and company books.
Public Class StartTests
    <Fact>
    Public Sub Form_Start_opens_with_its_form_resources()
        Using f As New Form_Start()
            Assert.NotNull(f.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub Form_CreateBook_creates_a_company_with_its_tables_and_seed_rows()
        TestDb.NewBook()
        Using d As New Dialogs(), f As New Form_CreateBook()
            f.Show()
            f.Tx_business.Text = "Second company"
            f.Bt_Create.PerformClick()
            Assert.True(f.CheckBox_created.Checked)
            Assert.Contains("New company has been created", d.Texts)
        End Using
        Assert.True(Class_center.CheckDB_Exists(Class_center.ActiveDataBase()))
        Assert.True(CInt(TestDb.Scalar("select count(*) from accounts")) > 50)
    End Sub
End Class
