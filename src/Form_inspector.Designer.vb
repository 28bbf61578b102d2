<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_inspector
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
        Me.DataSet_invoice = New talvovio.DataSet_invoice()
        Me.InvoicedetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Invoice_detailsTableAdapter = New talvovio.DataSet_invoiceTableAdapters.invoice_detailsTableAdapter()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VtypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeletedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_invoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicedetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.InvoiceIDDataGridViewTextBoxColumn, Me.VtypeDataGridViewTextBoxColumn, Me.DeletedDataGridViewCheckBoxColumn})
        Me.DataGridView1.DataSource = Me.InvoicedetailsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(13, 13)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(518, 150)
        Me.DataGridView1.TabIndex = 0
        '
        'DataSet_invoice
        '
        Me.DataSet_invoice.DataSetName = "DataSet_invoice"
        Me.DataSet_invoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoicedetailsBindingSource
        '
        Me.InvoicedetailsBindingSource.DataMember = "invoice_details"
        Me.InvoicedetailsBindingSource.DataSource = Me.DataSet_invoice
        '
        'Invoice_detailsTableAdapter
        '
        Me.Invoice_detailsTableAdapter.ClearBeforeFill = True
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        '
        'InvoiceIDDataGridViewTextBoxColumn
        '
        Me.InvoiceIDDataGridViewTextBoxColumn.DataPropertyName = "invoiceID"
        Me.InvoiceIDDataGridViewTextBoxColumn.HeaderText = "invoiceID"
        Me.InvoiceIDDataGridViewTextBoxColumn.Name = "InvoiceIDDataGridViewTextBoxColumn"
        '
        'VtypeDataGridViewTextBoxColumn
        '
        Me.VtypeDataGridViewTextBoxColumn.DataPropertyName = "vtype"
        Me.VtypeDataGridViewTextBoxColumn.HeaderText = "vtype"
        Me.VtypeDataGridViewTextBoxColumn.Name = "VtypeDataGridViewTextBoxColumn"
        '
        'DeletedDataGridViewCheckBoxColumn
        '
        Me.DeletedDataGridViewCheckBoxColumn.DataPropertyName = "deleted"
        Me.DeletedDataGridViewCheckBoxColumn.HeaderText = "deleted"
        Me.DeletedDataGridViewCheckBoxColumn.Name = "DeletedDataGridViewCheckBoxColumn"
        '
        'Form_inspector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(593, 430)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form_inspector"
        Me.Text = "Form_inspector"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_invoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicedetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents DataSet_invoice As DataSet_invoice
    Friend WithEvents InvoicedetailsBindingSource As BindingSource
    Friend WithEvents Invoice_detailsTableAdapter As DataSet_invoiceTableAdapters.invoice_detailsTableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents InvoiceIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents VtypeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DeletedDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
End Class
