<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_selectBook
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Id_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Title_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Active_Column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Created_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dbname_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bt_select = New System.Windows.Forms.Button()
        Me.Bt_save = New System.Windows.Forms.Button()
        Me.Bt_close = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id_Column, Me.Title_Column, Me.Description_Column, Me.Active_Column, Me.Created_Column, Me.Dbname_Column})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 38)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(690, 250)
        Me.DataGridView1.TabIndex = 0
        '
        'Id_Column
        '
        Me.Id_Column.DataPropertyName = "id"
        Me.Id_Column.HeaderText = "Code"
        Me.Id_Column.Name = "Id_Column"
        Me.Id_Column.ReadOnly = True
        Me.Id_Column.Width = 50
        '
        'Title_Column
        '
        Me.Title_Column.DataPropertyName = "title"
        Me.Title_Column.HeaderText = "Company"
        Me.Title_Column.Name = "Title_Column"
        Me.Title_Column.Width = 180
        '
        'Description_Column
        '
        Me.Description_Column.DataPropertyName = "description"
        Me.Description_Column.HeaderText = "Description"
        Me.Description_Column.Name = "Description_Column"
        Me.Description_Column.Width = 180
        '
        'Active_Column
        '
        Me.Active_Column.DataPropertyName = "active"
        Me.Active_Column.HeaderText = "Active"
        Me.Active_Column.Name = "Active_Column"
        Me.Active_Column.ReadOnly = True
        Me.Active_Column.Width = 50
        '
        'Created_Column
        '
        Me.Created_Column.DataPropertyName = "created"
        Me.Created_Column.HeaderText = "Created"
        Me.Created_Column.Name = "Created_Column"
        Me.Created_Column.ReadOnly = True
        '
        'Dbname_Column
        '
        Me.Dbname_Column.DataPropertyName = "dbname"
        Me.Dbname_Column.HeaderText = "Database"
        Me.Dbname_Column.Name = "Dbname_Column"
        Me.Dbname_Column.ReadOnly = True
        '
        'Bt_select
        '
        Me.Bt_select.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bt_select.Location = New System.Drawing.Point(436, 298)
        Me.Bt_select.Name = "Bt_select"
        Me.Bt_select.Size = New System.Drawing.Size(130, 27)
        Me.Bt_select.TabIndex = 1
        Me.Bt_select.Text = "Select Company"
        Me.Bt_select.UseVisualStyleBackColor = True
        '
        'Bt_save
        '
        Me.Bt_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bt_save.Location = New System.Drawing.Point(12, 298)
        Me.Bt_save.Name = "Bt_save"
        Me.Bt_save.Size = New System.Drawing.Size(130, 27)
        Me.Bt_save.TabIndex = 2
        Me.Bt_save.Text = "Save Changes"
        Me.Bt_save.UseVisualStyleBackColor = True
        '
        'Bt_close
        '
        Me.Bt_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bt_close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Bt_close.Location = New System.Drawing.Point(572, 298)
        Me.Bt_close.Name = "Bt_close"
        Me.Bt_close.Size = New System.Drawing.Size(130, 27)
        Me.Bt_close.TabIndex = 3
        Me.Bt_close.Text = "Close"
        Me.Bt_close.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Companies (fiscal periods); company and description can be edited"
        '
        'Form_selectBook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Bt_close
        Me.ClientSize = New System.Drawing.Size(714, 337)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Bt_close)
        Me.Controls.Add(Me.Bt_save)
        Me.Controls.Add(Me.Bt_select)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form_selectBook"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Companies"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Id_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Active_Column As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Created_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dbname_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bt_select As System.Windows.Forms.Button
    Friend WithEvents Bt_save As System.Windows.Forms.Button
    Friend WithEvents Bt_close As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
