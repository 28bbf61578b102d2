Partial Public Class Form_goods
    Inherits System.Windows.Forms.Form

    ' The list of items fills on load; an item opens for editing from its Edit cell, the same
    ' fields and saves as Form_goods_new.
    Private Sub Form_goods_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A connection string can only be changed while the connection is closed, so the
        ' connection is closed first.
        ItemsTableAdapter.Connection.Close()
        ItemsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        ItemsTableAdapter.Connection.Open()
        ' The serials and history adapters get the same database now but are filled only when an
        ' item is opened.
        SerialsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Invoice_detailsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        ItemsTableAdapter.Fill(DataSet_items.items)
        ItemsTableAdapter.Connection.Close()
        ' The editing tabs and both save buttons stay hidden until New or an Edit cell opens an
        ' item.
        TabControl1.Visible = False
        BT_Save.Visible = False
        Bt_update.Visible = False
        TextBox_filter_name.Focus()
    End Sub

    ''' <summary>
    ''' Loads the autocomplete lists once per form instance; an empty name list counts as not
    ''' loaded, so the loading runs again on the next call.
    ''' </summary>
    Sub preparQuicklist()
        If Me.TX_Name.AutoCompleteCustomSource.Count = 0 Then
            ' GroupBox1 is shown and repainted before the blocking list calls, and hidden again
            ' once they finish.
            GroupBox1.Visible = True
            GroupBox1.Refresh()
            Me.TX_Name.AutoCompleteCustomSource.AddRange(Class_center.listofProductsNames().ToArray)
            Me.TX_Brand.AutoCompleteCustomSource.AddRange(Class_center.listofProductsBrands().ToArray)
            Me.TX_Model.AutoCompleteCustomSource.AddRange(Class_center.listofProductsmodels().ToArray)
            Me.TX_Color.AutoCompleteCustomSource.AddRange(Class_center.listofProductsColors().ToArray)
            Me.TX_Country.AutoCompleteCustomSource.AddRange(Class_center.listofProductsCountry().ToArray)
            GroupBox1.Visible = False
            GroupBox1.Refresh()
        End If
    End Sub

    Private Sub Bt_New_Click(sender As Object, e As EventArgs) Handles Bt_New.Click
        preparQuicklist()
        TextBox_comments.Text = ""
        Bt_update.Visible = False
        BT_Save.Visible = True
        BT_Save.Enabled = True
        ' The id shown here is the one SaveNewItems receives, taken from this text box as it
        ' stands at save time.
        TX_itemID.Text = Class_center.LastIDforItems()
        Tx_TRA.Text = ""
        TX_imei.Text = ""
        TX_Name.Text = ""
        TX_Model.Text = ""
        TX_Barcode1.Text = ""
        TX_Brand.Text = ""
        TX_Color.Text = ""
        TX_Country.Text = ""
        TX_ItemCode.Text = ""
        TX_PartNo.Text = ""
        TX_item_year.Text = ""
        ' The prices start at 0 so that the numeric checks pass and the fixed-price check compares
        ' against 0.
        tx_SalesPrice.Text = 0
        Tx_PurchasePrice.Text = 0
        CheckBox_service.Checked = False
        CheckBox_fixedprice.Checked = False
        PictureBox_main.BackgroundImage = Nothing
        ' Clears the serials and history of an item opened earlier, so the new item starts with
        ' none.
        DataSet_serials.serials.Clear()
        DataSet_invoice.invoice_details.Clear()
        TextBox_serials_total.Text = 0

        TabControl1.SelectedTab = Tab_Base
        TabControl1.Top = 65
        TabControl1.Left = 8
        TabControl1.Visible = True
        TabControl1.BringToFront()
        TabControl1.Focus()
        TX_Name.Focus()
    End Sub

    ' Edit cell of the list: loads the item, its serials and its history. The X cell deletes the item.
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' A click on the header row has RowIndex -1.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = Column_delete.Index Then
            ' The dialog defaults to No, so pressing Enter does not delete; the list is refilled
            ' only after a confirmed delete.
            If MessageBox.Show("Are you sure to delete item: " & DataGridView1.Rows(e.RowIndex).Cells(Name_Column.Index).Value.ToString, "Deleting item", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                Class_center.DeleteItem(DataGridView1.Rows(e.RowIndex).Cells(IdData_Column.Index).Value)
                ItemsTableAdapter.Fill(DataSet_items.items)
            End If
            Exit Sub
        End If
        ' Only the select and Edit cells open the item; clicks on other cells do nothing.
        If e.ColumnIndex <> Column_select.Index And e.ColumnIndex <> Column_Edit.Index Then Exit Sub
        ' The bound item is a DataRowView; its Row is the typed row of the items table.
        Dim r As DataSet_items.itemsRow = DirectCast(DataGridView1.Rows(e.RowIndex).DataBoundItem, DataRowView).Row
        preparQuicklist()
        TX_itemID.Text = r.Item("id")
        ' Each field is read by name and checked for DBNull, so a missing value shows as an empty
        ' box (or 0 and False below) instead of raising an error.
        TX_Name.Text = IIf(IsDBNull(r.Item("name")), "", r.Item("name"))
        TX_Model.Text = IIf(IsDBNull(r.Item("model")), "", r.Item("model"))
        TX_Brand.Text = IIf(IsDBNull(r.Item("brand")), "", r.Item("brand"))
        TX_Color.Text = IIf(IsDBNull(r.Item("color")), "", r.Item("color"))
        TX_Country.Text = IIf(IsDBNull(r.Item("country")), "", r.Item("country"))
        TX_Barcode1.Text = IIf(IsDBNull(r.Item("barcode1")), "", r.Item("barcode1"))
        TX_ItemCode.Text = IIf(IsDBNull(r.Item("barcode2")), "", r.Item("barcode2"))
        TX_PartNo.Text = IIf(IsDBNull(r.Item("partno")), "", r.Item("partno"))
        Tx_TRA.Text = IIf(IsDBNull(r.Item("TRAno")), "", r.Item("TRAno"))
        TX_item_year.Text = IIf(IsDBNull(r.Item("year")), "", r.Item("year"))
        TextBox_comments.Text = IIf(IsDBNull(r.Item("description")), "", r.Item("description"))
        tx_SalesPrice.Text = IIf(IsDBNull(r.Item("LastSalesPrice")), 0, r.Item("LastSalesPrice"))
        Tx_PurchasePrice.Text = IIf(IsDBNull(r.Item("LastPurchasePrice")), 0, r.Item("LastPurchasePrice"))
        CheckBox_service.Checked = IIf(IsDBNull(r.Item("Service")), False, r.Item("Service"))
        CheckBox_fixedprice.Checked = IIf(IsDBNull(r.Item("fixedprc")), False, r.Item("fixedprc"))
        PictureBox_main.BackgroundImage = Nothing
        Dim ic As New System.Drawing.ImageConverter()
        ' ItemID_to_image is called twice: once to rule out DBNull, then for the bytes; an empty
        ' array leaves the picture blank.
        If Not IsDBNull(Class_center.ItemID_to_image(TX_itemID.Text)) Then
            Dim imgArray As Byte() = Class_center.ItemID_to_image(TX_itemID.Text)
            If imgArray.Length > 0 Then
                PictureBox_main.BackgroundImageLayout = ImageLayout.Zoom
                PictureBox_main.BackgroundImage = DirectCast(ic.ConvertFrom(imgArray), Image)
            End If
        End If
        ' ClearBeforeFill replaces the serials and history of the item opened before instead of
        ' adding to them.
        SerialsTableAdapter.ClearBeforeFill = True
        SerialsTableAdapter.FillByItemID(DataSet_serials.serials, TX_itemID.Text)
        TextBox_serials_total.Text = DataSet_serials.serials.Rows.Count
        Invoice_detailsTableAdapter.ClearBeforeFill = True
        Invoice_detailsTableAdapter.FillByitemID(DataSet_invoice.invoice_details, TX_itemID.Text)

        ' Save and Update are shown one at a time; the Enter key on the sales price goes to
        ' whichever is visible.
        BT_Save.Visible = False
        Bt_update.Visible = True
        Bt_update.Enabled = True
        TabControl1.SelectedTab = Tab_Base
        TabControl1.Top = 65
        TabControl1.Left = 8
        TabControl1.Visible = True
        TabControl1.BringToFront()
        TX_Name.Focus()
    End Sub

    ''' <summary>
    ''' Closes the editor and refills the list, so deletes and updates show in it.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TabControl1.Visible = False
        BT_Save.Visible = False
        Bt_update.Visible = False
        ItemsTableAdapter.Fill(DataSet_items.items)
        TextBox_filter_name.Focus()
    End Sub

    Private Sub BT_Save_Click(sender As Object, e As EventArgs) Handles BT_Save.Click
        ' For items, an id of 0, an empty name or an empty model blocks the save; for a service
        ' only the id and name matter, checked in the last branch. A service named "Repair" with
        ' no model passes this first test.
        If ((Me.TX_itemID.Text = 0) Or (TX_Name.Text.Trim.Length = 0) Or (TX_Model.Text.Trim.Length = 0)) And CheckBox_service.Checked = False Then
            MessageBox.Show("Please enter name and model of item", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            TX_Name.Focus()
            Exit Sub
        ElseIf Not IsNumeric(Tx_PurchasePrice.Text) Then
            MessageBox.Show("Please control Purchase price !")
            Tx_PurchasePrice.Focus()
            Exit Sub
        ElseIf Not IsNumeric(tx_SalesPrice.Text) Then
            MessageBox.Show("Please control Sales price !")
            tx_SalesPrice.Focus()
            Exit Sub
        ElseIf Me.tx_SalesPrice.Text = 0 And CheckBox_fixedprice.Checked Then
            MessageBox.Show("Fixed priced item should has a sales price" & vbCrLf & "Fixed priced items are editable by Admi users only", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            tx_SalesPrice.Focus()
            Exit Sub
        ElseIf (Me.TX_itemID.Text = 0 Or TX_Name.Text.Trim.Length = 0) And CheckBox_service.Checked Then
            MessageBox.Show("Please enter Name of Service", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            TX_Name.Focus()
            Exit Sub
        End If
        ' The barcode must be unused, but only when one is typed; a blank barcode skips the check.
        If Class_center.ItemBarcode_exists(TX_Barcode1.Text.Trim) And TX_Barcode1.Text.Trim.Length > 0 Then
            MessageBox.Show("Barcode:" & TX_Barcode1.Text & " has been entered before")
            TX_Barcode1.SelectAll()
            TX_Barcode1.Focus()
            Exit Sub
        End If
        ' Disabled and repainted before the blocking save so that a second click cannot start
        ' another save; Bt_New_Click enables it again after a successful save.
        BT_Save.Enabled = False
        BT_Save.Refresh()
        If Class_center.SaveNewItems(TX_itemID.Text, TX_ItemCode.Text, TX_Name.Text, TX_Model.Text, TX_Brand.Text, TX_Barcode1.Text, _
                        TX_PartNo.Text, PictureBox_main.BackgroundImage, TX_Country.Text, Tx_TRA.Text, TX_Color.Text, IIf(CheckBox_fixedprice.Checked, 1, 0), _
                        TextBox_comments.Text.Trim, CheckBox_service.Checked, Tx_PurchasePrice.Text, tx_SalesPrice.Text, Tx_PurchasePrice.Text) Then
            ' Writes the serials in the grid under the new id; the sender is BT_Save, so the
            ' serials step shows no message of its own.
            Button_saveSerials_Click(sender, e)
            MessageBox.Show("New item / service: " & TX_Name.Text & "  has been added", TX_Name.Text, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            ItemsTableAdapter.Fill(DataSet_items.items)
            ' Clears the form for the next item and fetches the next id.
            Bt_New_Click(sender, e)
        End If
    End Sub

    Private Sub Bt_update_Click(sender As Object, e As EventArgs) Handles Bt_update.Click
        ' Update needs an id and a name in every case, and a model only when the item is not a
        ' service.
        If Me.TX_itemID.Text = 0 Or TX_Name.Text.Trim.Length = 0 Or (TX_Model.Text.Trim.Length = 0 And CheckBox_service.Checked = False) Then
            MessageBox.Show(IIf(CheckBox_service.Checked, "Please enter Name of Service", "Please enter name and model of item"), "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            TX_Name.Focus()
            Exit Sub
        ElseIf Not IsNumeric(Tx_PurchasePrice.Text) Then
            MessageBox.Show("Please control Purchase price !")
            Tx_PurchasePrice.Focus()
            Exit Sub
        ElseIf Not IsNumeric(tx_SalesPrice.Text) Then
            MessageBox.Show("Please control Sales price !")
            tx_SalesPrice.Focus()
            Exit Sub
        ElseIf Me.tx_SalesPrice.Text = 0 And CheckBox_fixedprice.Checked Then
            MessageBox.Show("Fixed priced item should has a sales price" & vbCrLf & "Fixed priced items are editable by Admi users only", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            tx_SalesPrice.Focus()
            Exit Sub
        End If
        ' Disabled during the update and enabled again afterwards, whether or not the update
        ' succeeded.
        Bt_update.Enabled = False
        Bt_update.Refresh()
        If Class_center.UpdateItemsbyID(Me.TX_itemID.Text, 1, Me.TX_ItemCode.Text, TX_Name.Text, TX_Model.Text, TX_Brand.Text, TX_Barcode1.Text, _
        TX_PartNo.Text, PictureBox_main.BackgroundImage, TX_Country.Text, Tx_TRA.Text, TX_Color.Text, IIf(CheckBox_fixedprice.Checked, 1, 0), _
        TextBox_comments.Text.Trim, CheckBox_service.Checked, Tx_PurchasePrice.Text, tx_SalesPrice.Text, Tx_PurchasePrice.Text) Then
            ' The serials of the item are stored again from the grid (Button_saveSerials).
            Button_saveSerials_Click(sender, e)
            MessageBox.Show("Saved", TX_Name.Text, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            Button3_Click(sender, e)
        End If
        Bt_update.Enabled = True
    End Sub

    Private Sub BT_SelectPhoto_Click(sender As Object, e As EventArgs) Handles BT_SelectPhoto.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                PictureBox_main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
                ' The old image is disposed only after the new one is in place, so the box never
                ' shows a disposed image.
                Dim oldImage As System.Drawing.Image = PictureBox_main.BackgroundImage
                ' The file is read into memory first, so the image does not hold the file open.
                PictureBox_main.BackgroundImage = System.Drawing.Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
                If oldImage IsNot Nothing Then oldImage.Dispose()
            Catch ex As Exception
                ' A file that is not an image shows the error and leaves the previous picture in
                ' place.
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BT_Remove_Photo_Click(sender As Object, e As EventArgs) Handles BT_Remove_Photo.Click
        Dim oldImage As System.Drawing.Image = PictureBox_main.BackgroundImage
        PictureBox_main.BackgroundImage = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Form_items_barcodes_print.ShowDialog()
    End Sub

    Private Sub Bt_printList_Click(sender As Object, e As EventArgs) Handles Bt_printList.Click
        Form_items_print.ShowDialog()
    End Sub

    ' Ra: a random barcode that no item holds.
    Private Sub Button_random_Click(sender As Object, e As EventArgs) Handles Button_random.Click
        Dim rnd As New Random
        Do
            ' Random.Next excludes its upper bound, so barcodes are 8-digit numbers from 10000000
            ' to 99999999, drawn again until one is free.
            TX_Barcode1.Text = rnd.Next(10000000, 100000000).ToString
        Loop While Class_center.ItemBarcode_exists(TX_Barcode1.Text)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Label_serials.Text = "List of Serial numbers for item: " & TX_Name.Text
        ' Save Serials is offered only for an opened item; a new item's serials are saved together
        ' with the item.
        Button_saveSerials.Visible = Bt_update.Visible
        TabControl1.SelectedTab = TabPage_Serials
        Tx_serialNo.Focus()
    End Sub

    ' ADD ->: a new serial row for the item, saved with the item or by Save Serials / IMEI.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A serial number or an IMEI is enough; both empty adds nothing.
        If Tx_serialNo.Text.Trim.Length = 0 And TX_imei.Text.Trim.Length = 0 Then
            Tx_serialNo.Focus()
            Exit Sub
        End If
        ' The row is added first and then taken as the last row, so its fields are set after it is
        ' already in the table.
        DataSet_serials.serials.Rows.Add(DataSet_serials.serials.NewRow)
        Dim r As DataRow = DataSet_serials.serials.Rows(DataSet_serials.serials.Rows.Count - 1)
        r.Item("id") = TX_itemID.Text
        r.Item("itemid") = TX_itemID.Text
        ' The position after adding, counting from 1: the third serial gets 3; saving numbers the
        ' rows again from their grid order.
        r.Item("sortno") = DataSet_serials.serials.Rows.Count
        r.Item("serialno") = Tx_serialNo.Text.Trim
        r.Item("imei") = TX_imei.Text.Trim
        r.Item("imei02") = TX_imei02.Text.Trim
        r.Item("imei03") = TX_imei03.Text.Trim
        r.Item("imei04") = TX_imei04.Text.Trim
        r.Item("exist") = True
        r.Item("pprice") = Val(Tx_serials_purchasePrice.Text)
        r.Item("sprice") = Val(Tx_Serials_SalesPrice.Text)
        TextBox_serials_total.Text = SerialsBindingSource.Count
        Tx_serialNo.Text = ""
        TX_imei.Text = ""
        TX_imei02.Text = ""
        TX_imei03.Text = ""
        TX_imei04.Text = ""
        Tx_serialNo.Focus()
    End Sub

    ''' <summary>
    ''' Deletes every stored serial of the item and inserts the grid rows again, so the grid becomes
    ''' the full list; EndEdit first commits a cell still being edited.
    ''' </summary>
    Private Sub Button_saveSerials_Click(sender As Object, e As EventArgs) Handles Button_saveSerials.Click
        DataGridView_serials.EndEdit()
        Class_center.Delete_AllSerialNoofItemID(TX_itemID.Text)
        For i As Integer = 0 To DataGridView_serials.Rows.Count - 1
            With DataGridView_serials.Rows(i)
                ' The grid's empty new-row placeholder has no bound row and is skipped.
                If .IsNewRow Then Continue For
                Dim r As DataRowView = .DataBoundItem
                ' Sort numbers come from grid order (i + 1), an empty Exist counts as True, and
                ' the invoice and purchase links of the bound row are carried over so the rewrite
                ' keeps them.
                Class_center.Save_SerialNoforItemID(TX_itemID.Text, .Cells(Serial_Serialno_Column.Index).Value.ToString, i + 1, _
                    .Cells(imei_column.Index).Value.ToString, .Cells(imei02_column.Index).Value.ToString, .Cells(imei03_column.Index).Value.ToString, _
                    .Cells(imei04_column.Index).Value.ToString, TX_itemID.Text, IIf(IsDBNull(.Cells(Serial_Exist_Column.Index).Value), True, .Cells(Serial_Exist_Column.Index).Value), _
                    Val(.Cells(Serial_pprice_column.Index).Value.ToString), Val(.Cells(Serial_sprice_column.Index).Value.ToString), 0, _
                    r("invno").ToString, r("purno").ToString, Val(r("InvID").ToString), Val(r("purID").ToString))
            End With
        Next
        SerialsTableAdapter.FillByItemID(DataSet_serials.serials, TX_itemID.Text)
        TextBox_serials_total.Text = DataSet_serials.serials.Rows.Count
        ' The message shows only when the button itself was clicked, not when Save or Update call
        ' this.
        If sender Is Button_saveSerials Then MsgBox("Serial numbers / IMEI of item: " & TX_Name.Text & " have been saved")
    End Sub

    ' The delete cell removes the serial from the item.
    Private Sub DataGridView_serials_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_serials.CellContentClick
        If e.RowIndex < 0 Or e.ColumnIndex <> Serial_delete_column.Index Then Exit Sub
        With DataGridView_serials.Rows(e.RowIndex)
            ' The serial is deleted from the database at once, matched by serial number, IMEI and
            ' item id, before it leaves the grid.
            Class_center.Delete_SerialNoforItemID(.Cells(Serial_Serialno_Column.Index).Value.ToString, .Cells(imei_column.Index).Value.ToString, TX_itemID.Text)
        End With
        SerialsBindingSource.RemoveAt(e.RowIndex)
        TextBox_serials_total.Text = SerialsBindingSource.Count
    End Sub

    Private Sub DataGridView_itemHistory_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_itemHistory.CellClick
        ' A click on any cell selects the whole history row.
        If e.RowIndex > -1 Then DataGridView_itemHistory.Rows(e.RowIndex).Selected = True
    End Sub

    ' The view cell of a history row prints / previews its voucher.
    Private Sub DataGridView_itemHistory_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_itemHistory.CellContentClick
        If e.RowIndex < 0 Or e.ColumnIndex <> _Column_view_voucher_history.Index Then Exit Sub
        ' The report form reads its invoice id and voucher type from these text boxes, so they are
        ' set before it is shown.
        Form_report_invoice.Tx_invoiceID.Text = DataGridView_itemHistory.Rows(e.RowIndex).Cells(_Column_history_InvoiceID.Index).Value
        Form_report_invoice.TextBox_voucherTypre.Text = DataGridView_itemHistory.Rows(e.RowIndex).Cells(_Column_history_Vtype.Index).Value
        Form_report_invoice.ShowDialog()
    End Sub

    ''' <summary>
    ''' Enter moves year → purchase price → sales price → Update or Save.
    ''' </summary>
    Private Sub TX_item_year_KeyDown(sender As Object, e As KeyEventArgs) Handles TX_item_year.KeyDown
        If e.KeyCode = Keys.Enter Then Tx_PurchasePrice.Focus()
    End Sub

    Private Sub Tx_PurchasePrice_KeyDown(sender As Object, e As KeyEventArgs) Handles Tx_PurchasePrice.KeyDown
        If e.KeyCode = Keys.Enter Then tx_SalesPrice.Focus()
    End Sub

    Private Sub tx_SalesPrice_KeyDown(sender As Object, e As KeyEventArgs) Handles tx_SalesPrice.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Bt_update.Visible Then Bt_update.Focus() Else BT_Save.Focus()
        End If
    End Sub

    ' As in Form_list_goods: each typed word must be in name, brand, model, barcode1 or color.
    Private Sub TextBox_filter_name_TextChanged(sender As Object, e As EventArgs) Handles TextBox_filter_name.TextChanged
        ListBox1.Items.Clear()
        ' Each space-separated word becomes one list entry; repeated spaces give no empty words.
        For Each ss As String In TextBox_filter_name.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            ListBox1.Items.Add(ss)
        Next
        Dim s As String = ""
        For i As Integer = 0 To ListBox1.Items.Count - 1
            Dim aa As String = EscapeFilterValue(ListBox1.Items(i).ToString.Trim)
            If i > 0 Then s += " and "
            ' Words are joined by AND, columns by OR: "red nokia" keeps rows where red is found in
            ' one of the five columns and nokia in one of them as well; no words gives an empty
            ' filter, which shows all rows.
            s += "(name like '%" & aa & "%' or brand like '%" & aa & "%' or model like '%" & aa & "%' or barcode1 like '%" & aa & "%' or color like '%" & aa & "%')"
        Next
        ItemsBindingSource.Filter = s
    End Sub

    ''' <summary>
    ''' In a DataView LIKE pattern, [ ] * and % are special, so each is wrapped in brackets to match
    ''' literally, and a quote is doubled to stay inside the string: "50%" becomes "50[%]", "O'Neil"
    ''' becomes "O''Neil".
    ''' </summary>
    Private Function EscapeFilterValue(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            Select Case c
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function
End Class
