''' <summary>
''' Maintains a list of stores, using the text boxes as an edit form for one store. On load, the
''' grid's dataset is filled using the connection string from ActiveDBConnection. BT_post's caption
''' doubles as the mode flag. Bt_new sets it to SAVE, and clicking a row's select column sets it to
''' UPDATE. BT_post_Click branches on that caption to call AddNewStores or UpdateStores with the box
''' contents, then refills the table and disables the button with caption "----" until New or a row
''' pick enables it again.
''' </summary>
Public Class Form_stores

    Private Sub Form_stores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is closed first so its connection string can be replaced, because ADO.NET
        ' does not allow that on an open connection.
        Me.StoresTableAdapter.Connection.Close()
        Me.StoresTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Me.StoresTableAdapter.Connection.Open()
        Me.StoresTableAdapter.Fill(Me.DataSet_stores.stores)
        Me.StoresTableAdapter.Connection.Close()

    End Sub

    Private Sub Bt_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_new.Click
        ' Puts LastIDforStores' result in the ID box and clears the other boxes; the SAVE caption
        ' then sends the next post to the insert branch.
        Tx_ID.Text = LastIDforStores()
        Tx_Name.Text = ""
        Tx_City.Text = ""
        tx_country.Text = ""
        tx_manager.Text = ""
        tx_tel.Text = ""
        tx_Address.Text = ""
        tx_description.Text = ""
        BT_post.Text = "SAVE"
        BT_post.Enabled = True
        Tx_Name.Focus()
    End Sub

    Private Sub BT_post_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_post.Click
        ' A name that is empty or only whitespace is rejected before either branch runs.
        If Tx_Name.Text.Trim.Length < 1 Then
            MsgBox("What is Name of Store?")
            Tx_Name.Focus()
            Exit Sub
        End If

        ' Both Ifs are checked in turn, but each branch sets the caption to "----", so one click
        ' runs at most one of them.
        If BT_post.Text = "SAVE" Then
            AddNewStores(Tx_ID.Text, Tx_Name.Text.Trim, Tx_City.Text, Me.tx_country.Text, tx_manager.Text, tx_tel.Text, tx_Address.Text, tx_description.Text)
            Me.StoresTableAdapter.Fill(Me.DataSet_stores.stores)
            DataGridView1.Refresh()
            BT_post.Text = "----"
            BT_post.Enabled = False
        End If
        If BT_post.Text = "UPDATE" Then
            UpdateStores(Tx_ID.Text, Tx_Name.Text.Trim, Tx_City.Text, Me.tx_country.Text, tx_manager.Text, tx_tel.Text, tx_Address.Text, tx_description.Text)
            Me.StoresTableAdapter.Fill(Me.DataSet_stores.stores)
            DataGridView1.Refresh()
            BT_post.Text = "----"
            BT_post.Enabled = False
        End If

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks have a RowIndex of -1, so this check keeps them from indexing Rows; only
        ' the select column loads a row.
        If e.ColumnIndex = Column_select.Index AndAlso e.RowIndex >= 0 Then
            Tx_ID.Text = DataGridView1.Rows(e.RowIndex).Cells(Column_Id.Index).Value
            Tx_Name.Text = DataGridView1.Rows(e.RowIndex).Cells(Column_Name.Index).Value
            tx_Address.Text = DataGridView1.Rows(e.RowIndex).Cells(Column_Address.Index).Value
            Tx_City.Text = DataGridView1.Rows(e.RowIndex).Cells(Column_City.Index).Value
            tx_country.Text = DataGridView1.Rows(e.RowIndex).Cells(Column_Country.Index).Value
            tx_description.Text = DataGridView1.Rows(e.RowIndex).Cells(column_description.Index).Value
            tx_manager.Text = DataGridView1.Rows(e.RowIndex).Cells(Column_Manager.Index).Value
            tx_tel.Text = DataGridView1.Rows(e.RowIndex).Cells(Column_Tel.Index).Value

            ' The UPDATE caption makes the next post call UpdateStores for the ID just loaded.
            BT_post.Text = "UPDATE"
            BT_post.Enabled = True
            Tx_Name.Focus()
        End If
    End Sub

End Class
