''' <summary>
''' Lists branches in a grid filled through BranchTableAdapter on Class_center's active connection,
''' and adds a branch using an ID from Class_center before reloading the grid.
''' </summary>
Public Class Form_branch

    Private Sub Form_branch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection is closed first because its connection string can't be changed while it
        ' is open.
        Me.BranchTableAdapter.Connection.Close()
        Me.BranchTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.BranchTableAdapter.Connection.Open()
        Me.BranchTableAdapter.Fill(Me.DataSet_branches.branch)
        Me.BranchTableAdapter.Connection.Close()

    End Sub

    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        TextBox_id.Text = CStr(Class_center.LastIDforbranch())
        TextBox_name.Text = ""
        TextBox_name.Focus()
    End Sub

    Private Sub BT_post_Click(sender As Object, e As EventArgs) Handles BT_post.Click
        ' CInt throws if TextBox_id is empty or not numeric, for example when Post is clicked
        ' before New.
        Class_center.AddNewBranch(CInt(TextBox_id.Text), TextBox_name.Text)
        ' Clearing first makes the refill replace the rows already loaded rather than add to them.
        Me.BranchTableAdapter.ClearBeforeFill = True
        Me.BranchTableAdapter.Fill(Me.DataSet_branches.branch)
        Me.DataGridView1.Refresh()
    End Sub
End Class
