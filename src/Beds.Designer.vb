<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Beds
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
        Me.BedsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Beds = New talvovio.DataSet_Beds()
        Me.BedsTableAdapter = New talvovio.DataSet_BedsTableAdapters.bedsTableAdapter()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.BT_poster = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_id = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_name = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label_room = New System.Windows.Forms.Label()
        Me._BedID_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BedNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RoomidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_IsFull = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me._Column_passenger = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BedsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Beds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._BedID_column, Me.BedNameDataGridViewTextBoxColumn, Me.RoomidDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me._column_IsFull, Me._Column_passenger})
        Me.DataGridView1.DataSource = Me.BedsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 165)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(558, 271)
        Me.DataGridView1.TabIndex = 0
        '
        'BedsBindingSource
        '
        Me.BedsBindingSource.DataMember = "beds"
        Me.BedsBindingSource.DataSource = Me.DataSet_Beds
        '
        'DataSet_Beds
        '
        Me.DataSet_Beds.DataSetName = "DataSet_Beds"
        Me.DataSet_Beds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BedsTableAdapter
        '
        Me.BedsTableAdapter.ClearBeforeFill = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.ComboBox1.Location = New System.Drawing.Point(432, 69)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'Bt_new
        '
        Me.Bt_new.Image = My.Resources.Resources.b092
        Me.Bt_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_new.Location = New System.Drawing.Point(432, 3)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(121, 35)
        Me.Bt_new.TabIndex = 23
        Me.Bt_new.Text = "New Bed"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'BT_poster
        '
        Me.BT_poster.Enabled = False
        Me.BT_poster.Image = My.Resources.Resources.SAVE
        Me.BT_poster.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_poster.Location = New System.Drawing.Point(432, 115)
        Me.BT_poster.Name = "BT_poster"
        Me.BT_poster.Size = New System.Drawing.Size(121, 33)
        Me.BT_poster.TabIndex = 19
        Me.BT_poster.Text = "Save Bed"
        Me.BT_poster.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(434, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Room ID:"
        '
        'TextBox_id
        '
        Me.TextBox_id.Location = New System.Drawing.Point(91, 39)
        Me.TextBox_id.Name = "TextBox_id"
        Me.TextBox_id.ReadOnly = True
        Me.TextBox_id.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_id.TabIndex = 21
        Me.TextBox_id.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Bed Name:"
        '
        'TextBox_name
        '
        Me.TextBox_name.Location = New System.Drawing.Point(88, 66)
        Me.TextBox_name.Name = "TextBox_name"
        Me.TextBox_name.Size = New System.Drawing.Size(338, 20)
        Me.TextBox_name.TabIndex = 18
        Me.TextBox_name.Text = "..."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(39, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Bed ID:"
        '
        'Label_room
        '
        Me.Label_room.AutoSize = True
        Me.Label_room.Location = New System.Drawing.Point(433, 93)
        Me.Label_room.Name = "Label_room"
        Me.Label_room.Size = New System.Drawing.Size(34, 13)
        Me.Label_room.TabIndex = 27
        Me.Label_room.Text = "Room"
        '
        '_BedID_column
        '
        Me._BedID_column.DataPropertyName = "BedID"
        Me._BedID_column.HeaderText = "ID"
        Me._BedID_column.Name = "_BedID_column"
        Me._BedID_column.ReadOnly = True
        Me._BedID_column.Width = 25
        '
        'BedNameDataGridViewTextBoxColumn
        '
        Me.BedNameDataGridViewTextBoxColumn.DataPropertyName = "BedName"
        Me.BedNameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.BedNameDataGridViewTextBoxColumn.Name = "BedNameDataGridViewTextBoxColumn"
        Me.BedNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RoomidDataGridViewTextBoxColumn
        '
        Me.RoomidDataGridViewTextBoxColumn.DataPropertyName = "roomid"
        Me.RoomidDataGridViewTextBoxColumn.HeaderText = "Room ID"
        Me.RoomidDataGridViewTextBoxColumn.Name = "RoomidDataGridViewTextBoxColumn"
        Me.RoomidDataGridViewTextBoxColumn.ReadOnly = True
        Me.RoomidDataGridViewTextBoxColumn.Width = 50
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        '_column_IsFull
        '
        Me._column_IsFull.DataPropertyName = "isFull"
        Me._column_IsFull.HeaderText = "Full"
        Me._column_IsFull.Name = "_column_IsFull"
        Me._column_IsFull.ReadOnly = True
        Me._column_IsFull.Width = 40
        '
        '_Column_passenger
        '
        Me._Column_passenger.HeaderText = "Passenger"
        Me._Column_passenger.Name = "_Column_passenger"
        Me._Column_passenger.ReadOnly = True
        Me._Column_passenger.Width = 200
        '
        'Beds
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(582, 449)
        Me.Controls.Add(Me.Label_room)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Bt_new)
        Me.Controls.Add(Me.BT_poster)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_id)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_name)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Beds"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Beds"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BedsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Beds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_Beds As talvovio.DataSet_Beds
    Friend WithEvents BedsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BedsTableAdapter As talvovio.DataSet_BedsTableAdapters.bedsTableAdapter
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Bt_new As System.Windows.Forms.Button
    Friend WithEvents BT_poster As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_id As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_name As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label_room As System.Windows.Forms.Label
    Friend WithEvents _BedID_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BedNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RoomidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_IsFull As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _Column_passenger As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
