''' <summary>
''' A lookup form that loads the items table into a grid, narrows it as the user types words into a
''' filter box, and shows the selected row's details, stock balance and picture. TextChanged splits
''' the typed text into words held in ListBox1, and filter turns those words into a BindingSource
''' filter. Enter or a double-click on the grid closes the form. F2 or Insert opens Form_goods as a
''' dialog and then reloads the table. The picture can be zoomed with buttons and panned by
''' dragging, with MouseDown storing the start point that MouseMove measures against.
''' </summary>
Public Class Form_list_goods

    ''' <summary>
    ''' Mouse position, in picture box coordinates, where the last button press began; MouseMove
    ''' measures each drag step against it.
    ''' </summary>
    Private m_PanStartPoint As New Point

    ''' <summary>
    ''' Runs each time the form regains focus, including after the Form_goods dialog closes, so
    ''' typing goes straight back to the filter box.
    ''' </summary>
    Private Sub Form_list_goods_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        TextBox_filter_name.Focus()
    End Sub

    Private Sub Form_list_goods_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.F2 Then
            ' F2 reuses the add/edit button handler, so it shows the dialog and then refreshes the
            ' grid.
            Button1_Click(sender, e)
        End If
    End Sub

    Private Sub Form_list_goods_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is closed before its connection string is replaced, because the string
        ' cannot be changed while the connection is open.
        ItemsTableAdapter.Connection.Close()
        ItemsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        ItemsTableAdapter.Connection.Open()

        ItemsTableAdapter.Fill(DataSet_items.items)
        ' Fill leaves an already open connection open, so it is closed explicitly here.
        ItemsTableAdapter.Connection.Close()
        TextBox_filter_name.Focus()
    End Sub

    Private Sub DataGridView1_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        Close()
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown

        If e.KeyCode = Keys.Enter Then

            ' Suppressing the key stops the grid from moving to the next row, so the row under the
            ' cursor stays current when the form closes.
            e.SuppressKeyPress = True

            Close()
        End If
        If e.KeyCode = Keys.Insert Then
            Button1_Click(sender, e)


        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form_goods.ShowDialog()

        ' Reloads after the dialog so added or edited items appear; ItemsBindingSource.Filter is
        ' not touched, so the current word filter still applies.
        ItemsTableAdapter.Fill(DataSet_items.items)
        DataGridView1.Focus()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button_ZoomIn_main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ZoomIn_main.Click
        ' Grows both sides by 10% and truncates, e.g. 390x280 becomes 429x308.
        PictureBox_main.Width = Int(PictureBox_main.Width * 1.1)
        PictureBox_main.Height = Int(PictureBox_main.Height * 1.1)
    End Sub

    Private Sub Button_ZoomOut_main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ZoomOut_main.Click
        ' Halves the size but never goes below 390x280. With no image, or a width already at 390
        ' or less, it resets to 390x280. For example, 1000x700 becomes 500x350, while 600x420
        ' would halve to 300 wide and so resets instead.
        If Not IsNothing(PictureBox_main.BackgroundImage) And PictureBox_main.Width > 390 Then

            If Int(PictureBox_main.Width / 2) < 390 Then
                PictureBox_main.Width = 390
                PictureBox_main.Height = 280
            Else
                PictureBox_main.Width = Int(PictureBox_main.Width / 2)
                PictureBox_main.Height = Int(PictureBox_main.Height / 2)
            End If

        Else
            PictureBox_main.Width = 390
            PictureBox_main.Height = 280
        End If
    End Sub

    Private Sub PictureBox_main_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_main.Click

    End Sub

    Private Sub PictureBox_main_MouseDown(ByVal sender As Object, _
                                 ByVal e As System.Windows.Forms.MouseEventArgs) _
                                 Handles PictureBox_main.MouseDown
        m_PanStartPoint = New Point(e.X, e.Y)
    End Sub

    Private Sub PictureBox_main_MouseHover(ByVal sender As Object, _
                                      ByVal e As System.EventArgs) _
                                      Handles PictureBox_main.MouseHover
        PictureBox_main.Focus()

    End Sub
    Private Sub PictureBox_main_MouseMove(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.MouseEventArgs) _
                                     Handles PictureBox_main.MouseMove
        ' Only a left-button drag pans the picture.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Create two variables to hold the change in coordinates.
            Dim DeltaX As Integer
            Dim DeltaY As Integer
            ' Calculate the coordinate changes.
            DeltaX = m_PanStartPoint.X - e.X

            DeltaY = m_PanStartPoint.Y - e.Y

            ' Scroll the picture.
            Panel1.AutoScrollPosition = _
                    New Point(DeltaX - Panel1.AutoScrollPosition.X, DeltaY - Panel1.AutoScrollPosition.Y)
        End If
    End Sub

    Private Sub TextBox_filter_name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_filter_name.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Enter moves to the grid so the arrow keys and Enter can pick a row.
            DataGridView1.Focus()
        End If
    End Sub

    Private Sub TextBox_filter_name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_filter_name.TextChanged
        Dim s As String = TextBox_filter_name.Text

        ListBox1.Items.Clear()
        ListBox1.Refresh()
        ' Text with no space becomes a single entry, even when empty. Otherwise the text is split
        ' on spaces, and runs of spaces add no empty words. For example, "red  bolt " yields "red"
        ' and "bolt", while text of only spaces yields no entries.
        If s.IndexOf(" ") = -1 Then
            ListBox1.Items.Add(TextBox_filter_name.Text)
            filter()

        Else

            Dim ss As String = ""
            For cont As Integer = 0 To s.Length - 1
                If s.Substring(cont, 1) = " " Then
                    If ss.Length > 0 Then
                        ListBox1.Items.Add(ss)
                    End If
                    ss = ""
                Else

                    ss = ss & s.Substring(cont, 1)
                    ' The last word has no trailing space, so it is added when the final character
                    ' is reached.
                    If cont = s.Length - 1 Then
                        If ss.Length > 0 Then
                            ListBox1.Items.Add(ss)
                        End If
                    End If
                End If
            Next
            filter()
        End If

    End Sub
    Sub filter()
        Dim s As String = ""
        Dim aa As String = ""
        If ListBox1.Items.Count = 1 Then
            aa = EscapeFilterValue(ListBox1.Items(0))
            s = "name like '%" & aa & "%' or brand like '%" & aa & "%' or model like '%" & aa & "%' or barcode1 like '%" & aa & "%' or color like '%" & aa & "%'"

        End If
        ' Each word must appear in at least one of name, brand, model, barcode1 or color, and all
        ' words must match. For example, "red bolt" keeps rows where "red" occurs in some column
        ' and "bolt" also occurs in some column. With no entries, s stays empty, which clears the
        ' filter and shows every row.
        For i As Integer = 0 To ListBox1.Items.Count - 1
            aa = ListBox1.Items(i)
            aa = EscapeFilterValue(aa.Trim)
            If i = 0 Then
                s = "(name like '%" & aa & "%' or brand like '%" & aa & "%' or model like '%" & aa & "%' or barcode1 like '%" & aa & "%' or color like '%" & aa & "%')"
            Else
                s += " and ( name like '%" & aa & "%' or brand like '%" & aa & "%' or model like '%" & aa & "%' or barcode1 like '%" & aa & "%' or color like '%" & aa & "%')"
            End If
        Next
        ItemsBindingSource.Filter = s

    End Sub

    ''' <summary>
    ''' Makes a value usable inside a quoted DataColumn LIKE pattern. Brackets, * and % are wrapped
    ''' in brackets so they match literally, and single quotes are doubled. For example, "50%"
    ''' becomes "50[%]" and "O'Neil" becomes "O''Neil". Nothing returns an empty string.
    ''' </summary>
    Private Function EscapeFilterValue(ByVal value As String) As String
        If value Is Nothing Then
            Return ""
        End If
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

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        ' Rows with no Id leave the detail fields as they were.
        If IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Id_Column.Name).Value) Then
        Else
            Tx_code.Text = Integer.Parse(DataGridView1.Rows(e.RowIndex).Cells(Id_Column.Name).Value)

            ' A cell whose text is blank after trimming is shown as empty. IIf evaluates both
            ' branches, and ToString on a DBNull value yields an empty string, so null cells also
            ' display as empty.
            tx_name.Text = IIf(DataGridView1.Rows(e.RowIndex).Cells(Name_Column.Name).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(e.RowIndex).Cells(Name_Column.Name).Value)
            TX_Brand.Text = IIf(DataGridView1.Rows(e.RowIndex).Cells(brand_column.Index).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(e.RowIndex).Cells(brand_column.Index).Value)

            TX_model.Text = IIf(DataGridView1.Rows(e.RowIndex).Cells(Model_Column.Index).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(e.RowIndex).Cells(Model_Column.Index).Value)
            TX_Color.Text = IIf(DataGridView1.Rows(e.RowIndex).Cells(color_column.Index).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(e.RowIndex).Cells(color_column.Index).Value)
            TX_country.Text = IIf(DataGridView1.Rows(e.RowIndex).Cells(country_column.Index).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(e.RowIndex).Cells(country_column.Index).Value)
            TX_partno.Text = IIf(DataGridView1.Rows(e.RowIndex).Cells(partno_column.Index).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(e.RowIndex).Cells(partno_column.Index).Value)

            ' Stock balance is beginning inventory plus purchases minus sales for this item Id,
            ' e.g. 10 + 5 - 3 = 12.
            TextBox_stockBalance.Text = Class_center.ItemID_to_BeginningInventory(DataGridView1.Rows(e.RowIndex).Cells(Id_Column.Name).Value) + Class_center.ItemID_to_PurchaseQTY(DataGridView1.Rows(e.RowIndex).Cells(Id_Column.Name).Value) - Class_center.ItemID_to_SalesQTY(DataGridView1.Rows(e.RowIndex).Cells(Id_Column.Name).Value)

            ' A null service flag counts as not a service.
            If IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Service.Name).Value) Then

                CheckBox_isService.Checked = False
            Else
                CheckBox_isService.Checked = DataGridView1.Rows(e.RowIndex).Cells(Service.Name).Value
            End If
            ' For services, the checkbox is shown and the product-specific fields are hidden. For
            ' goods, the reverse applies.
            CheckBox_isService.Visible = CheckBox_isService.Checked
            TX_barcode.Visible = Not CheckBox_isService.Checked
            TX_partno.Visible = Not CheckBox_isService.Checked
            TX_model.Visible = Not CheckBox_isService.Checked
            TX_country.Visible = Not CheckBox_isService.Checked
            TX_Color.Visible = Not CheckBox_isService.Checked
            TX_Brand.Visible = Not CheckBox_isService.Checked

            ' ImageConverter turns the stored bytes into an Image. If conversion fails, the
            ' picture is simply cleared.
            Dim imageConverter = New Drawing.ImageConverter()

            If IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Image_Column.Name).Value) Then
                PictureBox_main.BackgroundImage = Nothing
                PictureBox_main.BackgroundImageLayout = ImageLayout.Zoom
            Else
                Try

                    PictureBox_main.BackgroundImage = imageConverter.ConvertFrom(DataGridView1.Rows(e.RowIndex).Cells(Image_Column.Name).Value)
                    PictureBox_main.BackgroundImageLayout = ImageLayout.Zoom
                Catch ex As Exception
                    PictureBox_main.BackgroundImage = Nothing
                End Try

            End If


        End If
    End Sub


End Class
