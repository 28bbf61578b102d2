<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_allbooking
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
        Me.BookID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PassengerID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PassengerName_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BedID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RoomID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnterDate_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExitDate_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nights_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rate_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckedOut_Column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.VoucherID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StaysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Stay = New talvovio.DataSet_Stay()
        Me.StaysTableAdapter = New talvovio.DataSet_StayTableAdapters.staysTableAdapter()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Stay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BookID_Column, Me.PassengerID_Column, Me.PassengerName_Column, Me.BedID_Column, Me.RoomID_Column, Me.EnterDate_Column, Me.ExitDate_Column, Me.Nights_Column, Me.Rate_Column, Me.Amount_Column, Me.CheckedOut_Column, Me.VoucherID_Column})
        Me.DataGridView1.DataSource = Me.StaysBindingSource
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(876, 476)
        Me.DataGridView1.TabIndex = 0
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'BookID_Column
        '
        Me.BookID_Column.DataPropertyName = "BookID"
        Me.BookID_Column.HeaderText = "Book No"
        Me.BookID_Column.Name = "BookID_Column"
        Me.BookID_Column.Width = 60
        '
        'PassengerID_Column
        '
        Me.PassengerID_Column.DataPropertyName = "PassengerID"
        Me.PassengerID_Column.HeaderText = "Passenger ID"
        Me.PassengerID_Column.Name = "PassengerID_Column"
        Me.PassengerID_Column.Width = 80
        '
        'PassengerName_Column
        '
        Me.PassengerName_Column.HeaderText = "Passenger"
        Me.PassengerName_Column.Name = "PassengerName_Column"
        Me.PassengerName_Column.Width = 160
        '
        'BedID_Column
        '
        Me.BedID_Column.DataPropertyName = "BedID"
        Me.BedID_Column.HeaderText = "Bed"
        Me.BedID_Column.Name = "BedID_Column"
        Me.BedID_Column.Width = 50
        '
        'RoomID_Column
        '
        Me.RoomID_Column.DataPropertyName = "RoomID"
        Me.RoomID_Column.HeaderText = "Room"
        Me.RoomID_Column.Name = "RoomID_Column"
        Me.RoomID_Column.Width = 50
        '
        'EnterDate_Column
        '
        Me.EnterDate_Column.DataPropertyName = "EnterDate"
        Me.EnterDate_Column.HeaderText = "Enter Date"
        Me.EnterDate_Column.Name = "EnterDate_Column"
        Me.EnterDate_Column.Width = 80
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
        'Rate_Column
        '
        Me.Rate_Column.DataPropertyName = "RatePerNight"
        Me.Rate_Column.HeaderText = "Rate"
        Me.Rate_Column.Name = "Rate_Column"
        Me.Rate_Column.Width = 60
        '
        'Amount_Column
        '
        Me.Amount_Column.DataPropertyName = "Amount"
        Me.Amount_Column.HeaderText = "Amount"
        Me.Amount_Column.Name = "Amount_Column"
        Me.Amount_Column.Width = 70
        '
        'CheckedOut_Column
        '
        Me.CheckedOut_Column.DataPropertyName = "CheckedOut"
        Me.CheckedOut_Column.HeaderText = "Checked OUT"
        Me.CheckedOut_Column.Name = "CheckedOut_Column"
        Me.CheckedOut_Column.Width = 70
        '
        'VoucherID_Column
        '
        Me.VoucherID_Column.DataPropertyName = "VoucherID"
        Me.VoucherID_Column.HeaderText = "Voucher"
        Me.VoucherID_Column.Name = "VoucherID_Column"
        Me.VoucherID_Column.Width = 60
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
        'Form_allbooking
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.Controls.Add(Me.DataGridView1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_allbooking"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "All Bookings"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Stay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BookID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassengerID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassengerName_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BedID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RoomID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EnterDate_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExitDate_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nights_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckedOut_Column As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents VoucherID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StaysBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Stay As talvovio.DataSet_Stay
    Friend WithEvents StaysTableAdapter As talvovio.DataSet_StayTableAdapters.staysTableAdapter
End Class
