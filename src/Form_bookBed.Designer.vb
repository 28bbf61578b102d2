<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_bookBed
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
        Me.CheckBox_RequestNew = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox_buyers = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tx_buyerID = New System.Windows.Forms.TextBox()
        Me.Label_balance = New System.Windows.Forms.Label()
        Me.GroupBox_beds = New System.Windows.Forms.GroupBox()
        Me.DataGridView_beds = New System.Windows.Forms.DataGridView()
        Me.BedID_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BedName_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RoomID_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Select_column = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BedsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Beds = New talvovio.DataSet_Beds()
        Me.BedsTableAdapter = New talvovio.DataSet_BedsTableAdapters.bedsTableAdapter()
        Me.DataSet_Stay = New talvovio.DataSet_Stay()
        Me.StaysTableAdapter = New talvovio.DataSet_StayTableAdapters.staysTableAdapter()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_BedID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tx_roomID = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tx_bookID = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker_in = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateTimePicker_out = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tx_rate = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tx_nights = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tx_amount = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tx_description = New System.Windows.Forms.TextBox()
        Me.Bt_book = New System.Windows.Forms.Button()
        Me.Bt_checkout = New System.Windows.Forms.Button()
        Me.GroupBox_beds.SuspendLayout()
        CType(Me.DataGridView_beds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BedsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Beds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Stay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CheckBox_RequestNew
        '
        Me.CheckBox_RequestNew.AutoSize = True
        Me.CheckBox_RequestNew.Checked = True
        Me.CheckBox_RequestNew.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_RequestNew.Location = New System.Drawing.Point(12, 12)
        Me.CheckBox_RequestNew.Name = "CheckBox_RequestNew"
        Me.CheckBox_RequestNew.Size = New System.Drawing.Size(92, 17)
        Me.CheckBox_RequestNew.TabIndex = 0
        Me.CheckBox_RequestNew.Text = "New Booking"
        Me.CheckBox_RequestNew.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Passenger:"
        '
        'ComboBox_buyers
        '
        Me.ComboBox_buyers.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_buyers.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_buyers.FormattingEnabled = True
        Me.ComboBox_buyers.Location = New System.Drawing.Point(100, 39)
        Me.ComboBox_buyers.Name = "ComboBox_buyers"
        Me.ComboBox_buyers.Size = New System.Drawing.Size(243, 21)
        Me.ComboBox_buyers.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(352, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "ID:"
        '
        'tx_buyerID
        '
        Me.tx_buyerID.Location = New System.Drawing.Point(379, 39)
        Me.tx_buyerID.Name = "tx_buyerID"
        Me.tx_buyerID.ReadOnly = True
        Me.tx_buyerID.Size = New System.Drawing.Size(80, 20)
        Me.tx_buyerID.TabIndex = 4
        Me.tx_buyerID.Text = "0"
        '
        'Label_balance
        '
        Me.Label_balance.AutoSize = True
        Me.Label_balance.ForeColor = System.Drawing.Color.Blue
        Me.Label_balance.Location = New System.Drawing.Point(97, 66)
        Me.Label_balance.Name = "Label_balance"
        Me.Label_balance.Size = New System.Drawing.Size(0, 13)
        Me.Label_balance.TabIndex = 5
        '
        'GroupBox_beds
        '
        Me.GroupBox_beds.Controls.Add(Me.DataGridView_beds)
        Me.GroupBox_beds.Location = New System.Drawing.Point(12, 88)
        Me.GroupBox_beds.Name = "GroupBox_beds"
        Me.GroupBox_beds.Size = New System.Drawing.Size(447, 170)
        Me.GroupBox_beds.TabIndex = 6
        Me.GroupBox_beds.TabStop = False
        Me.GroupBox_beds.Text = "Free Beds"
        '
        'DataGridView_beds
        '
        Me.DataGridView_beds.AllowUserToAddRows = False
        Me.DataGridView_beds.AllowUserToDeleteRows = False
        Me.DataGridView_beds.AutoGenerateColumns = False
        Me.DataGridView_beds.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_beds.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BedID_column, Me.BedName_column, Me.RoomID_column, Me.Select_column})
        Me.DataGridView_beds.DataSource = Me.BedsBindingSource
        Me.DataGridView_beds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_beds.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView_beds.Name = "DataGridView_beds"
        Me.DataGridView_beds.TabIndex = 0
        '
        'BedID_column
        '
        Me.BedID_column.DataPropertyName = "BedID"
        Me.BedID_column.HeaderText = "Bed ID"
        Me.BedID_column.Name = "BedID_column"
        Me.BedID_column.Width = 60
        '
        'BedName_column
        '
        Me.BedName_column.DataPropertyName = "BedName"
        Me.BedName_column.HeaderText = "Bed"
        Me.BedName_column.Name = "BedName_column"
        Me.BedName_column.Width = 150
        '
        'RoomID_column
        '
        Me.RoomID_column.DataPropertyName = "roomid"
        Me.RoomID_column.HeaderText = "Room"
        Me.RoomID_column.Name = "RoomID_column"
        Me.RoomID_column.Width = 60
        '
        'Select_column
        '
        Me.Select_column.HeaderText = ""
        Me.Select_column.Name = "Select_column"
        Me.Select_column.Text = "Select"
        Me.Select_column.UseColumnTextForButtonValue = True
        Me.Select_column.Width = 70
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
        'DataSet_Stay
        '
        Me.DataSet_Stay.DataSetName = "DataSet_Stay"
        Me.DataSet_Stay.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StaysTableAdapter
        '
        Me.StaysTableAdapter.ClearBeforeFill = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 270)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Bed ID:"
        '
        'TextBox_BedID
        '
        Me.TextBox_BedID.Location = New System.Drawing.Point(100, 267)
        Me.TextBox_BedID.Name = "TextBox_BedID"
        Me.TextBox_BedID.ReadOnly = True
        Me.TextBox_BedID.Size = New System.Drawing.Size(80, 20)
        Me.TextBox_BedID.TabIndex = 8
        Me.TextBox_BedID.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(190, 270)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Room:"
        '
        'tx_roomID
        '
        Me.tx_roomID.Location = New System.Drawing.Point(234, 267)
        Me.tx_roomID.Name = "tx_roomID"
        Me.tx_roomID.ReadOnly = True
        Me.tx_roomID.Size = New System.Drawing.Size(60, 20)
        Me.tx_roomID.TabIndex = 10
        Me.tx_roomID.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(303, 270)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Booking No:"
        '
        'tx_bookID
        '
        Me.tx_bookID.Location = New System.Drawing.Point(379, 267)
        Me.tx_bookID.Name = "tx_bookID"
        Me.tx_bookID.ReadOnly = True
        Me.tx_bookID.Size = New System.Drawing.Size(80, 20)
        Me.tx_bookID.TabIndex = 12
        Me.tx_bookID.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 299)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Enter date:"
        '
        'DateTimePicker_in
        '
        Me.DateTimePicker_in.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_in.Location = New System.Drawing.Point(100, 295)
        Me.DateTimePicker_in.Name = "DateTimePicker_in"
        Me.DateTimePicker_in.Size = New System.Drawing.Size(110, 20)
        Me.DateTimePicker_in.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(240, 299)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Exit date:"
        '
        'DateTimePicker_out
        '
        Me.DateTimePicker_out.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_out.Location = New System.Drawing.Point(299, 295)
        Me.DateTimePicker_out.Name = "DateTimePicker_out"
        Me.DateTimePicker_out.Size = New System.Drawing.Size(110, 20)
        Me.DateTimePicker_out.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 327)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Rate per night:"
        '
        'tx_rate
        '
        Me.tx_rate.Location = New System.Drawing.Point(100, 324)
        Me.tx_rate.Name = "tx_rate"
        Me.tx_rate.Size = New System.Drawing.Size(80, 20)
        Me.tx_rate.TabIndex = 18
        Me.tx_rate.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(190, 327)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Nights:"
        '
        'tx_nights
        '
        Me.tx_nights.Location = New System.Drawing.Point(234, 324)
        Me.tx_nights.Name = "tx_nights"
        Me.tx_nights.ReadOnly = True
        Me.tx_nights.Size = New System.Drawing.Size(60, 20)
        Me.tx_nights.TabIndex = 20
        Me.tx_nights.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(303, 327)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Amount:"
        '
        'tx_amount
        '
        Me.tx_amount.Location = New System.Drawing.Point(379, 324)
        Me.tx_amount.Name = "tx_amount"
        Me.tx_amount.ReadOnly = True
        Me.tx_amount.Size = New System.Drawing.Size(80, 20)
        Me.tx_amount.TabIndex = 22
        Me.tx_amount.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 356)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 13)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Description:"
        '
        'tx_description
        '
        Me.tx_description.Location = New System.Drawing.Point(100, 353)
        Me.tx_description.Name = "tx_description"
        Me.tx_description.Size = New System.Drawing.Size(359, 20)
        Me.tx_description.TabIndex = 24
        '
        'Bt_book
        '
        Me.Bt_book.Location = New System.Drawing.Point(100, 385)
        Me.Bt_book.Name = "Bt_book"
        Me.Bt_book.Size = New System.Drawing.Size(150, 33)
        Me.Bt_book.TabIndex = 25
        Me.Bt_book.Text = "Book BED"
        Me.Bt_book.UseVisualStyleBackColor = True
        '
        'Bt_checkout
        '
        Me.Bt_checkout.Enabled = False
        Me.Bt_checkout.Location = New System.Drawing.Point(309, 385)
        Me.Bt_checkout.Name = "Bt_checkout"
        Me.Bt_checkout.Size = New System.Drawing.Size(150, 33)
        Me.Bt_checkout.TabIndex = 26
        Me.Bt_checkout.Text = "Check OUT"
        Me.Bt_checkout.UseVisualStyleBackColor = True
        '
        'Form_bookBed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(473, 430)
        Me.Controls.Add(Me.Bt_checkout)
        Me.Controls.Add(Me.Bt_book)
        Me.Controls.Add(Me.tx_description)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.tx_amount)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.tx_nights)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.tx_rate)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DateTimePicker_out)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DateTimePicker_in)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tx_bookID)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.tx_roomID)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox_BedID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox_beds)
        Me.Controls.Add(Me.Label_balance)
        Me.Controls.Add(Me.tx_buyerID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox_buyers)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox_RequestNew)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_bookBed"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Book BED / Check OUT"
        Me.GroupBox_beds.ResumeLayout(False)
        CType(Me.DataGridView_beds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BedsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Beds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Stay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox_RequestNew As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_buyers As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tx_buyerID As System.Windows.Forms.TextBox
    Friend WithEvents Label_balance As System.Windows.Forms.Label
    Friend WithEvents GroupBox_beds As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView_beds As System.Windows.Forms.DataGridView
    Friend WithEvents BedID_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BedName_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RoomID_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Select_column As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BedsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Beds As talvovio.DataSet_Beds
    Friend WithEvents BedsTableAdapter As talvovio.DataSet_BedsTableAdapters.bedsTableAdapter
    Friend WithEvents DataSet_Stay As talvovio.DataSet_Stay
    Friend WithEvents StaysTableAdapter As talvovio.DataSet_StayTableAdapters.staysTableAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_BedID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tx_roomID As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tx_bookID As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker_in As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker_out As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tx_rate As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tx_nights As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tx_amount As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tx_description As System.Windows.Forms.TextBox
    Friend WithEvents Bt_book As System.Windows.Forms.Button
    Friend WithEvents Bt_checkout As System.Windows.Forms.Button
End Class
