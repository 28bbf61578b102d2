<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_branch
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataSet_branches = New talvovio.DataSet_branches()
        Me.BranchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchTableAdapter = New talvovio.DataSet_branchesTableAdapters.branchTableAdapter()
        Me._Column_editt = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Name_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Manager_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tel_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.City_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Country_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_delete = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TextBox_name = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_id = New System.Windows.Forms.TextBox()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.BT_post = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_branches, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._Column_editt, Me.Name_column, Me.Description_Column, Me.Manager_Column, Me.Tel_Column, Me.City_Column, Me.Address_Column, Me.Country_Column, Me.Id_Column, Me.Column_delete})
        Me.DataGridView1.DataSource = Me.BranchBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(22, 176)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(854, 213)
        Me.DataGridView1.TabIndex = 0
        '
        'DataSet_branches
        '
        Me.DataSet_branches.DataSetName = "DataSet_branches"
        Me.DataSet_branches.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BranchBindingSource
        '
        Me.BranchBindingSource.DataMember = "branch"
        Me.BranchBindingSource.DataSource = Me.DataSet_branches
        '
        'BranchTableAdapter
        '
        Me.BranchTableAdapter.ClearBeforeFill = True
        '
        '_Column_editt
        '
        Me._Column_editt.HeaderText = "..."
        Me._Column_editt.Image = Global.talvovio.My.Resources.Resources.Find
        Me._Column_editt.Name = "_Column_editt"
        Me._Column_editt.ReadOnly = True
        Me._Column_editt.Width = 25
        '
        'Name_column
        '
        Me.Name_column.DataPropertyName = "branchName"
        Me.Name_column.HeaderText = "Name"
        Me.Name_column.Name = "Name_column"
        Me.Name_column.ReadOnly = True
        '
        'Description_Column
        '
        Me.Description_Column.DataPropertyName = "description"
        Me.Description_Column.HeaderText = "Description"
        Me.Description_Column.Name = "Description_Column"
        Me.Description_Column.ReadOnly = True
        '
        'Manager_Column
        '
        Me.Manager_Column.DataPropertyName = "manager"
        Me.Manager_Column.HeaderText = "Manager"
        Me.Manager_Column.Name = "Manager_Column"
        Me.Manager_Column.ReadOnly = True
        '
        'Tel_Column
        '
        Me.Tel_Column.DataPropertyName = "tel"
        Me.Tel_Column.HeaderText = "Telephone"
        Me.Tel_Column.Name = "Tel_Column"
        Me.Tel_Column.ReadOnly = True
        '
        'City_Column
        '
        Me.City_Column.DataPropertyName = "city"
        Me.City_Column.HeaderText = "City"
        Me.City_Column.Name = "City_Column"
        Me.City_Column.ReadOnly = True
        '
        'Address_Column
        '
        Me.Address_Column.DataPropertyName = "address"
        Me.Address_Column.HeaderText = "Address"
        Me.Address_Column.Name = "Address_Column"
        Me.Address_Column.ReadOnly = True
        '
        'Country_Column
        '
        Me.Country_Column.DataPropertyName = "country"
        Me.Country_Column.HeaderText = "Country"
        Me.Country_Column.Name = "Country_Column"
        Me.Country_Column.ReadOnly = True
        '
        'Id_Column
        '
        Me.Id_Column.DataPropertyName = "id"
        Me.Id_Column.HeaderText = "id"
        Me.Id_Column.Name = "Id_Column"
        Me.Id_Column.ReadOnly = True
        '
        'Column_delete
        '
        Me.Column_delete.HeaderText = ""
        Me.Column_delete.Image = Global.talvovio.My.Resources.Resources.Delete
        Me.Column_delete.Name = "Column_delete"
        Me.Column_delete.ReadOnly = True
        Me.Column_delete.Width = 25
        '
        'TextBox_name
        '
        Me.TextBox_name.Location = New System.Drawing.Point(104, 114)
        Me.TextBox_name.Name = "TextBox_name"
        Me.TextBox_name.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_name.TabIndex = 1
        Me.TextBox_name.Text = "..."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 117)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Branch Name:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(43, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Branch ID:"
        '
        'TextBox_id
        '
        Me.TextBox_id.Location = New System.Drawing.Point(104, 76)
        Me.TextBox_id.Name = "TextBox_id"
        Me.TextBox_id.ReadOnly = True
        Me.TextBox_id.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_id.TabIndex = 3
        Me.TextBox_id.Text = "0"
        '
        'Bt_new
        '
        Me.Bt_new.Image = Global.talvovio.My.Resources.Resources.b092
        Me.Bt_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_new.Location = New System.Drawing.Point(29, 12)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(175, 35)
        Me.Bt_new.TabIndex = 9
        Me.Bt_new.Text = "New Branch"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'BT_post
        '
        Me.BT_post.Image = Global.talvovio.My.Resources.Resources.SAVE
        Me.BT_post.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_post.Location = New System.Drawing.Point(713, 117)
        Me.BT_post.Name = "BT_post"
        Me.BT_post.Size = New System.Drawing.Size(163, 33)
        Me.BT_post.TabIndex = 2
        Me.BT_post.Text = "Save"
        Me.BT_post.UseVisualStyleBackColor = True
        '
        'Form_branch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(909, 416)
        Me.Controls.Add(Me.Bt_new)
        Me.Controls.Add(Me.BT_post)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_id)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_name)
        Me.Controls.Add(Me.DataGridView1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_branch"
        Me.Text = "List of Branches"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_branches, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_branches As talvovio.DataSet_branches
    Friend WithEvents BranchBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BranchTableAdapter As talvovio.DataSet_branchesTableAdapters.branchTableAdapter
    Friend WithEvents _Column_editt As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Name_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Manager_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tel_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents City_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Country_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Id_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_delete As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents TextBox_name As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_id As System.Windows.Forms.TextBox
    Friend WithEvents Bt_new As System.Windows.Forms.Button
    Friend WithEvents BT_post As System.Windows.Forms.Button
End Class
