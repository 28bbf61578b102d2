<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_OutofHotel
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
        Me.ComboBox_buyers = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker_exit = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tx_comments = New System.Windows.Forms.TextBox()
        Me.Bt_save = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.AccountID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PassengerName_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InDate_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExitDate_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nights_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Comments_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BookID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDate_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OutOfHotelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Stay = New talvovio.DataSet_Stay()
        Me.OutOfHotelTableAdapter = New talvovio.DataSet_StayTableAdapters.OutOfHotelTableAdapter()
        Me.StaysTableAdapter = New talvovio.DataSet_StayTableAdapters.staysTableAdapter()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutOfHotelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Stay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Passenger:"
        '
        'ComboBox_buyers
        '
        Me.ComboBox_buyers.FormattingEnabled = True
        Me.ComboBox_buyers.Location = New System.Drawing.Point(82, 12)
        Me.ComboBox_buyers.Name = "ComboBox_buyers"
        Me.ComboBox_buyers.Size = New System.Drawing.Size(250, 21)
        Me.ComboBox_buyers.TabIndex = 1
        Me.ComboBox_buyers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(342, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Exit date:"
        '
        'DateTimePicker_exit
        '
        Me.DateTimePicker_exit.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_exit.Location = New System.Drawing.Point(412, 12)
        Me.DateTimePicker_exit.Name = "DateTimePicker_exit"
        Me.DateTimePicker_exit.Size = New System.Drawing.Size(110, 20)
        Me.DateTimePicker_exit.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Comments:"
        '
        'tx_comments
        '
        Me.tx_comments.Location = New System.Drawing.Point(82, 40)
        Me.tx_comments.Name = "tx_comments"
        Me.tx_comments.Size = New System.Drawing.Size(430, 20)
        Me.tx_comments.TabIndex = 5
        '
        'Bt_save
        '
        Me.Bt_save.Location = New System.Drawing.Point(622, 36)
        Me.Bt_save.Name = "Bt_save"
        Me.Bt_save.Size = New System.Drawing.Size(120, 28)
        Me.Bt_save.TabIndex = 6
        Me.Bt_save.Text = "Save"
        Me.Bt_save.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AccountID_Column, Me.PassengerName_Column, Me.InDate_Column, Me.ExitDate_Column, Me.Nights_Column, Me.Comments_Column, Me.BookID_Column, Me.eDate_Column})
        Me.DataGridView1.DataSource = Me.OutOfHotelBindingSource
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.Location = New System.Drawing.Point(12, 75)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(736, 383)
        Me.DataGridView1.TabIndex = 7
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'AccountID_Column
        '
        Me.AccountID_Column.DataPropertyName = "accountID"
        Me.AccountID_Column.HeaderText = "Passenger ID"
        Me.AccountID_Column.Name = "AccountID_Column"
        Me.AccountID_Column.Width = 80
        '
        'PassengerName_Column
        '
        Me.PassengerName_Column.HeaderText = "Passenger"
        Me.PassengerName_Column.Name = "PassengerName_Column"
        Me.PassengerName_Column.Width = 160
        '
        'InDate_Column
        '
        Me.InDate_Column.DataPropertyName = "InDate"
        Me.InDate_Column.HeaderText = "Enter Date"
        Me.InDate_Column.Name = "InDate_Column"
        Me.InDate_Column.Width = 80
        '
        'ExitDate_Column
        '
        Me.ExitDate_Column.DataPropertyName = "ExitDate"
        Me.ExitDate_Column.HeaderText = "Exit Date"
        Me.ExitDate_Column.Name = "ExitDate_Column"
        Me.ExitDate_Column.Width = 80
        '
        'Nights_Column
        '
        Me.Nights_Column.DataPropertyName = "nights"
        Me.Nights_Column.HeaderText = "Nights"
        Me.Nights_Column.Name = "Nights_Column"
        Me.Nights_Column.Width = 50
        '
        'Comments_Column
        '
        Me.Comments_Column.DataPropertyName = "comments"
        Me.Comments_Column.HeaderText = "Comments"
        Me.Comments_Column.Name = "Comments_Column"
        Me.Comments_Column.Width = 160
        '
        'BookID_Column
        '
        Me.BookID_Column.DataPropertyName = "PostedBookID"
        Me.BookID_Column.HeaderText = "Book No"
        Me.BookID_Column.Name = "BookID_Column"
        Me.BookID_Column.Width = 60
        '
        'eDate_Column
        '
        Me.eDate_Column.DataPropertyName = "eDate"
        Me.eDate_Column.HeaderText = "Entered"
        Me.eDate_Column.Name = "eDate_Column"
        Me.eDate_Column.Width = 80
        '
        'OutOfHotelBindingSource
        '
        Me.OutOfHotelBindingSource.DataMember = "OutOfHotel"
        Me.OutOfHotelBindingSource.DataSource = Me.DataSet_Stay
        '
        'DataSet_Stay
        '
        Me.DataSet_Stay.DataSetName = "DataSet_Stay"
        Me.DataSet_Stay.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OutOfHotelTableAdapter
        '
        Me.OutOfHotelTableAdapter.ClearBeforeFill = True
        '
        'StaysTableAdapter
        '
        Me.StaysTableAdapter.ClearBeforeFill = True
        '
        'Form_OutofHotel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 470)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Bt_save)
        Me.Controls.Add(Me.tx_comments)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateTimePicker_exit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox_buyers)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_OutofHotel"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Passengers Exiting Without Check OUT"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutOfHotelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Stay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_buyers As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker_exit As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tx_comments As System.Windows.Forms.TextBox
    Friend WithEvents Bt_save As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents AccountID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassengerName_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InDate_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExitDate_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nights_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Comments_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BookID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eDate_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OutOfHotelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Stay As talvovio.DataSet_Stay
    Friend WithEvents OutOfHotelTableAdapter As talvovio.DataSet_StayTableAdapters.OutOfHotelTableAdapter
    Friend WithEvents StaysTableAdapter As talvovio.DataSet_StayTableAdapters.staysTableAdapter
End Class
