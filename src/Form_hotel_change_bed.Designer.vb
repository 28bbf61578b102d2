<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_hotel_change_bed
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
        Me.GroupBox_stays = New System.Windows.Forms.GroupBox()
        Me.DataGridView_stays = New System.Windows.Forms.DataGridView()
        Me.BookID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PassengerID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PassengerName_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BedID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RoomID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Select_stay_Column = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.GroupBox_beds = New System.Windows.Forms.GroupBox()
        Me.DataGridView_beds = New System.Windows.Forms.DataGridView()
        Me.BedID_bed_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BedName_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RoomID_bed_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Select_bed_Column = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tx_bookID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tx_oldBedID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_BedID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tx_roomID = New System.Windows.Forms.TextBox()
        Me.Label_passenger = New System.Windows.Forms.Label()
        Me.Bt_change = New System.Windows.Forms.Button()
        Me.StaysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Stay = New talvovio.DataSet_Stay()
        Me.StaysTableAdapter = New talvovio.DataSet_StayTableAdapters.staysTableAdapter()
        Me.BedsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Beds = New talvovio.DataSet_Beds()
        Me.BedsTableAdapter = New talvovio.DataSet_BedsTableAdapters.bedsTableAdapter()
        Me.GroupBox_stays.SuspendLayout()
        Me.GroupBox_beds.SuspendLayout()
        CType(Me.DataGridView_stays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_beds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Stay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BedsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Beds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox_stays
        '
        Me.GroupBox_stays.Controls.Add(Me.DataGridView_stays)
        Me.GroupBox_stays.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox_stays.Name = "GroupBox_stays"
        Me.GroupBox_stays.Size = New System.Drawing.Size(420, 400)
        Me.GroupBox_stays.TabIndex = 0
        Me.GroupBox_stays.TabStop = False
        Me.GroupBox_stays.Text = "Passengers in Hostel"
        '
        'DataGridView_stays
        '
        Me.DataGridView_stays.AllowUserToAddRows = False
        Me.DataGridView_stays.AllowUserToDeleteRows = False
        Me.DataGridView_stays.AutoGenerateColumns = False
        Me.DataGridView_stays.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_stays.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BookID_Column, Me.PassengerID_Column, Me.PassengerName_Column, Me.BedID_Column, Me.RoomID_Column, Me.Select_stay_Column})
        Me.DataGridView_stays.DataSource = Me.StaysBindingSource
        Me.DataGridView_stays.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView_stays.Name = "DataGridView_stays"
        Me.DataGridView_stays.TabIndex = 1
        Me.DataGridView_stays.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'BookID_Column
        '
        Me.BookID_Column.DataPropertyName = "BookID"
        Me.BookID_Column.HeaderText = "Book No"
        Me.BookID_Column.Name = "BookID_Column"
        Me.BookID_Column.Width = 55
        '
        'PassengerID_Column
        '
        Me.PassengerID_Column.DataPropertyName = "PassengerID"
        Me.PassengerID_Column.HeaderText = "Passenger ID"
        Me.PassengerID_Column.Name = "PassengerID_Column"
        Me.PassengerID_Column.Width = 75
        '
        'PassengerName_Column
        '
        Me.PassengerName_Column.HeaderText = "Passenger"
        Me.PassengerName_Column.Name = "PassengerName_Column"
        Me.PassengerName_Column.Width = 120
        '
        'BedID_Column
        '
        Me.BedID_Column.DataPropertyName = "BedID"
        Me.BedID_Column.HeaderText = "Bed"
        Me.BedID_Column.Name = "BedID_Column"
        Me.BedID_Column.Width = 40
        '
        'RoomID_Column
        '
        Me.RoomID_Column.DataPropertyName = "RoomID"
        Me.RoomID_Column.HeaderText = "Room"
        Me.RoomID_Column.Name = "RoomID_Column"
        Me.RoomID_Column.Width = 40
        '
        'Select_stay_Column
        '
        Me.Select_stay_Column.HeaderText = ""
        Me.Select_stay_Column.Name = "Select_stay_Column"
        Me.Select_stay_Column.Text = "Select"
        Me.Select_stay_Column.UseColumnTextForButtonValue = True
        Me.Select_stay_Column.Width = 55
        '
        'GroupBox_beds
        '
        Me.GroupBox_beds.Controls.Add(Me.DataGridView_beds)
        Me.GroupBox_beds.Location = New System.Drawing.Point(442, 12)
        Me.GroupBox_beds.Name = "GroupBox_beds"
        Me.GroupBox_beds.Size = New System.Drawing.Size(306, 250)
        Me.GroupBox_beds.TabIndex = 2
        Me.GroupBox_beds.TabStop = False
        Me.GroupBox_beds.Text = "Free Beds"
        '
        'DataGridView_beds
        '
        Me.DataGridView_beds.AllowUserToAddRows = False
        Me.DataGridView_beds.AllowUserToDeleteRows = False
        Me.DataGridView_beds.AutoGenerateColumns = False
        Me.DataGridView_beds.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_beds.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BedID_bed_Column, Me.BedName_Column, Me.RoomID_bed_Column, Me.Select_bed_Column})
        Me.DataGridView_beds.DataSource = Me.BedsBindingSource
        Me.DataGridView_beds.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView_beds.Name = "DataGridView_beds"
        Me.DataGridView_beds.TabIndex = 3
        Me.DataGridView_beds.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'BedID_bed_Column
        '
        Me.BedID_bed_Column.DataPropertyName = "BedID"
        Me.BedID_bed_Column.HeaderText = "Bed ID"
        Me.BedID_bed_Column.Name = "BedID_bed_Column"
        Me.BedID_bed_Column.Width = 50
        '
        'BedName_Column
        '
        Me.BedName_Column.DataPropertyName = "BedName"
        Me.BedName_Column.HeaderText = "Bed"
        Me.BedName_Column.Name = "BedName_Column"
        Me.BedName_Column.Width = 100
        '
        'RoomID_bed_Column
        '
        Me.RoomID_bed_Column.DataPropertyName = "roomid"
        Me.RoomID_bed_Column.HeaderText = "Room"
        Me.RoomID_bed_Column.Name = "RoomID_bed_Column"
        Me.RoomID_bed_Column.Width = 45
        '
        'Select_bed_Column
        '
        Me.Select_bed_Column.HeaderText = ""
        Me.Select_bed_Column.Name = "Select_bed_Column"
        Me.Select_bed_Column.Text = "Select"
        Me.Select_bed_Column.UseColumnTextForButtonValue = True
        Me.Select_bed_Column.Width = 55
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(442, 275)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Book No:"
        '
        'tx_bookID
        '
        Me.tx_bookID.Location = New System.Drawing.Point(502, 272)
        Me.tx_bookID.Name = "tx_bookID"
        Me.tx_bookID.Size = New System.Drawing.Size(80, 20)
        Me.tx_bookID.TabIndex = 5
        Me.tx_bookID.Text = "0"
        Me.tx_bookID.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(592, 275)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Old bed:"
        '
        'tx_oldBedID
        '
        Me.tx_oldBedID.Location = New System.Drawing.Point(652, 272)
        Me.tx_oldBedID.Name = "tx_oldBedID"
        Me.tx_oldBedID.Size = New System.Drawing.Size(60, 20)
        Me.tx_oldBedID.TabIndex = 7
        Me.tx_oldBedID.Text = "0"
        Me.tx_oldBedID.ReadOnly = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(442, 303)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "New bed:"
        '
        'TextBox_BedID
        '
        Me.TextBox_BedID.Location = New System.Drawing.Point(502, 300)
        Me.TextBox_BedID.Name = "TextBox_BedID"
        Me.TextBox_BedID.Size = New System.Drawing.Size(80, 20)
        Me.TextBox_BedID.TabIndex = 9
        Me.TextBox_BedID.Text = "0"
        Me.TextBox_BedID.ReadOnly = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(592, 303)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Room:"
        '
        'tx_roomID
        '
        Me.tx_roomID.Location = New System.Drawing.Point(652, 300)
        Me.tx_roomID.Name = "tx_roomID"
        Me.tx_roomID.Size = New System.Drawing.Size(60, 20)
        Me.tx_roomID.TabIndex = 11
        Me.tx_roomID.Text = "0"
        Me.tx_roomID.ReadOnly = True
        '
        'Label_passenger
        '
        Me.Label_passenger.AutoSize = True
        Me.Label_passenger.Location = New System.Drawing.Point(442, 330)
        Me.Label_passenger.Name = "Label_passenger"
        Me.Label_passenger.Size = New System.Drawing.Size(300, 13)
        Me.Label_passenger.TabIndex = 12
        Me.Label_passenger.Text = ""
        '
        'Bt_change
        '
        Me.Bt_change.Location = New System.Drawing.Point(502, 355)
        Me.Bt_change.Name = "Bt_change"
        Me.Bt_change.Size = New System.Drawing.Size(150, 33)
        Me.Bt_change.TabIndex = 13
        Me.Bt_change.Text = "Change BED"
        Me.Bt_change.UseVisualStyleBackColor = True
        '
        'StaysBindingSource
        '
        Me.StaysBindingSource.DataMember = "stays"
        Me.StaysBindingSource.DataSource = Me.DataSet_Stay
        '
        'DataSet_Stay
        '
        Me.DataSet_Stay.DataSetName = "DataSet_Stay"
        Me.DataSet_Stay.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StaysTableAdapter
        '
        Me.StaysTableAdapter.ClearBeforeFill = True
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
        'Form_hotel_change_bed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 470)
        Me.Controls.Add(Me.Bt_change)
        Me.Controls.Add(Me.Label_passenger)
        Me.Controls.Add(Me.tx_roomID)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox_BedID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tx_oldBedID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tx_bookID)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox_beds)
        Me.Controls.Add(Me.GroupBox_stays)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_hotel_change_bed"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Change BEDS"
        Me.GroupBox_stays.ResumeLayout(False)
        Me.GroupBox_stays.PerformLayout()
        Me.GroupBox_beds.ResumeLayout(False)
        Me.GroupBox_beds.PerformLayout()
        CType(Me.DataGridView_stays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_beds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Stay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BedsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Beds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox_stays As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView_stays As System.Windows.Forms.DataGridView
    Friend WithEvents BookID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassengerID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassengerName_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BedID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RoomID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Select_stay_Column As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents GroupBox_beds As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView_beds As System.Windows.Forms.DataGridView
    Friend WithEvents BedID_bed_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BedName_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RoomID_bed_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Select_bed_Column As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tx_bookID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tx_oldBedID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_BedID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tx_roomID As System.Windows.Forms.TextBox
    Friend WithEvents Label_passenger As System.Windows.Forms.Label
    Friend WithEvents Bt_change As System.Windows.Forms.Button
    Friend WithEvents StaysBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Stay As talvovio.DataSet_Stay
    Friend WithEvents StaysTableAdapter As talvovio.DataSet_StayTableAdapters.staysTableAdapter
    Friend WithEvents BedsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Beds As talvovio.DataSet_Beds
    Friend WithEvents BedsTableAdapter As talvovio.DataSet_BedsTableAdapters.bedsTableAdapter
End Class
