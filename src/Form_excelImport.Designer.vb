<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_excelImport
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tx_file = New System.Windows.Forms.TextBox()
        Me.Button_open = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label_status = New System.Windows.Forms.Label()
        Me.Button_import = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Excel file:"
        '
        'Tx_file
        '
        Me.Tx_file.Location = New System.Drawing.Point(78, 13)
        Me.Tx_file.Name = "Tx_file"
        Me.Tx_file.ReadOnly = True
        Me.Tx_file.Size = New System.Drawing.Size(440, 20)
        Me.Tx_file.TabIndex = 1
        '
        'Button_open
        '
        Me.Button_open.Location = New System.Drawing.Point(524, 11)
        Me.Button_open.Name = "Button_open"
        Me.Button_open.Size = New System.Drawing.Size(100, 24)
        Me.Button_open.TabIndex = 0
        Me.Button_open.Text = "Open ..."
        Me.Button_open.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 44)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(612, 320)
        Me.DataGridView1.TabIndex = 2
        '
        'Label_status
        '
        Me.Label_status.Location = New System.Drawing.Point(12, 374)
        Me.Label_status.Name = "Label_status"
        Me.Label_status.Size = New System.Drawing.Size(470, 40)
        Me.Label_status.TabIndex = 3
        Me.Label_status.Text = "The first row of the sheet names the columns of the items table (id, name, brand, model, ...); each further row is one item."
        '
        'Button_import
        '
        Me.Button_import.Enabled = False
        Me.Button_import.Location = New System.Drawing.Point(494, 374)
        Me.Button_import.Name = "Button_import"
        Me.Button_import.Size = New System.Drawing.Size(130, 36)
        Me.Button_import.TabIndex = 4
        Me.Button_import.Text = "Import Items"
        Me.Button_import.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx"
        '
        'Form_excelImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(636, 422)
        Me.Controls.Add(Me.Button_import)
        Me.Controls.Add(Me.Label_status)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button_open)
        Me.Controls.Add(Me.Tx_file)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_excelImport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Import Excel"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tx_file As System.Windows.Forms.TextBox
    Friend WithEvents Button_open As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label_status As System.Windows.Forms.Label
    Friend WithEvents Button_import As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
