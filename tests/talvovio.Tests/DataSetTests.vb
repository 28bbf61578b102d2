' Typed DataSets: the forms' own TableAdapters fill them with the rows the program's own saves wrote.
Public Class DataSetTests
    <Fact>
    Public Sub Langs_fill_returns_the_languages_a_new_company_is_given()
        TestDb.NewBook()
        Using f As New form_sellang()
            f.Show()
            Assert.Equal(7, f.DataSet_langs.Tables("langs").Rows.Count)
            Dim english = f.DataSet_langs.Tables("langs").Select("id = 1").Single()
            Assert.Equal("English - US", english.Item("text").ToString.Trim)
            Assert.True(CBool(english.Item("isactive")))
            Assert.True(CBool(f.DataSet_langs.Tables("langs").Select("id = 2").Single().Item("rtl")))
        End Using
    End Sub

    <Fact>
    Public Sub Rooms_and_beds_fill_returns_what_Form_Rooms_and_Beds_saved()
        TestDb.NewBook()
        Using f As New Form_Rooms()
            f.Show()
            f.Bt_new.PerformClick()
            f.BT_post.PerformClick()
            Assert.Equal(1, f.DataSet_rooms.Tables("rooms").Rows.Count)
            Assert.Equal("Room No 1", f.DataSet_rooms.Tables("rooms").Rows(0).Item("name").ToString.Trim)
            Assert.Equal(8, CInt(f.DataSet_rooms.Tables("rooms").Rows(0).Item("beds")))
        End Using
        Using f As New Beds()
            f.Show()
            f.Bt_new.PerformClick()
            f.ComboBox1.SelectedItem = 1
            f.BT_poster.PerformClick()
            Assert.Equal(1, f.DataSet_Beds.Tables("beds").Rows.Count)
            Assert.Equal(1, CInt(f.DataSet_Beds.Tables("beds").Rows(0).Item("roomid")))
            Assert.Equal("1", f.DataSet_Beds.Tables("beds").Rows(0).Item("BedName").ToString.Trim)
        End Using
    End Sub

    ' A voucher posted through Class_vouchers as the cash receipt form posts it; the statement report's
    ' FillByAccountID returns the line of each account.
    <Fact>
    Public Sub Voucher_lines_fill_by_account_returns_the_posted_voucher()
        TestDb.NewBook()
        Dim id As Integer = Class_center.LastIDforJournalEntry()
        Assert.True(Class_vouchers.insertvouchersHeader(id, id, "CR-" & id, False, Today, Now, 0, "test", Class_vouchers.VoucherType_Cash_Receive, 0, 1, 1, "", id, 0, 0, 0, 0, 0, 0, 0, 0))
        Assert.True(Class_vouchers.insertvouchersdetails(id, 1, 10000, "Petty Cash", "CR-" & id, 125.5D, 0, 0, 1, 1, "USD", id, Today, 0, "Sales", Class_vouchers.VoucherType_Cash_Receive, 125.5D, 0))
        Assert.True(Class_vouchers.insertvouchersdetails(id, 2, 40000, "Sales", "CR-" & id, 0, 125.5D, 0, 1, 1, "USD", id, Today, 0, "Petty Cash", Class_vouchers.VoucherType_Cash_Receive, 0, 125.5D))

        Using f As New Form_Account_Statement_Report()
            f.Show()
            f.TextBox1.Text = "10000"
            f.Button1.PerformClick()
            Dim line = f.DataSet_journal.Tables("voucher_dtls").Rows.Cast(Of DataRow).Single()
            Assert.Equal(id, CInt(line.Item("voucherid")))
            Assert.Equal(125.5D, CDec(line.Item("debit")))
            Assert.Equal(0D, CDec(line.Item("credit")))
            Assert.Equal("Sales", line.Item("op_accountName").ToString.Trim)
        End Using
    End Sub

    <Fact>
    Public Sub Items_fill_returns_the_item_Form_goods_new_saved()
        TestDb.NewBook()
        Using d As New Dialogs(), f As New Form_goods_new()
            f.Show()
            f.Bt_New.PerformClick()
            f.TX_Name.Text = "Phone X1"
            f.TX_Model.Text = "X1"
            f.TX_Brand.Text = "Acme"
            f.Tx_PurchasePrice.Text = "80"
            f.tx_SalesPrice.Text = "99.5"
            f.BT_Save.PerformClick()
            Assert.Contains("New item / service: Phone X1  has been added", d.Texts)
        End Using
        Using f As New Form_list_goods()
            f.Show()
            Dim item = f.DataSet_items.Tables("items").Rows.Cast(Of DataRow).Single(Function(r) r.Item("name").ToString.Trim = "Phone X1")
            Assert.Equal("X1", item.Item("model").ToString.Trim)
            Assert.Equal(99.5D, CDec(item.Item("LastSalesPrice")))
        End Using
    End Sub
End Class
