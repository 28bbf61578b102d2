<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_imei_report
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Exist_Column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SortnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JournalIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pprice_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sprice_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Profit_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itemid_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_serials = New talvovio.DataSet_serials()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SerialsTableAdapter = New talvovio.DataSet_serialsTableAdapters.serialsTableAdapter()
        Me.TextBox_total_profit = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_serials, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Exist_Column, Me.SortnoDataGridViewTextBoxColumn, Me.PurnoDataGridViewTextBoxColumn, Me.InvnoDataGridViewTextBoxColumn, Me.JournalIDDataGridViewTextBoxColumn, Me.Pprice_Column, Me.Sprice_Column, Me.Profit_Column, Me.itemid_column})
        Me.DataGridView1.DataSource = Me.SerialsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(37, 89)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(708, 338)
        Me.DataGridView1.TabIndex = 0
        '
        'Exist_Column
        '
        Me.Exist_Column.DataPropertyName = "exist"
        Me.Exist_Column.HeaderText = "exist"
        Me.Exist_Column.Name = "Exist_Column"
        Me.Exist_Column.Visible = False
        Me.Exist_Column.Width = 25
        '
        'SortnoDataGridViewTextBoxColumn
        '
        Me.SortnoDataGridViewTextBoxColumn.DataPropertyName = "sortno"
        Me.SortnoDataGridViewTextBoxColumn.HeaderText = "SN"
        Me.SortnoDataGridViewTextBoxColumn.Name = "SortnoDataGridViewTextBoxColumn"
        Me.SortnoDataGridViewTextBoxColumn.Width = 30
        '
        'PurnoDataGridViewTextBoxColumn
        '
        Me.PurnoDataGridViewTextBoxColumn.DataPropertyName = "purno"
        Me.PurnoDataGridViewTextBoxColumn.HeaderText = "Purchase #"
        Me.PurnoDataGridViewTextBoxColumn.Name = "PurnoDataGridViewTextBoxColumn"
        '
        'InvnoDataGridViewTextBoxColumn
        '
        Me.InvnoDataGridViewTextBoxColumn.DataPropertyName = "invno"
        Me.InvnoDataGridViewTextBoxColumn.HeaderText = "INV NO"
        Me.InvnoDataGridViewTextBoxColumn.Name = "InvnoDataGridViewTextBoxColumn"
        '
        'JournalIDDataGridViewTextBoxColumn
        '
        Me.JournalIDDataGridViewTextBoxColumn.DataPropertyName = "journalID"
        Me.JournalIDDataGridViewTextBoxColumn.HeaderText = "Journal ID"
        Me.JournalIDDataGridViewTextBoxColumn.Name = "JournalIDDataGridViewTextBoxColumn"
        '
        'Pprice_Column
        '
        Me.Pprice_Column.DataPropertyName = "pprice"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Format = "N2"
        Me.Pprice_Column.DefaultCellStyle = DataGridViewCellStyle1
        Me.Pprice_Column.HeaderText = "Purchase Price"
        Me.Pprice_Column.Name = "Pprice_Column"
        Me.Pprice_Column.Width = 125
        '
        'Sprice_Column
        '
        Me.Sprice_Column.DataPropertyName = "sprice"
        DataGridViewCellStyle2.Format = "N2"
        Me.Sprice_Column.DefaultCellStyle = DataGridViewCellStyle2
        Me.Sprice_Column.HeaderText = "SALES Price"
        Me.Sprice_Column.Name = "Sprice_Column"
        Me.Sprice_Column.Width = 125
        '
        'Profit_Column
        '
        Me.Profit_Column.DataPropertyName = "profit"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = "0"
        Me.Profit_Column.DefaultCellStyle = DataGridViewCellStyle3
        Me.Profit_Column.HeaderText = "Profit"
        Me.Profit_Column.Name = "Profit_Column"
        Me.Profit_Column.Width = 125
        '
        'itemid_column
        '
        Me.itemid_column.DataPropertyName = "itemid"
        Me.itemid_column.HeaderText = "itemid"
        Me.itemid_column.Name = "itemid_column"
        Me.itemid_column.Visible = False
        '
        'SerialsBindingSource
        '
        Me.SerialsBindingSource.DataMember = "serials"
        Me.SerialsBindingSource.DataSource = Me.DataSet_serials
        '
        'DataSet_serials
        '
        Me.DataSet_serials.DataSetName = "DataSet_serials"
        Me.DataSet_serials.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(410, 14)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(262, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(307, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "IMEI / SERIAL NO:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(29, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(234, 26)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "IMEI TRACE REPORT"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(674, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(71, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Trace"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SerialsTableAdapter
        '
        Me.SerialsTableAdapter.ClearBeforeFill = True
        '
        'TextBox_total_profit
        '
        Me.TextBox_total_profit.Location = New System.Drawing.Point(640, 431)
        Me.TextBox_total_profit.Name = "TextBox_total_profit"
        Me.TextBox_total_profit.ReadOnly = True
        Me.TextBox_total_profit.Size = New System.Drawing.Size(105, 20)
        Me.TextBox_total_profit.TabIndex = 5
        Me.TextBox_total_profit.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(596, 434)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Total:"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Barc128c", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(483, 44)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(262, 39)
        Me.TextBox2.TabIndex = 8
        Me.TextBox2.Text = "23434546"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(37, 44)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(440, 39)
        Me.TextBox3.TabIndex = 9
        '
        'Form_imei_report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(769, 461)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox_total_profit)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_imei_report"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IMEI TRACE REPORT"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_serials, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_serials As talvovio.DataSet_serials
    Friend WithEvents SerialsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SerialsTableAdapter As talvovio.DataSet_serialsTableAdapters.serialsTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox_total_profit As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Exist_Column As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SortnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PurnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JournalIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pprice_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sprice_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Profit_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itemid_column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
