<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Rooms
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.RoomidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BedsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SpaceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FloornoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BlocknoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CorridorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.RoomsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetroomsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_rooms = New talvovio.DataSet_rooms()
        Me.RoomsTableAdapter = New talvovio.DataSet_roomsTableAdapters.roomsTableAdapter()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_id = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_name = New System.Windows.Forms.TextBox()
        Me.TextBox_QtyBeds = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.BT_post = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoomsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetroomsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_rooms, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RoomidDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.BedsDataGridViewTextBoxColumn, Me.SpaceDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.FloornoDataGridViewTextBoxColumn, Me.BlocknoDataGridViewTextBoxColumn, Me.CorridorDataGridViewTextBoxColumn, Me.Column_delete})
        Me.DataGridView1.DataSource = Me.RoomsBindingSource
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.Location = New System.Drawing.Point(39, 115)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(619, 232)
        Me.DataGridView1.TabIndex = 0
        '
        'RoomidDataGridViewTextBoxColumn
        '
        Me.RoomidDataGridViewTextBoxColumn.DataPropertyName = "roomid"
        Me.RoomidDataGridViewTextBoxColumn.Frozen = True
        Me.RoomidDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.RoomidDataGridViewTextBoxColumn.Name = "RoomidDataGridViewTextBoxColumn"
        Me.RoomidDataGridViewTextBoxColumn.Width = 25
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NameDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.NameDataGridViewTextBoxColumn.Frozen = True
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.Width = 150
        '
        'BedsDataGridViewTextBoxColumn
        '
        Me.BedsDataGridViewTextBoxColumn.DataPropertyName = "beds"
        Me.BedsDataGridViewTextBoxColumn.Frozen = True
        Me.BedsDataGridViewTextBoxColumn.HeaderText = "Beds"
        Me.BedsDataGridViewTextBoxColumn.Name = "BedsDataGridViewTextBoxColumn"
        Me.BedsDataGridViewTextBoxColumn.Width = 50
        '
        'SpaceDataGridViewTextBoxColumn
        '
        Me.SpaceDataGridViewTextBoxColumn.DataPropertyName = "Space"
        Me.SpaceDataGridViewTextBoxColumn.Frozen = True
        Me.SpaceDataGridViewTextBoxColumn.HeaderText = "Space"
        Me.SpaceDataGridViewTextBoxColumn.Name = "SpaceDataGridViewTextBoxColumn"
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "description"
        Me.DescriptionDataGridViewTextBoxColumn.Frozen = True
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        '
        'FloornoDataGridViewTextBoxColumn
        '
        Me.FloornoDataGridViewTextBoxColumn.DataPropertyName = "floorno"
        Me.FloornoDataGridViewTextBoxColumn.Frozen = True
        Me.FloornoDataGridViewTextBoxColumn.HeaderText = "Flr#"
        Me.FloornoDataGridViewTextBoxColumn.Name = "FloornoDataGridViewTextBoxColumn"
        Me.FloornoDataGridViewTextBoxColumn.Width = 40
        '
        'BlocknoDataGridViewTextBoxColumn
        '
        Me.BlocknoDataGridViewTextBoxColumn.DataPropertyName = "blockno"
        Me.BlocknoDataGridViewTextBoxColumn.Frozen = True
        Me.BlocknoDataGridViewTextBoxColumn.HeaderText = "Blk #"
        Me.BlocknoDataGridViewTextBoxColumn.Name = "BlocknoDataGridViewTextBoxColumn"
        Me.BlocknoDataGridViewTextBoxColumn.Width = 40
        '
        'CorridorDataGridViewTextBoxColumn
        '
        Me.CorridorDataGridViewTextBoxColumn.DataPropertyName = "corridor"
        Me.CorridorDataGridViewTextBoxColumn.Frozen = True
        Me.CorridorDataGridViewTextBoxColumn.HeaderText = "Corridor"
        Me.CorridorDataGridViewTextBoxColumn.Name = "CorridorDataGridViewTextBoxColumn"
        Me.CorridorDataGridViewTextBoxColumn.Width = 50
        '
        'Column_delete
        '
        Me.Column_delete.Frozen = True
        Me.Column_delete.HeaderText = "X"
        Me.Column_delete.Name = "Column_delete"
        Me.Column_delete.ReadOnly = True
        Me.Column_delete.Width = 20
        '
        'RoomsBindingSource
        '
        Me.RoomsBindingSource.DataMember = "rooms"
        Me.RoomsBindingSource.DataSource = Me.DataSet_rooms
        '
        'DataSetroomsBindingSource
        '
        Me.DataSetroomsBindingSource.DataSource = Me.DataSet_rooms
        Me.DataSetroomsBindingSource.Position = 0
        '
        'DataSet_rooms
        '
        Me.DataSet_rooms.DataSetName = "DataSet_rooms"
        Me.DataSet_rooms.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RoomsTableAdapter
        '
        Me.RoomsTableAdapter.ClearBeforeFill = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(77, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Room ID:"
        '
        'TextBox_id
        '
        Me.TextBox_id.Location = New System.Drawing.Point(135, 13)
        Me.TextBox_id.Name = "TextBox_id"
        Me.TextBox_id.ReadOnly = True
        Me.TextBox_id.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_id.TabIndex = 13
        Me.TextBox_id.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(61, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Room Name:"
        '
        'TextBox_name
        '
        Me.TextBox_name.Location = New System.Drawing.Point(135, 39)
        Me.TextBox_name.Name = "TextBox_name"
        Me.TextBox_name.Size = New System.Drawing.Size(232, 20)
        Me.TextBox_name.TabIndex = 10
        Me.TextBox_name.Text = "..."
        '
        'TextBox_QtyBeds
        '
        Me.TextBox_QtyBeds.Location = New System.Drawing.Point(135, 65)
        Me.TextBox_QtyBeds.Name = "TextBox_QtyBeds"
        Me.TextBox_QtyBeds.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_QtyBeds.TabIndex = 16
        Me.TextBox_QtyBeds.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(37, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Quantity of Beds:"
        '
        'Bt_new
        '
        Me.Bt_new.Image = My.Resources.Resources.b092
        Me.Bt_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_new.Location = New System.Drawing.Point(464, 3)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(194, 35)
        Me.Bt_new.TabIndex = 15
        Me.Bt_new.Text = "New Room"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'BT_post
        '
        Me.BT_post.Enabled = False
        Me.BT_post.Image = My.Resources.Resources.SAVE
        Me.BT_post.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_post.Location = New System.Drawing.Point(464, 58)
        Me.BT_post.Name = "BT_post"
        Me.BT_post.Size = New System.Drawing.Size(194, 33)
        Me.BT_post.TabIndex = 11
        Me.BT_post.Text = "Save Room"
        Me.BT_post.UseVisualStyleBackColor = True
        '
        'Form_Rooms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(675, 368)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox_QtyBeds)
        Me.Controls.Add(Me.Bt_new)
        Me.Controls.Add(Me.BT_post)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_id)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_name)
        Me.Controls.Add(Me.DataGridView1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Rooms"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Rooms list"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetroomsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_rooms, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSetroomsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_rooms As talvovio.DataSet_rooms
    Friend WithEvents RoomsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RoomsTableAdapter As talvovio.DataSet_roomsTableAdapters.roomsTableAdapter
    Friend WithEvents Bt_new As System.Windows.Forms.Button
    Friend WithEvents BT_post As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_id As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_name As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_QtyBeds As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RoomidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BedsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpaceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FloornoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BlocknoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CorridorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_delete As System.Windows.Forms.DataGridViewButtonColumn
End Class
