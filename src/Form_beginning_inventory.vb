''' <summary>
''' Lets an operator set each item's beginning inventory quantity and prices in a grid, then saves
''' them row by row. On first show it runs a beginning-price update and fills the items table. Text
''' typed in the filter box is split into space-separated terms that go through ListBox1 into a
''' BindingSource filter, narrowing the grid. Scanning a barcode and pressing Enter adds one to the
''' matching row's quantity, and a grid button queues a row's item for label printing with that
''' quantity as the print count. Posting walks every grid row, writes 0 into DBNull cells and saves
''' each row that has an item ID.
''' </summary>
Public Class Form_beginning_inventory
    Private Sub Form_beginning_inventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A user ID of zero leaves the operator name blank; in both branches the ID itself is
        ' shown.
        If Class_users.Talvovio_userid = 0 Then
            Me.tx_Operator_id.Text = Class_users.Talvovio_userid
            Me.Tx_OperatorName.Text = ""
        Else

            Me.tx_Operator_id.Text = Class_users.Talvovio_userid
            Me.Tx_OperatorName.Text = Class_users.Talvovio_userName
        End If
    End Sub
    Private Sub TextBox_filter_name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_filter_name.TextChanged
        Dim txt As String
        txt = Me.TextBox_filter_name.Text.Replace("/", "\")
        ' Both Replace calls read the textbox, so txt ends up as the box text with each backslash
        ' turned into a forward slash, e.g. a\b becomes a/b.
        txt = Me.TextBox_filter_name.Text.Replace("\", "/")


        ' ListBox1 holds the search terms that filter() reads, so it is emptied before the new
        ' terms are added.
        ListBox1.Items.Clear()
        ListBox1.Refresh()
        Dim long1 As Integer
        Dim x As Integer

        ' With no space, the normalized text becomes the single search term, so an empty box adds ""
        ' and the filter below becomes like '%%'.
        long1 = txt.IndexOf(" ")
        If long1 = -1 Then
            ' there is no "space" 
            ListBox1.Items.Add(txt)
            filter()
        Else
            Dim aya1 As String
            aya1 = ""

            ' Splits on single spaces, adding a term at each space and at the last character; runs
            ' of spaces give empty pieces that are skipped, so "red  shoe " yields red and shoe.
            ' Text made only of spaces adds no term at all.
            For x = 0 To txt.Length - 1
                If txt.Substring(x, 1) = " " Then
                    ' read left of it 
                    If aya1.Length > 0 Then
                        ListBox1.Items.Add(aya1)
                    End If
                    aya1 = ""
                Else
                    aya1 = aya1 + txt.Substring(x, 1)
                    If x = txt.Length - 1 Then
                        ' read left of it 
                        If aya1.Length > 0 Then
                            ListBox1.Items.Add(aya1)
                        End If
                    End If
                End If
            Next
            filter()
        End If
    End Sub

    Sub filter()
        Dim x As Int32
        Dim FILTERTEXT As String
        Dim Text_to_filter As String
        FILTERTEXT = ""
        Text_to_filter = ""
        ' The single-term case is rebuilt by the first pass of the loop below, which produces the
        ' same test wrapped in parentheses.
        If Me.ListBox1.Items.Count = 1 Then
            Text_to_filter = EscapeFilterValue(CStr(Me.ListBox1.Items(0)))
            FILTERTEXT = "name like '%" & Text_to_filter & "%' or brand like '%" & Text_to_filter & "%' or model like '%" & Text_to_filter & "%' or barcode1 like '%" & Text_to_filter & "%' or color like '%" & Text_to_filter & "%'"
        End If
        ' Each term must appear in at least one of name, brand, model, barcode1 or color, and the
        ' terms are joined with and; for red shoe the filter is (name like '%red%' or ...) and (
        ' name like '%shoe%' or ...).
        For x = 0 To Me.ListBox1.Items.Count - 1
            Text_to_filter = EscapeFilterValue(CStr(Me.ListBox1.Items(x)))
            If x = 0 Then
                FILTERTEXT = "(name like '%" & Text_to_filter & "%' or brand like '%" & Text_to_filter & "%' or model like '%" & Text_to_filter & "%' or barcode1 like '%" & Text_to_filter & "%' or color like '%" & Text_to_filter & "%')"
            Else
                FILTERTEXT = FILTERTEXT & " and ( name like '%" & Text_to_filter & "%' or brand like '%" & Text_to_filter & "%' or model like '%" & Text_to_filter & "%' or barcode1 like '%" & Text_to_filter & "%' or color like '%" & Text_to_filter & "%')"

            End If

        Next
        ' With no terms the filter is empty, which makes the BindingSource show every row.
        Me.ItemsBindingSource.Filter = FILTERTEXT
    End Sub

    ''' <summary>
    ''' Makes a term fit inside a quoted LIKE in a DataColumn expression: brackets around [, ], *
    ''' and % make them literal characters, and a quote is doubled to stay inside the string
    ''' literal, so 50% becomes 50[%] and O'Neil becomes O''Neil.
    ''' </summary>
    Private Function EscapeFilterValue(ByVal value As String) As String
        If value Is Nothing Then Return ""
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

    Private Sub BT_post_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_post.Click
        ProgressBar1.Value = 0
        GroupBox_wait.Visible = True
        GroupBox_wait.Refresh()
        Dim ItemID, nb As Integer
        Dim qty, lastsalesprice, lastpurchaseprice, beginningPrice As Decimal

        ItemID = 0
        qty = 0
        lastsalesprice = 0
        lastpurchaseprice = 0
        beginningPrice = 0
        ' nb is the last row index, not the row count.
        nb = Me.DataGridView1.Rows.Count - 1
        For i As Integer = 0 To nb
            ' DBNull quantities and prices are written back into the grid as 0 before reading, so
            ' the Decimal conversions below get a number and the grid shows what was saved.
            If IsDBNull(Me.DataGridView1.Rows(i).Cells(Me.beginningInventory_column.Name).Value) Then
                Me.DataGridView1.Rows(i).Cells(Me.beginningInventory_column.Name).Value = 0
            End If
            If IsDBNull(Me.DataGridView1.Rows(i).Cells(Me.column_LastSalesPrice.Name).Value) Then
                Me.DataGridView1.Rows(i).Cells(Me.column_LastSalesPrice.Name).Value = 0
            End If
            If IsDBNull(Me.DataGridView1.Rows(i).Cells(Me.column_LastPurchasePrice.Name).Value) Then
                Me.DataGridView1.Rows(i).Cells(Me.column_LastPurchasePrice.Name).Value = 0
            End If
            If IsDBNull(Me.DataGridView1.Rows(i).Cells(Me.beginningInventory_column.Name).Value) Then
                Me.DataGridView1.Rows(i).Cells(Me.beginningInventory_column.Name).Value = 0
            End If

            ' Rows without an item ID are not saved but still advance the progress bar.
            If Not IsDBNull(Me.DataGridView1.Rows(i).Cells(Me.Id_Column.Name).Value) Then

                ItemID = Me.DataGridView1.Rows(i).Cells(Me.Id_Column.Name).Value
                qty = Me.DataGridView1.Rows(i).Cells(Me.beginningInventory_column.Name).Value
                lastsalesprice = Me.DataGridView1.Rows(i).Cells(Me.column_LastSalesPrice.Name).Value
                lastpurchaseprice = Me.DataGridView1.Rows(i).Cells(Me.column_LastPurchasePrice.Name).Value

                If IsDBNull(Me.DataGridView1.Rows(i).Cells(Me.column_beginningPrice.Name).Value) Then
                    Me.DataGridView1.Rows(i).Cells(Me.column_beginningPrice.Name).Value = 0
                End If
                beginningPrice = Me.DataGridView1.Rows(i).Cells(Me.column_beginningPrice.Name).Value
                Class_center.Save_Inventory_sales_purchasePrice2itemID(ItemID, qty, lastsalesprice, lastpurchaseprice, beginningPrice)
            End If
            ' Progress is i*100/nb truncated, so with 5 rows (nb 4) row 2 shows 50 and the last
            ' row 100; a single row has nb 0 and goes straight to 100, avoiding a division by
            ' zero.
            If nb > 0 Then
                ProgressBar1.Value = Int((i * 100) / nb)
            Else
                ProgressBar1.Value = 100
            End If
        Next
        MessageBox.Show("Beginning inventory of items has been saved", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        GroupBox_wait.Visible = False
        GroupBox_wait.Refresh()
    End Sub

    Private Sub Tx_barcode_toAdd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tx_barcode_toAdd.KeyPress
        ' Only the Enter key (character 13) triggers a lookup; other keys type into the box as
        ' usual.
        If e.KeyChar = Chr(13) Then

            ' test if the textbox is blank or has spaces in it 
            If Me.Tx_barcode_toAdd.Text.Trim.Length > 0 Then
                ' point to the textbox do whatever you need to do
                Dim itemID As Integer
                itemID = Class_center.barcode1_to_itemID(Me.Tx_barcode_toAdd.Text.Trim)
                ' An ID above zero means the barcode was found; the grid is then searched for the
                ' row with that item ID.
                If itemID > 0 Then
                    For i As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                        If Me.DataGridView1.Rows(i).Cells(Me.Id_Column.Name).Value = itemID Then
                            If IsDBNull(Me.DataGridView1.Rows(i).Cells(Me.beginningInventory_column.Name).Value) Then
                                Me.DataGridView1.Rows(i).Cells(Me.beginningInventory_column.Name).Value = 0
                            End If
                            ' Each scan adds one to the row's quantity, so three scans raise it by
                            ' 3, with a DBNull start counted as 0. The loop stops at the first
                            ' match; if no row has the ID, nothing changes and the barcode stays
                            ' in the box.
                            Me.DataGridView1.Rows(i).Cells(Me.beginningInventory_column.Name).Value = Me.DataGridView1.Rows(i).Cells(Me.beginningInventory_column.Name).Value + 1
                            System.Media.SystemSounds.Beep.Play()
                            Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(i).Cells(Me.Id_Column.Name)
                            Me.DataGridView1.Refresh()
                            Me.Tx_barcode_toAdd.Text = ""
                            Me.Tx_barcode_toAdd.Focus()
                            Exit For
                        End If
                    Next

                Else
                    ' An unknown barcode plays a run of system sounds, shows the code in a message
                    ' and clears the box for the next scan.
                    System.Media.SystemSounds.Asterisk.Play()
                    System.Media.SystemSounds.Beep.Play()
                    System.Media.SystemSounds.Question.Play()
                    System.Media.SystemSounds.Asterisk.Play()
                    System.Media.SystemSounds.Beep.Play()
                    System.Media.SystemSounds.Question.Play()
                    System.Media.SystemSounds.Asterisk.Play()
                    System.Media.SystemSounds.Beep.Play()
                    System.Media.SystemSounds.Question.Play()
                    System.Media.SystemSounds.Asterisk.Play()
                    System.Media.SystemSounds.Beep.Play()
                    System.Media.SystemSounds.Question.Play()
                    System.Media.SystemSounds.Asterisk.Play()
                    MsgBox("Barcode:" & Me.Tx_barcode_toAdd.Text & " does'nt exist")
                    Me.Tx_barcode_toAdd.Text = ""
                    Me.Tx_barcode_toAdd.Focus()
                End If

            End If

        End If
    End Sub

    Private Sub Tx_barcode_toAdd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx_barcode_toAdd.TextChanged

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Only clicks on the label-print button column are handled; a RowIndex of -1 is the header
        ' row.
        If e.ColumnIndex = Me.Column_add_to_label_print.Index AndAlso e.RowIndex >= 0 Then
            ' The No button is the default, so pressing Enter at the prompt queues nothing.
            If MessageBox.Show("Are you sure to add this item to add print labels ?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                Dim ItemId, nbofprints As Integer
                ItemId = 0
                ItemId = Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Id_Column.Name).Value
                ' The beginning quantity doubles as the number of labels to print; a DBNull
                ' quantity or price counts as zero.
                nbofprints = If(IsDBNull(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.beginningInventory_column.Name).Value), 0, Me.DataGridView1.Rows(e.RowIndex).Cells(Me.beginningInventory_column.Name).Value)
                Dim BPrice, LastSalesPrice As Decimal
                BPrice = If(IsDBNull(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.column_beginningPrice.Name).Value), 0D, Me.DataGridView1.Rows(e.RowIndex).Cells(Me.column_beginningPrice.Name).Value)

                LastSalesPrice = If(IsDBNull(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.column_LastSalesPrice.Name).Value), 0D, Me.DataGridView1.Rows(e.RowIndex).Cells(Me.column_LastSalesPrice.Name).Value)

                Dim LastID As Integer

                ' LastID is fetched once and passed to both calls below, so the posted purchase
                ' price-code record and the saved sales price share the same ID, in base currency.
                LastID = Class_invoices.LastIDforpricecode()
                Class_invoices.PostNewpricecode_purchase(LastID, ItemId, nbofprints, 0, 0, BPrice, 0, Class_center.CurrencySymbol2id(Class_center.BaseCurrencySymbol()), "", True, False, nbofprints)
                Class_barcode.SaveSalesPrice(LastID, LastSalesPrice, nbofprints)

                MsgBox("Added to print of barcode label")

            End If
        End If
    End Sub

    Private Sub Form_beginning_inventory_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The fill runs on Shown rather than Load, so the form is already on screen while the
        ' items load.
        ' The hidden checkbox is a flag that makes Stp_Updateitems_beginningPrice run at most once
        ' for this form instance.
        If Me.CheckBox_loaded.Checked = True Then

        Else
            Class_center.Stp_Updateitems_beginningPrice()
            Me.CheckBox_loaded.Checked = True
        End If
        ' The items table is refilled on every Shown event, after the beginning-price update on
        ' the first one.
        Me.ItemsTableAdapter.Fill(Me.DataSet_items.items)
        ' The voucher number is always set to the fixed text BSI-1.
        Me.tx_voucherNo.Text = "BSI-1"
        ' Focus goes to the filter box so the operator can start typing a search at once.
        Me.TextBox_filter_name.Focus()
    End Sub
End Class
