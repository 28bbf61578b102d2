' The start: the program's first window, the settings file, the base database and company books.
Imports System.IO

Public Class StartTests
    ' The program's default form instances (My.Forms), which Form_Start, Form_xml and Class_xml use.
    Private ReadOnly Property Forms As Global.talvovio.My.MyProject.MyForms
        Get
            Return Global.talvovio.My.MyProject.Forms
        End Get
    End Property

    <Fact>
    Public Sub Form_Start_opens_with_its_form_resources()
        Using f As New Form_Start()
            Assert.NotNull(f.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub Form_CreateBook_creates_a_company_with_its_tables_and_seed_rows()
        Dim taken As String = TestDb.NewBook()
        Using d As New Dialogs(), f As New Form_CreateBook()
            f.Show()
            f.Tx_business.Text = "Second company"
            ' A database name that is taken fails (createBook says why) and gives the button back for another name.
            Dim fresh As String = f.Tx_dbname.Text
            f.Tx_dbname.Text = taken
            f.Bt_Create.PerformClick()
            Assert.True(f.Bt_Create.Enabled)
            f.Tx_dbname.Text = fresh
            f.Bt_Create.PerformClick()
            Assert.True(f.CheckBox_created.Checked)
            Assert.Contains("New company has been created", d.Texts)
        End Using
        Assert.True(Class_center.CheckDB_Exists(Class_center.ActiveDataBase()))
        Assert.True(CInt(TestDb.Scalar("select count(*) from accounts")) > 50)
        ' Each seeded account has an id of its own.
        Assert.Equal(0, CInt(TestDb.Scalar("select count(*) - count(distinct id) from accounts")))
    End Sub

    ' First start, as Form_Start does it with no settings.xml and an empty sq.txt: the default server is written
    ' with Form_Start's enc and read back with Form_xml's decr, the server answers, the base database and its books
    ' table are made, and Form_CreateBook makes the first book. The base database here is a fresh one of this test's
    ' own (the server is shared with the other tests' books).
    <Fact>
    Public Sub First_start_writes_and_reads_the_settings_creates_the_base_database_and_the_first_book()
        Dim settings As String = Path.GetTempFileName()
        Forms.Form_Start.Npath = settings
        Dim fs As Form_Start = Forms.Form_Start
        Assert.True(Class_xml.Write_xml(fs.enc(".\sqlexpress"), fs.enc("-----"), fs.enc("-----"), fs.enc("iti_books")))
        Assert.DoesNotContain("sqlexpress", File.ReadAllText(settings))
        Forms.Form_xml.read_btt()
        Assert.Equal(".\sqlexpress", Forms.Form_xml.rTx_server.Text)
        Assert.Equal("-----", Forms.Form_xml.rTx_user.Text)
        Assert.Equal("-----", Forms.Form_xml.rTx_pass.Text)
        Assert.Equal("iti_books", Forms.Form_xml.rTx_database.Text)
        File.Delete(settings)

        TestDb.UseServer()
        Assert.True(Class_center.TESTCONNECTION())
        Assert.True(Class_center.CheckLocalDBInstalled())
        Class_center.Basedibi = "iti_books_first" & Now.ToString("HHmmssfff")
        Try
            Class_center.ResetActiveDataBase()
            Assert.False(Class_center.CheckDBBooksExists())
            Assert.True(Class_center.createBaseDB())
            Assert.True(Class_center.AddTablesToBase())
            Assert.True(Class_center.CheckDBBooksExists())
            Assert.False(Class_center.AnyBooksExist())
            Assert.Equal("none", Class_center.ActiveDataBase())

            Dim dbname As String
            Using d As New Dialogs(), f As New Form_CreateBook()
                f.Show()
                Assert.Equal("1", f.Tx_DbCode.Text)
                Assert.Equal("Iti_bk_1", f.Tx_dbname.Text)
                ' Iti_bk_1 may already be another test's book on this shared server.
                f.Tx_dbname.Text = "Iti_bk_" & Class_center.LastIDforBooks() & "_" & Now.ToString("HHmmssfff")
                dbname = f.Tx_dbname.Text
                f.Tx_business.Text = "First company"
                f.Bt_Create.PerformClick()
                Assert.True(f.CheckBox_created.Checked)
            End Using
            Assert.True(Class_center.AnyBooksExist())
            Assert.Equal(dbname, Class_center.ActiveDataBase())
            Assert.True(CInt(TestDb.Scalar("select count(*) from accounts")) > 50)
            Assert.Equal("USD", TestDb.Scalar("select symbol from currency where isbase = 1"))
            Assert.Equal(3, CInt(TestDb.Scalar("select count(*) from currency")))
            Assert.Equal(7, CInt(TestDb.Scalar("select count(*) from langs")))
            Assert.Equal("First company", TestDb.Scalar("select Business from profiles where isActive = 1"))
        Finally
            TestDb.UseServer()
            Class_center.ResetActiveDataBase()
        End Try
    End Sub

    ' Next start, as Form_Start goes on once the books exist: the active book is read back from the base database,
    ' its database exists, its tables carry the upgrades' columns and the upgrade reports nothing, and MDIParent1 opens on it.
    <Fact>
    Public Sub Next_start_opens_the_active_company_and_upgrades_its_tables_once()
        TestDb.UseServer()
        Dim code As Integer = CInt(Class_center.LastIDforBooks())
        Assert.True(Class_center.createBook(code, Class_center.LastNameforBooks(), "Company " & code, "", "", "", "", "", ""))
        Assert.True(Class_center.addTables())
        Dim dbname As String = Class_center.ActiveDataBase()

        Class_center.ResetActiveDataBase()
        Assert.True(Class_center.CheckDBBooksExists())
        Assert.Equal(dbname, Class_center.ActiveDataBase())
        Assert.True(Class_center.CheckDB_Exists(Class_center.ActiveDataBase()))
        Assert.False(Class_center.AddOneTable(50))
        Assert.Equal(0, CInt(TestDb.Scalar("select count(print_img_invoice) from setting01")))
        Assert.Equal(0, CInt(TestDb.Scalar("select count(voucherID) from warehouse")))
        Assert.False(Class_alters.Update_tables01())
        Assert.False(Class_users.HasUsers())

        Using d As New Dialogs(), m As New MDIParent1()
            m.Show()
            Assert.Equal("Database: " & dbname, m.ToolStripStatusLabel2.Text)
            Assert.Equal("Company " & code, m.Label_profile_company.Text)
            Assert.Equal("English - US", m.ComboBox_language.Text)
        End Using
    End Sub

    ' An older company whose setting01 holds a row but not yet the ID and label columns: the upgrade adds them, and the
    ' row becomes the settings row ID 1 that the readers of setting01 look for.
    <Fact>
    Public Sub Upgrade_adds_the_ID_and_label_columns_to_a_setting01_that_holds_a_row()
        TestDb.NewBook()
        TestDb.Scalar("drop table setting01")
        TestDb.Scalar("create table setting01 ([print_size_invoice] int NULL)")
        TestDb.Scalar("insert into setting01 (print_size_invoice) values (2)")
        Class_alters.Update_tables()
        Assert.Equal(2, CInt(TestDb.Scalar("select print_size_invoice from setting01 where ID = 1")))
        Assert.Equal(0, CInt(TestDb.Scalar("select count([0_slabel]) from setting01")))
    End Sub

    ' A second company, and switching between the two with Form_selectBook; a book whose database is missing is
    ' refused there, and connecting to a missing database fails with SQL Server's login error 4060.
    <Fact>
    Public Sub Form_selectBook_switches_companies_and_refuses_a_missing_database()
        Dim first As String = TestDb.NewBook()
        Dim second As String = TestDb.NewBook()
        Assert.Equal(second, Class_center.ActiveDataBase())
        Dim missing As String = "Iti_bk_missing" & Now.ToString("HHmmssfff")
        Class_center.AddBook(CInt(Class_center.LastIDforBooks()), "Gone", "", missing)
        Assert.Equal(missing, Class_center.ActiveDataBase())
        Assert.False(Class_center.CheckDB_Exists(Class_center.ActiveDataBase()))
        Dim ex = Assert.Throws(Of SqlException)(Sub() TestDb.Scalar("select 1"))
        Assert.Equal(4060, ex.Number)
        ' Form_Start runs the upgrade on the active book even when its database is missing: it ends and reports nothing.
        Dim upgrade = Task.Run(Function() Class_alters.Update_tables01())
        Assert.True(upgrade.Wait(30000))
        Assert.False(upgrade.Result)

        Using d As New Dialogs(), f As New Form_selectBook()
            f.Show()
            Dim pick = Sub(db As String)
                           Dim row = f.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(f.Dbname_Column.Index).Value).Trim = db)
                           f.DataGridView1.CurrentCell = row.Cells(f.Title_Column.Index)
                           f.Bt_select.PerformClick()
                       End Sub
            pick(missing)
            Assert.Contains("Database:" & missing & " is not available", d.Texts)
            Assert.Equal(missing, Class_center.ActiveDataBase())
            pick(first)
            Assert.Equal(first, Class_center.ActiveDataBase())
        End Using
        Using d As New Dialogs(), f As New Form_selectBook()
            f.Show()
            Dim row = f.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(f.Dbname_Column.Index).Value).Trim = second)
            f.DataGridView1.CurrentCell = row.Cells(f.Title_Column.Index)
            f.Bt_select.PerformClick()
        End Using
        Assert.Equal(second, Class_center.ActiveDataBase())
        Assert.Equal(1, CInt(TestDb.Scalar("select count(*) from profiles where isActive = 1")))
    End Sub

    ' A user added through Form_users; Form_login then refuses a wrong password and lets the right one in.
    <Fact>
    Public Sub Form_login_refuses_a_wrong_password_of_a_user_added_with_Form_users()
        TestDb.NewBook()
        Try
            Using d As New Dialogs(), f As New Form_users()
                f.Show()
                f.Button2.PerformClick()
                f.TextBox_UserName.Text = "cashier"
                f.TextBox_pass1.Text = "s3cret"
                f.TextBox_pass2.Text = "s3cret"
                f.Button1.PerformClick()
                Assert.Contains("User:cashier has been added", d.Texts)
            End Using
            Assert.True(Class_users.HasUsers())
            Assert.True(Class_users.checkAdminofUser(1))

            Using d As New Dialogs(), f As New Form_login()
                f.Show()
                f.TextBox_UserName.Text = "cashier"
                f.TextBox_password.Text = "wrong"
                f.Bt_login.PerformClick()
                Assert.Contains("User name or password is not correct", d.Texts)
                Assert.False(f.CheckBox1.Checked)
                Assert.Equal(0, Class_users.Talvovio_userid)
                f.TextBox_password.Text = "s3cret"
                f.Bt_login.PerformClick()
                Assert.True(f.CheckBox1.Checked)
                Assert.Equal(1, Class_users.Talvovio_userid)
            End Using
        Finally
            Class_users.Talvovio_userid = 0
            Class_users.Talvovio_userName = ""
        End Try
    End Sub

    ' Form_backup2file writes the active company to a file named as Form_restore expects; Form_restore takes that
    ' file (its name must match the active database) and brings the deleted rows back.
    <Fact>
    Public Sub Backup_to_a_file_and_restore_from_it_bring_the_rows_back()
        Dim db As String = TestDb.NewBook()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "tstart_bk_" & Now.ToString("HHmmssfff"))
        Directory.CreateDirectory(folder)
        Dim accounts As Integer = CInt(TestDb.Scalar("select count(*) from accounts"))

        Using d As New Dialogs(), f As New Form_backup2file()
            f.Show()
            f.TextBox1.Text = folder
            f.Button3.PerformClick()
            Assert.Contains("Backup has been created", d.Texts)
        End Using
        Dim backup As String = Directory.GetFiles(folder).Single()
        Assert.StartsWith("iGreen__s_" & db & "__e_", Path.GetFileName(backup))

        TestDb.Scalar("delete from accounts")
        Assert.Equal(0, CInt(TestDb.Scalar("select count(*) from accounts")))

        ' The file and folder dialogs are cancelled: the form then reads the names they were given beforehand.
        Using d As New Dialogs(Sub(dlg) dlg.Close()), f As New Form_restore()
            f.Show()
            f.OpenFileDialog1.FileName = backup
            f.Button1.PerformClick()
            Assert.Equal(db.ToLower, f.TextBox_DBinBakup.Text.ToLower)
            Assert.True(f.Restore.Enabled)
            f.TextBox_newpath.Text = folder
            d.Answer = DialogResult.Yes
            f.Restore.PerformClick()
            Assert.Contains("Restore data from " & backup & " has been done", d.Texts)
        End Using
        Assert.Equal(accounts, CInt(TestDb.Scalar("select count(*) from accounts")))
        ' Form_restore ends with Application.Exit, whose quit message would end the next modal loop: take it off here.
        Application.DoEvents()
    End Sub

    ' The trial's "DataServer Information" saves the default server it has just filled in, not the custom boxes.
    <Fact>
    Public Sub Trial_DataServer_Information_saves_the_default_server_it_shows()
        Dim settings As String = Path.GetTempFileName()
        Forms.Form_Start.Npath = settings
        Dim f As Form_xml = Forms.Form_xml
        f.tx_server.Text = "typed"
        Using d As New Dialogs()
            f.Bt_Read_Click(f, EventArgs.Empty)
            Assert.Contains("Default Dataserver has been saved", d.Texts)
        End Using
        Dim server As String = f.rTx_server.Text
        Assert.NotEqual("", server)
        f.read_btt()
        File.Delete(settings)
        Assert.Equal(server, f.rTx_server.Text)
        Assert.Equal("-----", f.rTx_user.Text)
    End Sub

    ' Invoice Settings saved in a new company, whose profile has no SMTP port yet: the port keeps the form's 25. With an
    ' empty VAT rate the form says what to fix and saves none of the settings.
    <Fact>
    Public Sub Invoice_settings_save_in_a_new_company_keeps_the_default_smtp_port()
        TestDb.NewBook()
        Using d As New Dialogs(), f As New Form_invoice_header()
            f.Show()
            Dim vat As String = f.TextBox_sales_VAT_Amount.Text
            f.TextBox_sales_VATNo.Text = "VAT-778"
            f.TextBox_sales_VAT_Amount.Text = ""
            f.Button2.PerformClick()
            Assert.Contains("Please enter a valid VAT rate and SMTP port.", d.Texts)
            Assert.Equal(0, CInt(TestDb.Scalar("select count(*) from profiles where vatno = 'VAT-778'")))
            f.TextBox_sales_VAT_Amount.Text = vat
            f.Button2.PerformClick()
            Assert.Contains("Setting of invoices for prints have been adjusted", d.Texts)
        End Using
        Assert.Equal(25, CInt(TestDb.Scalar("select port from profiles where isActive = 1")))
    End Sub

    ' The saved invoice options reach the forms that read them from Form_invoice_header's boxes once the main window
    ' opens, without Invoice Settings being opened: the purchase's IMEI column and a quotation's VAT.
    <Fact>
    Public Sub Saved_invoice_options_are_read_when_the_main_window_opens()
        TestDb.NewBook()
        Class_center.Save_options_To_ActiveProfile(False, True, False, False, False)
        Class_center.Save_SalesTax_To_ActiveProfile(7)
        Try
            Using d As New Dialogs(), m As New MDIParent1(), q As New Form_qutation(), p As New Form_purchase_new01()
                m.Show()
                q.Show()
                Assert.Equal(7D, CDec(q.tx_taxAmountPercent.Text))
                p.Show()
                Assert.True(p.imei_Column_main.Visible)
            End Using
        Finally
            Forms.Form_invoice_header.CheckBox_IMEI_purchase_option.Checked = False
            Forms.Form_invoice_header.TextBox_sales_VAT_Amount.Text = "0"
        End Try
    End Sub
End Class
