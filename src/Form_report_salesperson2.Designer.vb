<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_report_salesperson2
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesPersonPercentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Payable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencyIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceheaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_invoice = New talvovio.DataSet_invoice()
        Me.Tx_SalesPersonName = New System.Windows.Forms.TextBox()
        Me.tx_salesperson_id = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Invoice_headerTableAdapter = New talvovio.DataSet_invoiceTableAdapters.Invoice_headerTableAdapter()
        Me.TextBox_totalCommission = New System.Windows.Forms.TextBox()
        Me.FillByOnlyInvoice_SalesPersonIDToolStrip = New System.Windows.Forms.ToolStrip()
        Me.SalesPersonIDToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.SalesPersonIDToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByOnlyInvoice_SalesPersonIDToolStripButton = New System.Windows.Forms.ToolStripButton()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceheaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_invoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByOnlyInvoice_SalesPersonIDToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateDataGridViewTextBoxColumn, Me.IdDataGridViewTextBoxColumn, Me.InvnoDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.ClientNameDataGridViewTextBoxColumn, Me.ClientIDDataGridViewTextBoxColumn, Me.SalesPersonPercentDataGridViewTextBoxColumn, Me.Payable, Me.CurrencyIDDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.InvoiceheaderBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 70)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1142, 355)
        Me.DataGridView1.TabIndex = 0
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.IdDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.IdDataGridViewTextBoxColumn.HeaderText = "INV ID"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        '
        'InvnoDataGridViewTextBoxColumn
        '
        Me.InvnoDataGridViewTextBoxColumn.DataPropertyName = "invno"
        Me.InvnoDataGridViewTextBoxColumn.HeaderText = "INV #"
        Me.InvnoDataGridViewTextBoxColumn.Name = "InvnoDataGridViewTextBoxColumn"
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.Width = 300
        '
        'ClientNameDataGridViewTextBoxColumn
        '
        Me.ClientNameDataGridViewTextBoxColumn.DataPropertyName = "clientName"
        Me.ClientNameDataGridViewTextBoxColumn.HeaderText = "Customer"
        Me.ClientNameDataGridViewTextBoxColumn.Name = "ClientNameDataGridViewTextBoxColumn"
        Me.ClientNameDataGridViewTextBoxColumn.Width = 200
        '
        'ClientIDDataGridViewTextBoxColumn
        '
        Me.ClientIDDataGridViewTextBoxColumn.DataPropertyName = "clientID"
        Me.ClientIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.ClientIDDataGridViewTextBoxColumn.Name = "ClientIDDataGridViewTextBoxColumn"
        Me.ClientIDDataGridViewTextBoxColumn.Width = 50
        '
        'SalesPersonPercentDataGridViewTextBoxColumn
        '
        Me.SalesPersonPercentDataGridViewTextBoxColumn.DataPropertyName = "SalesPersonPercent"
        Me.SalesPersonPercentDataGridViewTextBoxColumn.HeaderText = "%"
        Me.SalesPersonPercentDataGridViewTextBoxColumn.Name = "SalesPersonPercentDataGridViewTextBoxColumn"
        Me.SalesPersonPercentDataGridViewTextBoxColumn.ToolTipText = "SalesPerson's commission"
        Me.SalesPersonPercentDataGridViewTextBoxColumn.Width = 50
        '
        'Payable
        '
        Me.Payable.DataPropertyName = "Payable"
        Me.Payable.HeaderText = "Commission"
        Me.Payable.Name = "Payable"
        '
        'CurrencyIDDataGridViewTextBoxColumn
        '
        Me.CurrencyIDDataGridViewTextBoxColumn.DataPropertyName = "CurrencyID"
        Me.CurrencyIDDataGridViewTextBoxColumn.HeaderText = "CurrencyID"
        Me.CurrencyIDDataGridViewTextBoxColumn.Name = "CurrencyIDDataGridViewTextBoxColumn"
        Me.CurrencyIDDataGridViewTextBoxColumn.Visible = False
        '
        'InvoiceheaderBindingSource
        '
        Me.InvoiceheaderBindingSource.DataMember = "Invoice_header"
        Me.InvoiceheaderBindingSource.DataSource = Me.DataSet_invoice
        '
        'DataSet_invoice
        '
        Me.DataSet_invoice.DataSetName = "DataSet_invoice"
        Me.DataSet_invoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tx_SalesPersonName
        '
        Me.Tx_SalesPersonName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tx_SalesPersonName.Location = New System.Drawing.Point(168, 34)
        Me.Tx_SalesPersonName.Name = "Tx_SalesPersonName"
        Me.Tx_SalesPersonName.ReadOnly = True
        Me.Tx_SalesPersonName.Size = New System.Drawing.Size(289, 20)
        Me.Tx_SalesPersonName.TabIndex = 62
        '
        'tx_salesperson_id
        '
        Me.tx_salesperson_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tx_salesperson_id.Location = New System.Drawing.Point(88, 34)
        Me.tx_salesperson_id.Name = "tx_salesperson_id"
        Me.tx_salesperson_id.Size = New System.Drawing.Size(73, 20)
        Me.tx_salesperson_id.TabIndex = 61
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 60
        Me.Label11.Text = "Sales Person:"
        '
        'Invoice_headerTableAdapter
        '
        Me.Invoice_headerTableAdapter.ClearBeforeFill = True
        '
        'TextBox_totalCommission
        '
        Me.TextBox_totalCommission.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox_totalCommission.Location = New System.Drawing.Point(1054, 431)
        Me.TextBox_totalCommission.Name = "TextBox_totalCommission"
        Me.TextBox_totalCommission.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_totalCommission.TabIndex = 63
        Me.TextBox_totalCommission.Text = "0"
        '
        'FillByOnlyInvoice_SalesPersonIDToolStrip
        '
        Me.FillByOnlyInvoice_SalesPersonIDToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesPersonIDToolStripLabel, Me.SalesPersonIDToolStripTextBox, Me.FillByOnlyInvoice_SalesPersonIDToolStripButton})
        Me.FillByOnlyInvoice_SalesPersonIDToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByOnlyInvoice_SalesPersonIDToolStrip.Name = "FillByOnlyInvoice_SalesPersonIDToolStrip"
        Me.FillByOnlyInvoice_SalesPersonIDToolStrip.Size = New System.Drawing.Size(1207, 25)
        Me.FillByOnlyInvoice_SalesPersonIDToolStrip.TabIndex = 64
        Me.FillByOnlyInvoice_SalesPersonIDToolStrip.Text = "FillByOnlyInvoice_SalesPersonIDToolStrip"
        '
        'SalesPersonIDToolStripLabel
        '
        Me.SalesPersonIDToolStripLabel.Name = "SalesPersonIDToolStripLabel"
        Me.SalesPersonIDToolStripLabel.Size = New System.Drawing.Size(83, 22)
        Me.SalesPersonIDToolStripLabel.Text = "SalesPersonID:"
        '
        'SalesPersonIDToolStripTextBox
        '
        Me.SalesPersonIDToolStripTextBox.Name = "SalesPersonIDToolStripTextBox"
        Me.SalesPersonIDToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByOnlyInvoice_SalesPersonIDToolStripButton
        '
        Me.FillByOnlyInvoice_SalesPersonIDToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByOnlyInvoice_SalesPersonIDToolStripButton.Name = "FillByOnlyInvoice_SalesPersonIDToolStripButton"
        Me.FillByOnlyInvoice_SalesPersonIDToolStripButton.Size = New System.Drawing.Size(180, 22)
        Me.FillByOnlyInvoice_SalesPersonIDToolStripButton.Text = "FillByOnlyInvoice_SalesPersonID"
        '
        'Form_report_salesperson2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1207, 481)
        Me.Controls.Add(Me.FillByOnlyInvoice_SalesPersonIDToolStrip)
        Me.Controls.Add(Me.TextBox_totalCommission)
        Me.Controls.Add(Me.Tx_SalesPersonName)
        Me.Controls.Add(Me.tx_salesperson_id)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.DataGridView1)
        Me.MinimizeBox = False
        Me.Name = "Form_report_salesperson2"
        Me.Text = "Form_report_salesperson"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceheaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_invoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByOnlyInvoice_SalesPersonIDToolStrip.ResumeLayout(False)
        Me.FillByOnlyInvoice_SalesPersonIDToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_invoice As talvovio.DataSet_invoice
    Friend WithEvents InvoiceheaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Invoice_headerTableAdapter As talvovio.DataSet_invoiceTableAdapters.Invoice_headerTableAdapter
    Friend WithEvents Tx_SalesPersonName As System.Windows.Forms.TextBox
    Friend WithEvents tx_salesperson_id As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox_totalCommission As System.Windows.Forms.TextBox
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesPersonPercentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Payable As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrencyIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FillByOnlyInvoice_SalesPersonIDToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents SalesPersonIDToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SalesPersonIDToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByOnlyInvoice_SalesPersonIDToolStripButton As System.Windows.Forms.ToolStripButton
End Class
