<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_ExistingPassengers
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_ExistingPassengers))
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.StaysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Stay = New talvovio.DataSet_Stay()
        Me.StaysTableAdapter = New talvovio.DataSet_StayTableAdapters.staysTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Column_sn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Checkout_column = New System.Windows.Forms.DataGridViewImageColumn()
        Me.VoucherID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PassengerID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PassengerName_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastBalance_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnterDate_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_EnterTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BedID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RoomID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nights_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rate_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Balance_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Stay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Teal
        Me.Label17.Location = New System.Drawing.Point(12, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(743, 55)
        Me.Label17.TabIndex = 1035
        Me.Label17.Text = "Statment of Passengers in Hotel"
        '
        'Button68
        '
        Me.Button68.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button68.Image = Global.talvovio.My.Resources.Resources.cash2
        Me.Button68.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button68.Location = New System.Drawing.Point(982, 585)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(159, 52)
        Me.Button68.TabIndex = 1036
        Me.Button68.Text = "Cash Receipt"
        Me.Button68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button68.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button64.Image = Global.talvovio.My.Resources.Resources.icons8_booking_48
        Me.Button64.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button64.Location = New System.Drawing.Point(8, 585)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(231, 52)
        Me.Button64.TabIndex = 1037
        Me.Button64.Text = "Check OUT"
        Me.Button64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button64.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button64.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_sn, Me.Checkout_column, Me.VoucherID_Column, Me.PassengerID_Column, Me.PassengerName_Column, Me.LastBalance_Column, Me.EnterDate_Column, Me.Column_EnterTime, Me.BedID_Column, Me.RoomID_Column, Me.Nights_Column, Me.Rate_Column, Me.Amount_Column, Me.Balance_Column})
        Me.DataGridView1.DataSource = Me.StaysBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(8, 75)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 45
        Me.DataGridView1.RowTemplate.Height = 30
        Me.DataGridView1.Size = New System.Drawing.Size(1133, 504)
        Me.DataGridView1.TabIndex = 1038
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
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Location = New System.Drawing.Point(13, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(743, 55)
        Me.Label1.TabIndex = 1039
        Me.Label1.Text = "Statment of Passengers in Hotel"
        '
        'Column_sn
        '
        Me.Column_sn.Frozen = True
        Me.Column_sn.HeaderText = "#"
        Me.Column_sn.Name = "Column_sn"
        Me.Column_sn.ReadOnly = True
        Me.Column_sn.Width = 20
        '
        'Checkout_column
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle9.NullValue = CType(resources.GetObject("DataGridViewCellStyle1.NullValue"), Object)
        Me.Checkout_column.DefaultCellStyle = DataGridViewCellStyle9
        Me.Checkout_column.Frozen = True
        Me.Checkout_column.HeaderText = "^"
        Me.Checkout_column.Image = Global.talvovio.My.Resources.Resources.air
        Me.Checkout_column.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.Checkout_column.Name = "Checkout_column"
        Me.Checkout_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Checkout_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Checkout_column.Width = 35
        '
        'VoucherID_Column
        '
        Me.VoucherID_Column.DataPropertyName = "VoucherID"
        Me.VoucherID_Column.Frozen = True
        Me.VoucherID_Column.HeaderText = "VID#"
        Me.VoucherID_Column.Name = "VoucherID_Column"
        Me.VoucherID_Column.Width = 50
        '
        'PassengerID_Column
        '
        Me.PassengerID_Column.DataPropertyName = "PassengerID"
        Me.PassengerID_Column.Frozen = True
        Me.PassengerID_Column.HeaderText = "ID"
        Me.PassengerID_Column.Name = "PassengerID_Column"
        Me.PassengerID_Column.Width = 75
        '
        'PassengerName_Column
        '
        Me.PassengerName_Column.DataPropertyName = "PassengerName"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PassengerName_Column.DefaultCellStyle = DataGridViewCellStyle10
        Me.PassengerName_Column.Frozen = True
        Me.PassengerName_Column.HeaderText = "Name"
        Me.PassengerName_Column.Name = "PassengerName_Column"
        Me.PassengerName_Column.Width = 300
        '
        'LastBalance_Column
        '
        Me.LastBalance_Column.DataPropertyName = "LastBalance"
        Me.LastBalance_Column.HeaderText = "مانده حساب قبل"
        Me.LastBalance_Column.Name = "LastBalance_Column"
        '
        'EnterDate_Column
        '
        Me.EnterDate_Column.DataPropertyName = "EnterDate"
        Me.EnterDate_Column.HeaderText = "EnterDate"
        Me.EnterDate_Column.Name = "EnterDate_Column"
        '
        'Column_EnterTime
        '
        Me.Column_EnterTime.DataPropertyName = "TimeOfEnterance"
        Me.Column_EnterTime.HeaderText = "Time"
        Me.Column_EnterTime.Name = "Column_EnterTime"
        '
        'BedID_Column
        '
        Me.BedID_Column.DataPropertyName = "BedID"
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BedID_Column.DefaultCellStyle = DataGridViewCellStyle11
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
        'Nights_Column
        '
        Me.Nights_Column.DataPropertyName = "nights"
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Nights_Column.DefaultCellStyle = DataGridViewCellStyle12
        Me.Nights_Column.HeaderText = "Nights"
        Me.Nights_Column.Name = "Nights_Column"
        Me.Nights_Column.Width = 50
        '
        'Rate_Column
        '
        Me.Rate_Column.DataPropertyName = "RatePerNight"
        Me.Rate_Column.HeaderText = "Rate"
        Me.Rate_Column.Name = "Rate_Column"
        Me.Rate_Column.Width = 50
        '
        'Amount_Column
        '
        Me.Amount_Column.DataPropertyName = "Amount"
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Amount_Column.DefaultCellStyle = DataGridViewCellStyle13
        Me.Amount_Column.HeaderText = "Amount"
        Me.Amount_Column.Name = "Amount_Column"
        Me.Amount_Column.Width = 75
        '
        'Balance_Column
        '
        Me.Balance_Column.DataPropertyName = "Balance"
        Me.Balance_Column.HeaderText = "Final"
        Me.Balance_Column.Name = "Balance_Column"
        Me.Balance_Column.Width = 75
        '
        'Form_ExistingPassengers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1153, 649)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button64)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.Label17)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_ExistingPassengers"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Stay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_Stay As talvovio.DataSet_Stay
    Friend WithEvents StaysBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StaysTableAdapter As talvovio.DataSet_StayTableAdapters.staysTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Column_sn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Checkout_column As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents VoucherID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassengerID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassengerName_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastBalance_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EnterDate_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_EnterTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BedID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RoomID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nights_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance_Column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
