<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_visa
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tx_voucherid = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker_Edate = New System.Windows.Forms.DateTimePicker()
        Me.BT_NEW = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox_passenger = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tx_passportID = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tx_visano = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox_typeofVisa = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tx_duration = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DateTimePicker_applydate = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox_prossecing = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox_airagent = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox_salesperson = New System.Windows.Forms.ComboBox()
        Me.Label_salespersons = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tx_remarks = New System.Windows.Forms.TextBox()
        Me.Bt_save = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.VoucherID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Edate_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PassengerID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PassengerName_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Visano_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeofVisa_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Duration_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Applydate_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prossecing_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Remak_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VisaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_visa = New talvovio.DataSet_visa()
        Me.VisaTableAdapter = New talvovio.DataSet_visaTableAdapters.visaTableAdapter()
        Me.PassengersTableAdapter = New talvovio.DataSet_visaTableAdapters.passengersTableAdapter()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VisaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_visa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Voucher No:"
        '
        'tx_voucherid
        '
        Me.tx_voucherid.Location = New System.Drawing.Point(122, 12)
        Me.tx_voucherid.Name = "tx_voucherid"
        Me.tx_voucherid.Size = New System.Drawing.Size(100, 20)
        Me.tx_voucherid.TabIndex = 1
        Me.tx_voucherid.Text = "0"
        Me.tx_voucherid.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(232, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Date:"
        '
        'DateTimePicker_Edate
        '
        Me.DateTimePicker_Edate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_Edate.Location = New System.Drawing.Point(342, 12)
        Me.DateTimePicker_Edate.Name = "DateTimePicker_Edate"
        Me.DateTimePicker_Edate.Size = New System.Drawing.Size(110, 20)
        Me.DateTimePicker_Edate.TabIndex = 3
        '
        'BT_NEW
        '
        Me.BT_NEW.Location = New System.Drawing.Point(620, 8)
        Me.BT_NEW.Name = "BT_NEW"
        Me.BT_NEW.Size = New System.Drawing.Size(180, 30)
        Me.BT_NEW.TabIndex = 4
        Me.BT_NEW.Text = "New Visa"
        Me.BT_NEW.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Passenger:"
        '
        'ComboBox_passenger
        '
        Me.ComboBox_passenger.FormattingEnabled = True
        Me.ComboBox_passenger.Location = New System.Drawing.Point(122, 40)
        Me.ComboBox_passenger.Name = "ComboBox_passenger"
        Me.ComboBox_passenger.Size = New System.Drawing.Size(250, 21)
        Me.ComboBox_passenger.TabIndex = 6
        Me.ComboBox_passenger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(382, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Passport ID:"
        '
        'tx_passportID
        '
        Me.tx_passportID.Location = New System.Drawing.Point(492, 40)
        Me.tx_passportID.Name = "tx_passportID"
        Me.tx_passportID.Size = New System.Drawing.Size(100, 20)
        Me.tx_passportID.TabIndex = 8
        Me.tx_passportID.Text = "0"
        Me.tx_passportID.ReadOnly = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Visa No:"
        '
        'tx_visano
        '
        Me.tx_visano.Location = New System.Drawing.Point(122, 68)
        Me.tx_visano.Name = "tx_visano"
        Me.tx_visano.Size = New System.Drawing.Size(150, 20)
        Me.tx_visano.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(282, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(105, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Type of visa:"
        '
        'ComboBox_typeofVisa
        '
        Me.ComboBox_typeofVisa.FormattingEnabled = True
        Me.ComboBox_typeofVisa.Location = New System.Drawing.Point(392, 68)
        Me.ComboBox_typeofVisa.Name = "ComboBox_typeofVisa"
        Me.ComboBox_typeofVisa.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox_typeofVisa.TabIndex = 12
        Me.ComboBox_typeofVisa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_typeofVisa.Items.AddRange(New Object() {"1-Tourist", "2-Visit", "3-Transit", "4-Work", "5-Residence"})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Duration (days):"
        '
        'tx_duration
        '
        Me.tx_duration.Location = New System.Drawing.Point(112, 96)
        Me.tx_duration.Name = "tx_duration"
        Me.tx_duration.Size = New System.Drawing.Size(100, 20)
        Me.tx_duration.TabIndex = 14
        Me.tx_duration.Text = "30"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(222, 99)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Apply date:"
        '
        'DateTimePicker_applydate
        '
        Me.DateTimePicker_applydate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_applydate.Location = New System.Drawing.Point(322, 96)
        Me.DateTimePicker_applydate.Name = "DateTimePicker_applydate"
        Me.DateTimePicker_applydate.Size = New System.Drawing.Size(110, 20)
        Me.DateTimePicker_applydate.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(442, 99)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Processing:"
        '
        'ComboBox_prossecing
        '
        Me.ComboBox_prossecing.FormattingEnabled = True
        Me.ComboBox_prossecing.Location = New System.Drawing.Point(542, 96)
        Me.ComboBox_prossecing.Name = "ComboBox_prossecing"
        Me.ComboBox_prossecing.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox_prossecing.TabIndex = 18
        Me.ComboBox_prossecing.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_prossecing.Items.AddRange(New Object() {"Normal", "Urgent"})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 127)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(105, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Air agency:"
        '
        'ComboBox_airagent
        '
        Me.ComboBox_airagent.FormattingEnabled = True
        Me.ComboBox_airagent.Location = New System.Drawing.Point(122, 124)
        Me.ComboBox_airagent.Name = "ComboBox_airagent"
        Me.ComboBox_airagent.Size = New System.Drawing.Size(250, 21)
        Me.ComboBox_airagent.TabIndex = 20
        Me.ComboBox_airagent.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_airagent.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(382, 127)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(105, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Sales person:"
        '
        'ComboBox_salesperson
        '
        Me.ComboBox_salesperson.FormattingEnabled = True
        Me.ComboBox_salesperson.Location = New System.Drawing.Point(492, 124)
        Me.ComboBox_salesperson.Name = "ComboBox_salesperson"
        Me.ComboBox_salesperson.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox_salesperson.TabIndex = 22
        Me.ComboBox_salesperson.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label_salespersons
        '
        Me.Label_salespersons.AutoSize = True
        Me.Label_salespersons.Location = New System.Drawing.Point(662, 127)
        Me.Label_salespersons.Name = "Label_salespersons"
        Me.Label_salespersons.Size = New System.Drawing.Size(140, 13)
        Me.Label_salespersons.TabIndex = 23
        Me.Label_salespersons.Text = ""
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 155)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Remarks:"
        '
        'tx_remarks
        '
        Me.tx_remarks.Location = New System.Drawing.Point(122, 152)
        Me.tx_remarks.Name = "tx_remarks"
        Me.tx_remarks.Size = New System.Drawing.Size(570, 20)
        Me.tx_remarks.TabIndex = 25
        '
        'Bt_save
        '
        Me.Bt_save.Location = New System.Drawing.Point(620, 180)
        Me.Bt_save.Name = "Bt_save"
        Me.Bt_save.Size = New System.Drawing.Size(180, 30)
        Me.Bt_save.TabIndex = 26
        Me.Bt_save.Text = "Save Visa"
        Me.Bt_save.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VoucherID_Column, Me.Edate_Column, Me.PassengerID_Column, Me.PassengerName_Column, Me.Visano_Column, Me.TypeofVisa_Column, Me.Duration_Column, Me.Applydate_Column, Me.Prossecing_Column, Me.Remak_Column})
        Me.DataGridView1.DataSource = Me.VisaBindingSource
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.Location = New System.Drawing.Point(12, 220)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(796, 328)
        Me.DataGridView1.TabIndex = 27
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'VoucherID_Column
        '
        Me.VoucherID_Column.DataPropertyName = "voucherID"
        Me.VoucherID_Column.HeaderText = "Voucher"
        Me.VoucherID_Column.Name = "VoucherID_Column"
        Me.VoucherID_Column.Width = 60
        '
        'Edate_Column
        '
        Me.Edate_Column.DataPropertyName = "Edate"
        Me.Edate_Column.HeaderText = "Date"
        Me.Edate_Column.Name = "Edate_Column"
        Me.Edate_Column.Width = 80
        '
        'PassengerID_Column
        '
        Me.PassengerID_Column.DataPropertyName = "passengerID"
        Me.PassengerID_Column.HeaderText = "Passenger ID"
        Me.PassengerID_Column.Name = "PassengerID_Column"
        Me.PassengerID_Column.Width = 70
        '
        'PassengerName_Column
        '
        Me.PassengerName_Column.HeaderText = "Passenger"
        Me.PassengerName_Column.Name = "PassengerName_Column"
        Me.PassengerName_Column.Width = 150
        '
        'Visano_Column
        '
        Me.Visano_Column.DataPropertyName = "visano"
        Me.Visano_Column.HeaderText = "Visa No"
        Me.Visano_Column.Name = "Visano_Column"
        Me.Visano_Column.Width = 90
        '
        'TypeofVisa_Column
        '
        Me.TypeofVisa_Column.DataPropertyName = "typeofVisa"
        Me.TypeofVisa_Column.HeaderText = "Type"
        Me.TypeofVisa_Column.Name = "TypeofVisa_Column"
        Me.TypeofVisa_Column.Width = 40
        '
        'Duration_Column
        '
        Me.Duration_Column.DataPropertyName = "duration"
        Me.Duration_Column.HeaderText = "Days"
        Me.Duration_Column.Name = "Duration_Column"
        Me.Duration_Column.Width = 40
        '
        'Applydate_Column
        '
        Me.Applydate_Column.DataPropertyName = "applydate"
        Me.Applydate_Column.HeaderText = "Applied"
        Me.Applydate_Column.Name = "Applydate_Column"
        Me.Applydate_Column.Width = 80
        '
        'Prossecing_Column
        '
        Me.Prossecing_Column.DataPropertyName = "prossecing"
        Me.Prossecing_Column.HeaderText = "Processing"
        Me.Prossecing_Column.Name = "Prossecing_Column"
        Me.Prossecing_Column.Width = 70
        '
        'Remak_Column
        '
        Me.Remak_Column.DataPropertyName = "remak"
        Me.Remak_Column.HeaderText = "Remarks"
        Me.Remak_Column.Name = "Remak_Column"
        Me.Remak_Column.Width = 150
        '
        'VisaBindingSource
        '
        Me.VisaBindingSource.DataMember = "visa"
        Me.VisaBindingSource.DataSource = Me.DataSet_visa
        '
        'DataSet_visa
        '
        Me.DataSet_visa.DataSetName = "DataSet_visa"
        Me.DataSet_visa.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VisaTableAdapter
        '
        Me.VisaTableAdapter.ClearBeforeFill = True
        '
        'PassengersTableAdapter
        '
        Me.PassengersTableAdapter.ClearBeforeFill = True
        '
        'Form_visa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 560)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Bt_save)
        Me.Controls.Add(Me.tx_remarks)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label_salespersons)
        Me.Controls.Add(Me.ComboBox_salesperson)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.ComboBox_airagent)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ComboBox_prossecing)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DateTimePicker_applydate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.tx_duration)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBox_typeofVisa)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tx_visano)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tx_passportID)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBox_passenger)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BT_NEW)
        Me.Controls.Add(Me.DateTimePicker_Edate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tx_voucherid)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_visa"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "VISA"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VisaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_visa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tx_voucherid As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker_Edate As System.Windows.Forms.DateTimePicker
    Friend WithEvents BT_NEW As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_passenger As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tx_passportID As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tx_visano As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_typeofVisa As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tx_duration As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker_applydate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_prossecing As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_airagent As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_salesperson As System.Windows.Forms.ComboBox
    Friend WithEvents Label_salespersons As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tx_remarks As System.Windows.Forms.TextBox
    Friend WithEvents Bt_save As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents VoucherID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Edate_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassengerID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassengerName_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Visano_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeofVisa_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duration_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Applydate_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prossecing_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Remak_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VisaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_visa As talvovio.DataSet_visa
    Friend WithEvents VisaTableAdapter As talvovio.DataSet_visaTableAdapters.visaTableAdapter
    Friend WithEvents PassengersTableAdapter As talvovio.DataSet_visaTableAdapters.passengersTableAdapter
End Class
