Imports System.Data.SqlClient

Public Class Form_accounts

    Private Sub Form_accounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string can only be changed while the connection is closed.
        Me.AccountsTableAdapter.Connection.Close()
        Me.AccountsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.AccountsTableAdapter.Connection.Open()
        loadTree()
        Me.AccountsTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Builds the tree from the parent column: the seven groups (parent 0, level 0) at the top and
    ''' every account under the account its parent names.
    ''' </summary>
    Sub loadTree()
        Me.AccountsTableAdapter.Fill(Me.DataSet_accounts.accounts)
        TreeView1.BeginUpdate()
        TreeView1.Nodes.Clear()
        addChildren(TreeView1.Nodes, 0, 0)
        TreeView1.EndUpdate()
    End Sub

    ' depth stops the walk should an account be its own ancestor, since nothing in the table
    ' checks parents.
    Sub addChildren(ByVal nodes As TreeNodeCollection, ByVal parentID As Integer, ByVal depth As Integer)
        If depth > 8 Then Exit Sub
        For Each r As DataRow In Me.DataSet_accounts.accounts.Select("[parent] = " & parentID.ToString, "id")
            Dim n As TreeNode = nodes.Add(r("id").ToString & " - " & r("accname").ToString)
            n.Tag = r("id")
            addChildren(n.Nodes, r("id"), depth + 1)
        Next
    End Sub

    ''' <summary>The chosen account is shown on the right for editing.</summary>
    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        Dim rows() As DataRow = Me.DataSet_accounts.accounts.Select("id = " & CInt(e.Node.Tag).ToString)
        If rows.Length = 0 Then Exit Sub
        Dim r As DataRow = rows(0)
        Tx_account_id.Text = r("id").ToString
        Tx_account_name.Text = r("accname").ToString
        Tx_description.Text = r("description").ToString
        Tx_parent_id.Text = r("parent").ToString
        Tx_parent_name.Text = Class_center.AccountID2Name(r("parent"))
        GroupBox1.Text = "Account " & r("id").ToString
    End Sub

    ''' <summary>Starts a new account under the account chosen in the tree.</summary>
    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        If TreeView1.SelectedNode Is Nothing Then
            MsgBox("Please select the group account of the new account in the tree")
            Exit Sub
        End If
        Dim parentID As Integer = CInt(TreeView1.SelectedNode.Tag)
        Tx_parent_id.Text = parentID
        Tx_parent_name.Text = Class_center.AccountID2Name(parentID)
        Tx_account_id.Text = LastIDforAccounts_modern(parentID)
        ' The next id under a group can already be taken by an account elsewhere (under group 1
        ' the next of 19 is 20, Accounts Payable); then the next free id of all accounts is used.
        If Class_center.AccountID2Name(CInt(Tx_account_id.Text)).Length > 0 Then Tx_account_id.Text = Class_center.LastIDforAccounts()
        Tx_account_name.Text = ""
        Tx_description.Text = ""
        GroupBox1.Text = "New account under: " & Tx_parent_id.Text & " " & Tx_parent_name.Text
        Tx_account_name.Focus()
    End Sub

    ''' <summary>
    ''' An id that has an account already is an edit of its name and description. Otherwise the
    ''' account is added one level below its group, with the group's account type.
    ''' </summary>
    Private Sub BT_post_Click(sender As Object, e As EventArgs) Handles BT_post.Click
        If Tx_account_name.Text.Trim.Length = 0 Then
            MsgBox("Account name is needed !")
            Exit Sub
        End If
        Dim accountID As Integer = CInt(Tx_account_id.Text)
        If accountID < 1 Then Exit Sub
        If Class_center.AccountID2Name(accountID).Length > 0 Then
            updateAccount(accountID, Tx_account_name.Text.Trim, Tx_description.Text)
        Else
            Dim parentID As Integer = CInt(Tx_parent_id.Text)
            Dim accType As Integer = 0
            Dim rows() As DataRow = Me.DataSet_accounts.accounts.Select("id = " & parentID.ToString)
            If rows.Length > 0 AndAlso Not IsDBNull(rows(0)("accType")) Then accType = rows(0)("accType")
            AddAccounts(accountID, Tx_account_name.Text.Trim, parentID, IDtoacclevel(parentID) + 1, accType, Tx_description.Text, 0, False)
        End If
        MsgBox("Account " & accountID.ToString & " " & Tx_account_name.Text.Trim & " has been saved")
        loadTree()
    End Sub

    Private Sub updateAccount(ByVal _id As Integer, ByVal _accname As String, ByVal _description As String)
        Dim _command As New SqlCommand
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            .CommandText = "update accounts set accname = @accname, description = @description where id = @id"
            .Parameters.AddWithValue("@accname", _accname)
            .Parameters.AddWithValue("@description", If(_description, ""))
            .Parameters.AddWithValue("@id", _id)
            .ExecuteNonQuery()
        End With
        _conn22.Close()
    End Sub
End Class
