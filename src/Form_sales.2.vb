' Runs a sales invoice entry screen. On load it applies translation and profile options, fills the
' store and buyer combos, and then either zeroes the totals and starts a new invoice or re-sums
' the existing lines. Enter in the buyer ID box picks or looks up a customer. Edits in the grid's
' barcode, item ID, IMEI, line-total and quantity columns fill in item data, prices and flags
' before calculate_total re-sums the invoice. The default instances of Form_buyer_list and
' Form_list_goods are shown modally, and their controls are read afterwards as the result.
' SendKeys TAB skips cells the user should not edit.
Partial Public Class Form_sales
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The setup block runs only while CheckBox_loaded is unchecked. The reset-or-recalculate step
    ''' after it runs on every load.
    ''' </summary>
    Private Sub Form_sales_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Me.CheckBox_loaded.Checked = False Then
            ' Index 0 of the MDI parent's language combo leaves the form untranslated. Any other
            ' selection calls translater.
            If MDIParent1.ComboBox_language.SelectedIndex = 0 Then
            Else
                translater()
            End If

            ' Passes the current states of the header form's option checkboxes and this form's
            ' barcode-focus checkbox. The column visibility lines below read those header
            ' checkboxes after this call, so the call must come first.
            read_options_of_ActiveProfile(Form_invoice_header.CheckBox_IMEI_option.Checked, _
                                          Form_invoice_header.CheckBox_IMEI_purchase_option.Checked, _
                                          Form_invoice_header.CheckBox_option_purchase_year.Checked, _
                                          Form_invoice_header.CheckBox_year_option.Checked, _
                                          Form_invoice_header.CheckBox_activePriceCode.Checked, _
                                          Me.CheckBox_focusBarcodeRow.Checked)

            Form_invoice_header.Refresh()
            ' The IMEI and year grid columns follow the header options, so turning an option off
            ' hides its column.
            Me.Column_imei.Visible = Form_invoice_header.CheckBox_IMEI_option.Checked
            Me.itemyear_column.Visible = Form_invoice_header.CheckBox_year_option.Checked
            Dim lsts As List(Of String) = listofStores()
            ' With no stores on record, one store is added and the list is re-read. This gives the
            ' combo an entry for SelectedIndex = 0, which would throw on an empty list.
            If lsts.Count = 0 Then
                AddNewStores(1, "General Warehouse", "", "", "", "", "", "")
                lsts = listofStores()
            End If
            Me.ComboBox_stores.Items.Clear()
            For a = 0 To lsts.Count - 1
                Me.ComboBox_stores.Items.Add(lsts(a))
            Next
            Me.ComboBox_stores.SelectedIndex = 0

            ' Buyers get no default selection, unlike stores.
            Dim lst As List(Of String) = listofBuyers()
            Me.ComboBox_buyers.Items.Clear()
            For a = 0 To lst.Count - 1
                Me.ComboBox_buyers.Items.Add(lst(a))
            Next
            combo_currency_arange()
        Else
            Me.CheckBox_loaded.Checked = True
        End If

        ' When GroupBox_buttons is visible, every total box and the buyer ID are set to 0 and
        ' Bt_new_Click runs with the load's own sender and args. When it is hidden, the lines
        ' already shown are only re-summed.
        If Me.GroupBox_buttons.Visible Then
            Me.Tx_subTotal.Text = 0
            Me.Tx_extra.Text = 0
            Me.tx_discount.Text = 0
            Me.tx_taxAmount.Text = 0
            Me.Tx_Total.Text = 0
            Me.Tx_Total_paid.Text = 0
            Me.tx_buyerID.Text = 0
            Me.Bt_new_Click(sender, e)
        Else
            calculate_total()
        End If
    End Sub

    ''' <summary>
    ''' An empty box is first set to "0" so the numeric tests below see a number. Enter with 0 opens
    ''' the customer picker, Enter with a positive integer looks the buyer up, and Enter with other
    ''' text clears the buyer fields.
    ''' </summary>
    Private Sub tx_buyerID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx_buyerID.KeyPress
        If Me.tx_buyerID.Text.Trim.Length = 0 Then Me.tx_buyerID.Text = 0
        ' IsNumeric is tested before the string is compared with 0, so text such as letters never
        ' reaches that numeric conversion.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) And IsNumeric(tx_buyerID.Text) AndAlso tx_buyerID.Text = 0 Then
            ' CheckBox_selected is cleared before ShowDialog, so a pick left over from an earlier
            ' use of the same form instance is not read as a new one.
            Form_buyer_list.CheckBox_selected.Checked = False
            Form_buyer_list.CheckBox_Customers.Checked = True
            Form_buyer_list.ShowDialog()
            If Form_buyer_list.CheckBox_selected.Checked Then
                Me.tx_buyerID.Text = Form_buyer_list.tx_customerCode.Text
                Me.ComboBox_buyers.Text = Form_buyer_list.tx_customerName.Text
                ' Moves focus to the next tab stop after the buyer box, wrapping past the last
                ' control.
                Me.SelectNextControl(DirectCast(sender, Control), True, True, True, True)
            Else
                MessageBox.Show("Please select a client", "", MessageBoxButtons.OK, _
                                MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, _
                                MessageBoxOptions.RightAlign, False)
                Me.tx_buyerID.Focus()
            End If

        End If

        ' OrElse keeps the "> 0" conversion from running on non-numeric text.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) And (Not IsNumeric(tx_buyerID.Text) OrElse tx_buyerID.Text > 0) Then
            ' Only text that parses as an Integer reaches the lookup. For example, "2.5" passes
            ' IsNumeric above but fails here, so name, phone and address are blanked.
            If Integer.TryParse(Me.tx_buyerID.Text, 7) Then
                If Integer.Parse(Me.tx_buyerID.Text) > 0 Then
                    findbuyer()
                    Me.DataGridView1.Focus()
                End If
            Else
                Me.ComboBox_buyers.Text = ""
                Me.Tx_Buyer_phone.Text = ""
                Me.Tx_Buyer_address.Text = ""

            End If
        End If
    End Sub

    ''' <summary>
    ''' Each field is filled from tx_buyerID through CInt, so callers must ensure the box holds an
    ''' integer. Refresh repaints the three controls at once instead of waiting for the next paint.
    ''' </summary>
    Sub findbuyer()
        Me.ComboBox_buyers.Text = IDtoaccName(CInt(Me.tx_buyerID.Text))
        Me.Tx_Buyer_phone.Text = AccountID_to_tel(CInt(Me.tx_buyerID.Text))
        Me.Tx_Buyer_address.Text = AccountID_to_address(CInt(Me.tx_buyerID.Text))
        Me.ComboBox_buyers.Refresh()
        Me.Tx_Buyer_phone.Refresh()
        Me.Tx_Buyer_address.Refresh()
    End Sub


    ''' <summary>
    ''' Cells the user should not edit are skipped by sending TAB: sort number, line total and the
    ''' fixed-price flag always; quantity when the row carries an IMEI; price on fixed-price rows
    ''' for some users. SendKeys goes to the active window, so this relies on the grid having focus.
    ''' </summary>
    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter

        If e.ColumnIndex = Me.Sortno_Column.Index Or e.ColumnIndex = Me.Total_Column.Index _
           Or e.ColumnIndex = Me.fixedprcitem_column.Index Then
            SendKeys.Send("{TAB}")
        End If
        ' If the IMEI cell is Nothing, ToString throws and the empty Catch swallows it, so such a
        ' row just does not skip quantity.
        Try

        If e.ColumnIndex = Me.Qty_Column.Index And Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Column_imei.Index).Value.ToString.Trim.Length > 0 Then
            SendKeys.Send("{TAB}")
        End If

        Catch ex As Exception
        End Try

        If e.ColumnIndex = Me.ItemID_Column.Index Then
        End If

        ' The DBNull test must come first because comparing DBNull with 1 would throw. Admins and
        ' Talvovio_userid 0 can still edit the price of a fixed-price row.
        If Not IsDBNull(Me.DataGridView1.Rows(e.RowIndex).Cells(fixedprcitem_column.Index).Value) Then
            If e.ColumnIndex = Me.Price_Column.Index And _
            Me.DataGridView1.Rows(e.RowIndex).Cells(fixedprcitem_column.Index).Value = 1 And _
            checkAdminofUser(Talvovio_userid) = False And Talvovio_userid <> 0 Then

                SendKeys.Send("{TAB}")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Dispatches on the edited column (barcode text, item ID, line total, quantity or IMEI). Each
    ''' branch writes other cells of the same row, and the method ends with calculate_total except
    ''' on a duplicate IMEI.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        If e.ColumnIndex = Me.itemIDtxt_Column.Index Then
            If IsNothing(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.itemIDtxt_Column.Index).Value) Or _
               (IsDBNull(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.itemIDtxt_Column.Index).Value)) Then
                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index).Value = ""
            End If

            Dim numb As Integer = 0
            Dim _txt As String = Me.DataGridView1.Rows(e.RowIndex).Cells(Me.itemIDtxt_Column.Name).Value.ToString.Trim


            ' The trimmed barcode is turned into an item ID, which is stored even when no item
            ' matches. ItemID_exists then decides whether description, quantity 1 and last sales
            ' price are filled.
            numb = barcode1_to_itemID(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.itemIDtxt_Column.Name).Value.ToString.Trim)
            Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index).Value = numb

            If ItemID_exists(numb) Then
                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemDescrption_Column.Index).Value = ItemID_to_FullNameProduct(numb)
                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Qty_Column.Index).Value = 1
                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Price_Column.Index).Value = ItemID_to_LastSalesPrice(numb)
                If Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Price_Column.Index).Value = 0 Then

                End If

                ' The next cell is the IMEI column when it is visible. Otherwise it is price when
                ' the price is 0, so the user can type one; if not, AddRow starts a new line. The
                ' row is taken from InvoicedetailsBindingSource.Position, not e.RowIndex.
                If Me.Column_imei.Visible Then
                    Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Me.Column_imei.Index)
                Else
                    If Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Price_Column.Index).Value = 0 Then
                        Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Me.Price_Column.Index)
                    Else
                        AddRow()
                    End If
                End If
            Else

            End If

            ' The fixed-price flag is refreshed from the ID column whether or not the item was
            ' found.
            Dim Fixed_price_item As Boolean = ItemID_to_fixedprc(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index).Value)
            Me.DataGridView1.Rows(e.RowIndex).Cells(Me.fixedprcitem_column.Name).Value = Fixed_price_item
        End If

        ' A missing or unknown ID opens the goods list and copies its code, service flag and
        ' picture. A known ID keeps its row but gets a quantity default, fixed-price flag, last
        ' sales price and new totals.
        If e.ColumnIndex = Me.ItemID_Column.Index Then
            Dim Itemt_ext As Integer = 0, thereisitem As Boolean
            If Not IsDBNull(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index).Value) Then
                Itemt_ext = CInt(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index).Value)
                thereisitem = ItemID_exists(Itemt_ext)
            Else
                thereisitem = False
            End If

            ' The image cell is cleared first, so an earlier item's picture does not stay on a row
            ' whose new item has none.
            Me.DataGridView1.Rows(e.RowIndex).Cells(Me.image_column.Index).Value = Nothing
            Dim imgArray As Byte() = Nothing

            If Not thereisitem Then
                Form_list_goods.ShowDialog()

                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.isservice_column.Index).Value = Form_list_goods.CheckBox_isService.Checked

                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.image_column.Index).Value = Form_list_goods.PictureBox_main.BackgroundImage
                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index).Value = Form_list_goods.Tx_code.Text
                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Qty_Column.Index).Value = 1
                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Price_Column.Index).Value = ItemID_to_LastSalesPrice(Form_list_goods.Tx_code.Text)

                Dim Fixed_price_item As Boolean = ItemID_to_fixedprc(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index).Value)
                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.fixedprcitem_column.Index).Value = Fixed_price_item

            Else
                ' DBNull is tested before the comparison with 0, which would otherwise throw. Both
                ' empty and zero quantities become 1.
                If IsDBNull(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Qty_Column.Index).Value) Then

                    Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Qty_Column.Index).Value = 1

                ElseIf Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Qty_Column.Index).Value = 0 Then

                    Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Qty_Column.Index).Value = 1

                End If

                Dim Fixed_price_item As Boolean = ItemID_to_fixedprc(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index).Value)
                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.fixedprcitem_column.Name).Value = Fixed_price_item
                ' The price is always overwritten with the last sales price, so a price typed
                ' earlier on this row is replaced when its ID is edited again.
                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Price_Column.Index).Value = ItemID_to_LastSalesPrice(Itemt_ext)
                Me.DataGridView1.Refresh()
                calculate_total()
            End If

            Dim ic As New System.Drawing.ImageConverter()
            ' When the image lookup gives bytes, ImageConverter.ConvertFrom turns them into an
            ' Image for both the preview box and the row's image cell. An empty array leaves both
            ' unchanged.
            If IsDBNull(ItemID_to_image(Itemt_ext)) Then
            Else
                imgArray = ItemID_to_image(Itemt_ext)
                If imgArray.Length > 0 Then
                    PictureBox1.BackgroundImage = DirectCast(ic.ConvertFrom(imgArray), Image)
                    PictureBox1.Refresh()
                    Me.DataGridView1.Rows(e.RowIndex).Cells(Me.image_column.Index).Value = ic.ConvertFrom(imgArray)
                End If
            End If
        End If

        ' The typed line total is treated as tax-inclusive and split back: net = total * 100 /
        ' (100 + rate), and price = net / qty. For example, a total of 115 at rate 15 gives a net
        ' of 100, and with qty 4 the price is 25. The qty > 0 test prevents division by zero.
        If e.ColumnIndex = Me.Total_amount_main_column.Index Then

            If Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Qty_Column.Index).Value > 0 Then


                ' CDec throws if the tax percent box holds non-numeric text.
                Dim taxmount As Decimal = CDec(Me.tx_taxAmountPercent.Text)
                Dim totam As Decimal = CDec(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Total_amount_main_column.Index).Value)
                Dim totam2 As Decimal = ((totam * 100) / (100 + taxmount))


                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Total_Column.Index).Value = totam2
                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Price_Column.Index).Value = totam2 / Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Qty_Column.Index).Value
            End If

        End If

        ' A row carrying an IMEI is held at quantity 1. Any other value shows a message and is
        ' reset. The Catch absorbs the error from a Nothing IMEI cell.
        Try
            If e.ColumnIndex = Me.Qty_Column.Index Then
                If Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Column_imei.Index).Value.ToString.Trim.Length > 0 And _
                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Qty_Column.Index).Value <> 1 Then

                    MsgBox("Mobile with IMEI could not be more than 1 quantity")
                    Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Qty_Column.Index).Value = 1
                End If
            End If

        Catch ex As Exception

        End Try

        ' Duplicates are found by counting the rows whose trimmed IMEI equals this one. The edited
        ' row counts itself, so qty > 1 means another row has it. For example, the same IMEI on
        ' rows 0 and 3 gives qty 2, so the cell is cleared and Exit Sub skips the totals.
        If e.ColumnIndex = Me.Column_imei.Index Then


            If Not IsNothing(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Column_imei.Index).Value) Then
                If Not IsDBNull(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Column_imei.Index).Value) Then
                    Dim str As String = Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Column_imei.Index).Value.ToString.Trim
                    Dim qty As Integer = 0
                    For a = 0 To Me.DataGridView1.Rows.Count - 1
                        If Convert.ToString(Me.DataGridView1.Rows(a).Cells(Me.Column_imei.Index).Value).Trim = str Then
                            qty = qty + 1
                        End If
                    Next
                    If qty > 1 Then
                        MsgBox("IMEI: " + str + " has been entered in this invoice")
                        Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Column_imei.Index).Value = ""
                        Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Column_imei.Index)
                        Exit Sub
                    End If
                End If
            End If
            Dim _isitemcode As Boolean = False



            Dim toStr As String = CStr(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Column_imei.Index).Value)
            toStr = toStr.Trim
            ' With the price-code option on and at least 6 characters, text starting "_i" (any
            ' case) is a price code. So is text starting "*" that contains "**", because And binds
            ' tighter than Or.
            If toStr.Length >= 6 And Form_invoice_header.CheckBox_activePriceCode.Checked Then
                If toStr.Substring(0, 2).ToLower = "_i" Or _
                    toStr.Substring(0, 1).ToLower = "*" And toStr.Contains("**") Then
                    _isitemcode = True
                Else
                    _isitemcode = False
                End If
            End If

            If _isitemcode Then
                ' The scanned price code supplies the item ID, price code ID and price. The IMEI
                ' cell is cleared because the text was not an IMEI, and focus then moves to the
                ' IMEI cell of the newly added last row for the next scan.
                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index).Value = priceCode2itemid(toStr)
                Dim idd As Integer = priceCode2id(toStr)
                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.pricecode_column_main.Index).Value = idd
                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Price_Column.Index).Value = PriceCodeIDtoSalesPrice(idd)
                Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Column_imei.Index).Value = ""
                toStr = ""
                fillItemDescription(e.RowIndex)
                calculate_total()
                AddRow()
                Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(Me.DataGridView1.Rows.Count - 1).Cells(Me.Column_imei.Index)
            Else
                ' Only IMEIs accepted by IMEI2QtyExist are used. Quantity is forced to 1, and the
                ' price comes from imei2SalesPrice, falling back to the item's last sales price
                ' when it is 0. An item ID of 0 or less sends the user to the ID column instead.
                If IMEI2QtyExist(toStr) Then
                    Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index).Value = IMEI2itemid(toStr.Trim)
                    If Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index).Value > 0 Then
                        Dim itemjndd As Integer = CInt(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index).Value)
                        Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemDescrption_Column.Index).Value = ItemID_to_FullNameProduct(itemjndd)
                        Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Qty_Column.Index).Value = 1
                        Dim prc As Decimal = imei2SalesPrice(toStr)
                        If prc = 0 Then
                            prc = ItemID_to_LastSalesPrice(itemjndd)
                        End If
                        Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Price_Column.Index).Value = prc
                        Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Price_Column.Index)
                    Else
                        Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index)
                    End If
                Else
                    ' An unknown IMEI clears the cell, sets the item ID to 0 and moves to the item
                    ' ID column for manual entry.
                    MsgBox("IMEI: " + toStr + " is not exists for sales")
                    Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Column_imei.Index).Value = ""
                    Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index).Value = 0
                    Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index)
                End If
            End If

        ElseIf e.ColumnIndex = Me.ItemID_Column.Index Then
            ' This ElseIf belongs to the IMEI test, so on an item ID edit it runs after the item
            ' ID branch above. It sets quantity 1 again, fills the description and moves focus to
            ' quantity.
            fillItemDescription(e.RowIndex)
            Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(e.RowIndex).Cells(Me.Qty_Column.Index)
            Dim Fixed_price_item As Boolean = ItemID_to_fixedprc(Me.DataGridView1.Rows(e.RowIndex).Cells(Me.ItemID_Column.Index).Value)
            Me.DataGridView1.Rows(e.RowIndex).Cells(Me.fixedprcitem_column.Name).Value = Fixed_price_item

        End If
        calculate_total()
    End Sub

    ''' <summary>
    ''' Ensures the row has a usable item. ID 0, -1, or an ID with a blank name opens the goods
    ''' picker. Then quantity becomes 1, a DBNull or 0 price is replaced by the last sales price,
    ''' and the description is refreshed. A nonzero price is kept, so a price-code price set just
    ''' before the call survives. The function returns Nothing and callers ignore it.
    ''' </summary>
    Function fillItemDescription(ByVal _rowno As Integer)
        Dim itemcode As Integer = Me.DataGridView1.Rows(_rowno).Cells(Me.ItemID_Column.Index).Value
        If itemcode = 0 Or itemcode = -1 Or ItemID_to_name(itemcode).Trim.Length = 0 Then
            Form_list_goods.ShowDialog()
            Me.DataGridView1.Rows(_rowno).Cells(Me.isservice_column.Name).Value = Form_list_goods.CheckBox_isService.Checked
            Me.DataGridView1.Rows(_rowno).Cells(Me.ItemID_Column.Name).Value = Form_list_goods.Tx_code.Text

        End If
        itemcode = Me.DataGridView1.Rows(_rowno).Cells(Me.ItemID_Column.Index).Value
        Me.DataGridView1.Rows(_rowno).Cells(Me.Qty_Column.Index).Value = 1
        If IsDBNull(Me.DataGridView1.Rows(_rowno).Cells(Me.Price_Column.Index).Value) Then
            Me.DataGridView1.Rows(_rowno).Cells(Me.Price_Column.Index).Value = 0
        End If
        If Me.DataGridView1.Rows(_rowno).Cells(Me.Price_Column.Index).Value = 0 Then
            Me.DataGridView1.Rows(_rowno).Cells(Me.Price_Column.Index).Value = ItemID_to_LastSalesPrice(itemcode)
        End If
        Me.DataGridView1.Rows(_rowno).Cells(Me.ItemDescrption_Column.Index).Value = ItemID_to_FullNameProduct(itemcode)

        Return Nothing
    End Function


    ''' <summary>
    ''' Enter moves like Tab instead of using the grid's default downward move, and SuppressKeyPress
    ''' stops the grid's own Enter handling. In the item ID column, an unknown ID first opens the
    ''' goods picker.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles DataGridView1.KeyDown

        ' The row-count guard keeps CurrentCell and CurrentRow from being read on an empty grid.
        If Me.DataGridView1.Rows.Count > 0 Then
            If e.KeyCode = Keys.Enter And DataGridView1.CurrentCell.ColumnIndex = Me.ItemID_Column.Index Then
                Dim Itemrwindex As Integer = Me.DataGridView1.CurrentRow.Index
                Dim Itemt_ext As Integer = 0, thereisitem As Boolean
                If Not IsDBNull(Me.DataGridView1.Rows(Itemrwindex).Cells(Me.ItemID_Column.Index).Value) Then
                    Itemt_ext = CInt(Me.DataGridView1.Rows(Itemrwindex).Cells(Me.ItemID_Column.Index).Value)
                    thereisitem = ItemID_exists(Itemt_ext)
                Else
                    thereisitem = False
                End If

                If Not thereisitem Then
                    Form_list_goods.ShowDialog()

                    Me.DataGridView1.Rows(Itemrwindex).Cells(Me.isservice_column.Name).Value = Form_list_goods.CheckBox_isService.Checked
                    Me.DataGridView1.Rows(Itemrwindex).Cells(Me.ItemID_Column.Name).Value = Form_list_goods.Tx_code.Text
                    Me.DataGridView1.Rows(Itemrwindex).Cells(Me.Qty_Column.Index).Value = 1
                    Me.DataGridView1.Rows(Itemrwindex).Cells(Me.Price_Column.Index).Value = ItemID_to_LastSalesPrice(Form_list_goods.Tx_code.Text)
                End If
                e.SuppressKeyPress = True
                SendKeys.Send("{TAB}")
            ElseIf e.KeyCode = Keys.Enter And DataGridView1.CurrentCell.ColumnIndex <> Me.Total_amount_main_column.Index Then

                e.SuppressKeyPress = True
                SendKeys.Send("{TAB}")
            ElseIf e.KeyCode = Keys.Enter And DataGridView1.CurrentCell.ColumnIndex = Me.Total_amount_main_column.Index Then
                ' Enter in the line-total column calls Button2_Click on the last row. On other
                ' rows it returns to the item ID cell of the current row.
                If DataGridView1.CurrentRow.Index = DataGridView1.Rows.Count - 1 Then
                    Me.Button2_Click(sender, e)
                Else
                    Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(Me.ItemID_Column.Name)
                    Me.DataGridView1.Focus()
                End If
            End If

            ' Delete is handled apart from the Enter branches. The default button is No, so a
            ' stray Enter keeps the row. Removal goes through the binding source, and sortRow
            ' follows.
            If e.KeyCode = Keys.Delete Then
                If MessageBox.Show("Are you sure to delete this row?", "", MessageBoxButtons.YesNo, _
                MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    Me.InvoicedetailsBindingSource.RemoveCurrent()
                    sortRow()
                End If
            End If
        End If

    End Sub

End Class
