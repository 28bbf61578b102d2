' Restores a SQL Server database from a user-chosen backup file, replacing the database the
' application is using now. Loading the form shows the active database name, which then serves as
' the restore target and as the value that the backup's embedded name must match. Choosing a file
' parses that embedded name from the file name and enables the folder and restore buttons only on
' a match. The restore button runs five statements in a fixed order over a master connection, then
' closes the application on success.
Imports System.Data.SqlClient
Public Class Form_restore

    Private Sub Restore_Click(sender As Object, e As EventArgs) Handles Restore.Click
        Dim msgboxanswer As DialogResult
        Dim activate_db As String = ActiveDataBase()
        Dim filebackup, dbname As String
        ' Only a Yes answer runs the restore; No leaves everything unchanged.
        msgboxanswer = MessageBox.Show("Restore a backup from: " & TextBox_filebackup.Text,
                                       "Do you like to restore data from ?",
                                       MessageBoxButtons.YesNo,
                                       MessageBoxIcon.Asterisk,
                                       MessageBoxDefaultButton.Button1)
        If msgboxanswer = DialogResult.Yes Then
            Label_message.Text = "Start of data restoring..."
            wait(1)
            dbname = Label_currentDB.Text             ' from the editbox
            ' Doubling any closing bracket keeps the name a single identifier in the concatenated
            ' ALTER statements, e.g. a]b becomes [a]]b].
            Dim quotedname As String = "[" & dbname.Replace("]", "]]") & "]"
            filebackup = TextBox_filebackup.Text
            Dim DbnameInBackup As String = TextBox_DBinBakup.Text ' name of the database in backup file
            ' The trailing backslash lets the file names appended below join the folder, e.g.
            ' D:\data becomes D:\data\Shop.mdf.
            Dim targetpath As String = TextBox_newpath.Text & "\"     ' path of new DB

            Try
                ' The folder must exist before RESTORE places files there; if it cannot be
                ' created, the sub stops before any database is touched.
                If Not System.IO.Directory.Exists(targetpath) Then
                    System.IO.Directory.CreateDirectory(targetpath)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try

            Dim mcomd As New SqlCommand
            Dim mconn As New SqlConnection
            ' Commands run against master because the target database goes offline and is
            ' replaced.
            mconn.ConnectionString = masterDBConnection()

            'open the connection

            mconn.Close()
            ' Opens the connection; on failure shows the error text in the label and stops.
            Try
                mconn.Open()
            Catch ex As Exception
                Label_message.Text = Err.Description
                Exit Sub
            End Try
            Label_message.Text = "..."
            mcomd.Connection = mconn
            mcomd.CommandType = Data.CommandType.Text
            Try
                ' ROLLBACK IMMEDIATE rolls back and disconnects other sessions, so the offline and
                ' restore steps are not blocked by open connections.
                mcomd.CommandText = " ALTER DATABASE " & quotedname & " SET SINGLE_USER WITH ROLLBACK IMMEDIATE"
                mcomd.ExecuteNonQuery()
                Label_message.Text = "Step 1 of 5 is Done"
                wait(1)
                mcomd.CommandText = "USE [master];  alter database " & quotedname & "  set OFFLINE"
                mcomd.ExecuteNonQuery()
                Label_message.Text = "Step 2 of 5 is Done"
                wait(1)
                ' RESTORE accepts variables for the database name, disk and MOVE paths, so these
                ' are parameters. MOVE expects the backup's logical data file to be named like the
                ' embedded name, and its log file to carry "_log". If these names differ, the
                ' restore fails and the catch branch runs.
                mcomd.CommandText = "USE [master]; restore database @dbname from  DISK = @filebackup WITH REPLACE, MOVE  @datafile TO @datapath,  MOVE @logfile TO @logpath;"
                mcomd.Parameters.AddWithValue("@dbname", dbname)
                mcomd.Parameters.AddWithValue("@filebackup", filebackup)
                mcomd.Parameters.AddWithValue("@datafile", DbnameInBackup)
                mcomd.Parameters.AddWithValue("@datapath", targetpath & dbname & ".mdf")
                mcomd.Parameters.AddWithValue("@logfile", DbnameInBackup & "_log")
                mcomd.Parameters.AddWithValue("@logpath", targetpath & dbname & ".ldf")
                mcomd.ExecuteNonQuery()
                ' Clearing lets the later statements on the same command object run without the
                ' restore parameters.
                mcomd.Parameters.Clear()
                Label_message.Text = "Step 3 of 5 is Done"
                wait(1)
                mcomd.CommandText = "USE [master];  alter database " & quotedname & "  set ONLINE"
                mcomd.ExecuteNonQuery()
                Label_message.Text = "Step 4 of 5 is Done"
                wait(1)
                mcomd.CommandText = "USE [master]; alter database " & quotedname & " set MULTI_USER"
                mcomd.ExecuteNonQuery()
                Label_message.Text = "Step 5 of 5 is Done"
                Label_message.Text = ""
                MsgBox("Restore data from " & TextBox_filebackup.Text & " has been done")
                MsgBox("Please run iGreen accounting again")
                Application.Exit()
            Catch ex As Exception
                Label_message.Text = "Error in restore data !!"
                wait(1)
                MsgBox(Err.Description)
                ' Whichever step failed, this tries to bring the database back online and to
                ' multi-user so it is not left unusable. Errors here are only shown.
                Try
                    mcomd.CommandText = "USE [master];  alter database " & quotedname & "  set ONLINE"
                    mcomd.ExecuteNonQuery()
                    Label_message.Text = ""
                    wait(1)
                    mcomd.CommandText = "USE [master]; alter database " & quotedname & " set MULTI_USER"
                    mcomd.ExecuteNonQuery()
                Catch ex2 As Exception
                    MsgBox(ex2.Message)
                End Try
            End Try
            mconn.Close()
        End If
    End Sub

    Private Sub Form_restore_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This name becomes both the restore target and the value the backup name is compared
        ' with.
        Dim activate_db As String = ActiveDataBase()

        Label_currentDB.Text = activate_db

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        OpenFileDialog1.ShowDialog()
        TextBox_filebackup.Text = OpenFileDialog1.FileName
        ' The file name must contain the start marker and then "__e_" after it; 10 is the marker's
        ' length. For "iGreen__s_Shop__e_1.bak", A+10 points at "Shop" and b at "__e_", so the
        ' parsed name is "Shop".
        Dim A As Integer = TextBox_filebackup.Text.IndexOf("iGreen__s_")
        Dim b As Integer = If(A = -1, -1, TextBox_filebackup.Text.IndexOf("__e_", A + 10))
        If A = -1 Or b = -1 Then
            Button2.Enabled = False
            Restore.Enabled = False
            MsgBox("Please select a backup file of iGreen accounting only!")
            Exit Sub
        Else
            A = A + 10
            TextBox_DBinBakup.Text = TextBox_filebackup.Text.Substring(A, b - A)
            ' The comparison ignores case and trims only the parsed name. A mismatch hides and
            ' disables both buttons, so a backup of another database cannot be restored here.
            If Label_currentDB.Text.ToLower <> TextBox_DBinBakup.Text.Trim.ToLower Then
                Button2.Enabled = False
                Restore.Enabled = False
                Button2.Visible = False
                Restore.Visible = False
                MsgBox("Data backup:" & TextBox_DBinBakup.Text.Trim.ToLower & " could not be restored on Database:" & Label_currentDB.Text.ToLower)
            Else
                Button2.Enabled = True
                Restore.Enabled = True
                Button2.Visible = True
                Restore.Visible = True

            End If

        End If


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        FolderBrowserDialog1.ShowDialog()
        ' The chosen folder receives the restored .mdf and .ldf files.
        TextBox_newpath.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub
End Class
