''' <summary>
''' Lets an operator add and delete application users through a grid and an entry group box that
''' Button2 opens. Load points both table adapters at the active database and fills the users and
''' branch tables; loadData refills them after every add or delete so the grid stays current.
''' Button1 checks the name, passwords and ID before calling AddUser, and the grid's delete column
''' calls DeleUser after a confirmation. The group box hides again whenever the grid takes focus.
''' </summary>
Public Class Form_users

    Private Sub TextBox_userID_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox_userID.TextChanged
        ' Setting Text here raises TextChanged again, but the text is then "0" and not empty, so
        ' the handler stops after one pass.
        If Me.TextBox_userID.Text = "" Then Me.TextBox_userID.Text = 0
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        If IsDBNull(Me.TextBox_Email.Text) Or IsNothing(Me.TextBox_Email.Text) Then Me.TextBox_Email.Text = ""
        If Me.TextBox_UserName.Text.Trim.Length < 4 Then
            MsgBox("Please enter a name for user")
            Me.TextBox_UserName.Focus()
            Exit Sub
        End If

        ' Two empty password boxes match and pass this check; the emptiness test below catches
        ' them.
        If Not Me.TextBox_pass1.Text = Me.TextBox_pass2.Text Then
            MsgBox("Please enter password twist same in textbox of passwords")
            Me.TextBox_pass1.Focus()
            Exit Sub
        End If

        ' A password of only spaces counts as empty here, yet the untrimmed text is what gets
        ' passed to AddUser.
        If Me.TextBox_pass1.Text.Trim.Length = 0 Then

            MsgBox("Please enter password of login")
            Me.TextBox_pass1.Focus()
            Exit Sub
        End If

        If Me.TextBox_userID.Text.Trim.Length = 0 Then

            MsgBox("Please select a digit for user ID")
            Me.TextBox_userID.Focus()
            Exit Sub
        End If

        ' The admin checkbox only decides the last argument; the other arguments are the same in
        ' both branches.
        If Me.CheckBox_admin.Checked Then
            AddUser(CInt(Me.TextBox_userID.Text), Me.TextBox_pass1.Text, Me.TextBox_UserName.Text, Me.TextBox_Email.Text, CInt(Me.ComboBox_branch.Text), True)
        Else
            AddUser(CInt(Me.TextBox_userID.Text), Me.TextBox_pass1.Text, Me.TextBox_UserName.Text, Me.TextBox_Email.Text, CInt(Me.ComboBox_branch.Text), False)
        End If
        MsgBox("User:" & Me.TextBox_UserName.Text & " has been added")
        ' Reload first so the new user shows, then focus the grid, which also fires its GotFocus
        ' handler.
        loadData()
        Me.DataGridView2.Focus()
        Me.GroupBox1.Visible = False
    End Sub

    Private Sub TextBox_userID_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_userID.KeyPress
        Dim dgt As String = "0123456789"
        ' Digits and control keys such as Backspace pass; for example 'a' gives IndexOf -1, is not
        ' a control key, and is swallowed by Handled.
        If dgt.IndexOf(e.KeyChar) = -1 AndAlso Not Char.IsControl(e.KeyChar) Then
            MsgBox("Please enter digit only for user ID")
            e.Handled = True
        End If
    End Sub

    Private Sub Form_users_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Each connection is closed before its ConnectionString is set, since the string cannot be
        ' changed while the connection is open.
        Me.UsersTableAdapter.Connection.Close()
        Me.BranchTableAdapter.Connection.Close()
        Me.UsersTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Me.UsersTableAdapter.Connection.Open()
        Me.BranchTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Me.BranchTableAdapter.Connection.Open()

        loadData()
        Me.UsersTableAdapter.Connection.Close()
        Me.BranchTableAdapter.Connection.Close()
    End Sub

    Sub loadData()
        Me.UsersTableAdapter.FillByUsers(Me.DataSet_users.users)
        Me.BranchTableAdapter.Fill(Me.DataSet_branches.branch)
    End Sub

    Private Sub ComboBox_branch_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox_branch.SelectedIndexChanged
        Me.Label_branchname.Text = BranchID2Name(CInt(Me.ComboBox_branch.SelectedValue))
        Me.Label_branchname.Refresh()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        ' With no branches loaded, the text falls back to 1 so the CInt in Button1 has a number to
        ' read.
        If (Me.ComboBox_branch.Items.Count > 0) Then
            Me.ComboBox_branch.SelectedIndex = 0
        Else
            Me.ComboBox_branch.Text = 1
        End If

        ' When no users exist, admin is forced on and locked, so the first user created is always
        ' an admin.
        If HasUsers() Then
            Me.CheckBox_admin.Checked = True
            Me.CheckBox_admin.Enabled = True
        Else
            Me.CheckBox_admin.Checked = True
            Me.CheckBox_admin.Enabled = False
        End If

        Me.TextBox_userID.Text = LastIDforNewUser()
        Me.TextBox_Email.Text = ""
        Me.TextBox_UserName.Text = ""

        Me.TextBox_pass1.Text = ""
        Me.TextBox_pass2.Text = ""
        Me.GroupBox1.Visible = True

        Me.TextBox_userID.Focus()
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        ' RowIndex is -1 for a header click, so only real data rows reach the delete logic.
        If e.ColumnIndex = Column_delete.Index AndAlso e.RowIndex >= 0 Then

            Dim UserId As Integer = Me.DataGridView2.Rows(e.RowIndex).Cells(Column_ID.Index).Value
            Dim UserName As String = Me.DataGridView2.Rows(e.RowIndex).Cells(UserName_Column.Index).Value

            ' Blocks deleting the ID held in Talvovio_userid; the confirm dialog below defaults to
            ' No.
            If UserId = Talvovio_userid Then
                MessageBox.Show("You could not delete user ID of yourself !!")
                Exit Sub
            End If

            If MessageBox.Show("Are you sure to Delete user: " & UserName & " ID:" & UserId.ToString & " !?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                DeleUser(UserId)
                loadData()
            End If

        End If

        If e.ColumnIndex = Column_lock.Index Then
            MessageBox.Show("Locking users will be available in next versions")
        End If

    End Sub

    Private Sub DataGridView2_GotFocus(sender As Object, e As System.EventArgs) Handles DataGridView2.GotFocus
        ' Any return to the grid abandons the entry form without saving.
        Me.GroupBox1.Visible = False
    End Sub
End Class
