<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class z_sqlserver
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tx_database = New System.Windows.Forms.TextBox()
        Me.tx_password = New System.Windows.Forms.TextBox()
        Me.tx_user = New System.Windows.Forms.TextBox()
        Me.tx_server = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.tx_connection_string = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gold
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tx_database)
        Me.GroupBox1.Controls.Add(Me.tx_password)
        Me.GroupBox1.Controls.Add(Me.tx_user)
        Me.GroupBox1.Controls.Add(Me.tx_server)
        Me.GroupBox1.Location = New System.Drawing.Point(37, 49)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(594, 155)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data Server information"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "DataBase:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Password:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "USER:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Sever:"
        '
        'tx_database
        '
        Me.tx_database.Location = New System.Drawing.Point(81, 121)
        Me.tx_database.Name = "tx_database"
        Me.tx_database.Size = New System.Drawing.Size(259, 20)
        Me.tx_database.TabIndex = 3
        Me.tx_database.Text = "master"
        '
        'tx_password
        '
        Me.tx_password.Location = New System.Drawing.Point(81, 95)
        Me.tx_password.Name = "tx_password"
        Me.tx_password.Size = New System.Drawing.Size(259, 20)
        Me.tx_password.TabIndex = 2
        Me.tx_password.Text = "<password>"
        '
        'tx_user
        '
        Me.tx_user.Location = New System.Drawing.Point(81, 69)
        Me.tx_user.Name = "tx_user"
        Me.tx_user.Size = New System.Drawing.Size(259, 20)
        Me.tx_user.TabIndex = 1
        Me.tx_user.Text = "appuser"
        '
        'tx_server
        '
        Me.tx_server.Location = New System.Drawing.Point(81, 43)
        Me.tx_server.Name = "tx_server"
        Me.tx_server.Size = New System.Drawing.Size(306, 20)
        Me.tx_server.TabIndex = 0
        Me.tx_server.Text = "db-server.example"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(349, 277)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'tx_connection_string
        '
        Me.tx_connection_string.Location = New System.Drawing.Point(48, 242)
        Me.tx_connection_string.Name = "tx_connection_string"
        Me.tx_connection_string.Size = New System.Drawing.Size(840, 20)
        Me.tx_connection_string.TabIndex = 11
        Me.tx_connection_string.Text = "Data Source=db-server.example;Initial Catalog" & _
    "=iti_books;Persist Security Info=True;User ID=appuser;Password=<password>"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(58, 336)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(703, 42)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Label5"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(686, 141)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Add Table"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'z_sqlserver
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(948, 433)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tx_connection_string)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "z_sqlserver"
        Me.Text = "z_sqlserver"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tx_database As System.Windows.Forms.TextBox
    Friend WithEvents tx_password As System.Windows.Forms.TextBox
    Friend WithEvents tx_user As System.Windows.Forms.TextBox
    Friend WithEvents tx_server As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents tx_connection_string As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
