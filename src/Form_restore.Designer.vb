<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_restore
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TextBox_filebackup = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AccountsTableAdapter1 = New talvovio.DataSet_accountsTableAdapters.accountsTableAdapter()
        Me.Label_currentDB01 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Restore = New System.Windows.Forms.Button()
        Me.TextBox_DBinBakup = New System.Windows.Forms.TextBox()
        Me.TextBox_newpath = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Label_currentDB = New System.Windows.Forms.TextBox()
        Me.Label_message = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TextBox_filebackup
        '
        Me.TextBox_filebackup.Enabled = False
        Me.TextBox_filebackup.Location = New System.Drawing.Point(223, 83)
        Me.TextBox_filebackup.Name = "TextBox_filebackup"
        Me.TextBox_filebackup.Size = New System.Drawing.Size(517, 20)
        Me.TextBox_filebackup.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'AccountsTableAdapter1
        '
        Me.AccountsTableAdapter1.ClearBeforeFill = True
        '
        'Label_currentDB01
        '
        Me.Label_currentDB01.AutoSize = True
        Me.Label_currentDB01.Location = New System.Drawing.Point(227, 14)
        Me.Label_currentDB01.Name = "Label_currentDB01"
        Me.Label_currentDB01.Size = New System.Drawing.Size(141, 13)
        Me.Label_currentDB01.TabIndex = 2
        Me.Label_currentDB01.Text = "Restore backup to Databse:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(510, 105)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(230, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Select iGreen backup file"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Restore
        '
        Me.Restore.Enabled = False
        Me.Restore.Location = New System.Drawing.Point(510, 347)
        Me.Restore.Name = "Restore"
        Me.Restore.Size = New System.Drawing.Size(230, 23)
        Me.Restore.TabIndex = 4
        Me.Restore.Text = "Restore"
        Me.Restore.UseVisualStyleBackColor = True
        Me.Restore.Visible = False
        '
        'TextBox_DBinBakup
        '
        Me.TextBox_DBinBakup.Location = New System.Drawing.Point(510, 173)
        Me.TextBox_DBinBakup.Name = "TextBox_DBinBakup"
        Me.TextBox_DBinBakup.ReadOnly = True
        Me.TextBox_DBinBakup.Size = New System.Drawing.Size(230, 20)
        Me.TextBox_DBinBakup.TabIndex = 5
        Me.TextBox_DBinBakup.Text = "..."
        '
        'TextBox_newpath
        '
        Me.TextBox_newpath.Location = New System.Drawing.Point(105, 282)
        Me.TextBox_newpath.Name = "TextBox_newpath"
        Me.TextBox_newpath.ReadOnly = True
        Me.TextBox_newpath.Size = New System.Drawing.Size(635, 20)
        Me.TextBox_newpath.TabIndex = 6
        Me.TextBox_newpath.Text = "c:\igreen"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 288)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "New file path for "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(514, 157)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(211, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Database to Restore available in Bakup file"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(226, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Name of selected iGreen Backup file"
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(511, 305)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(230, 23)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "Select new path"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Label_currentDB
        '
        Me.Label_currentDB.Enabled = False
        Me.Label_currentDB.Location = New System.Drawing.Point(223, 30)
        Me.Label_currentDB.Name = "Label_currentDB"
        Me.Label_currentDB.ReadOnly = True
        Me.Label_currentDB.Size = New System.Drawing.Size(517, 20)
        Me.Label_currentDB.TabIndex = 13
        '
        'Label_message
        '
        Me.Label_message.AutoSize = True
        Me.Label_message.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_message.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label_message.Location = New System.Drawing.Point(12, 347)
        Me.Label_message.Name = "Label_message"
        Me.Label_message.Size = New System.Drawing.Size(0, 20)
        Me.Label_message.TabIndex = 14
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.restore_igreen_4001
        Me.PictureBox1.Location = New System.Drawing.Point(1, -3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(402, 278)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'Form_restore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(758, 392)
        Me.Controls.Add(Me.Label_message)
        Me.Controls.Add(Me.Label_currentDB)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox_newpath)
        Me.Controls.Add(Me.TextBox_DBinBakup)
        Me.Controls.Add(Me.Restore)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label_currentDB01)
        Me.Controls.Add(Me.TextBox_filebackup)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_restore"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Restore Data"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox_filebackup As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AccountsTableAdapter1 As talvovio.DataSet_accountsTableAdapters.accountsTableAdapter
    Friend WithEvents Label_currentDB01 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Restore As System.Windows.Forms.Button
    Friend WithEvents TextBox_DBinBakup As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_newpath As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label_currentDB As System.Windows.Forms.TextBox
    Friend WithEvents Label_message As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
