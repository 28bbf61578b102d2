<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_labels_priceCodes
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
        Me.PricecodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_pricecodes = New talvovio.DataSet_pricecodes()
        Me.PricecodesTableAdapter = New talvovio.DataSet_pricecodesTableAdapters.pricecodesTableAdapter()
        Me._Column_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_itemid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_item = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_salesPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Qtyprint = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button_refresh = New System.Windows.Forms.Button()
        Me.Button_preview = New System.Windows.Forms.Button()
        Me.Button_print = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PricecodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_pricecodes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._Column_id, Me._Column_itemid, Me._Column_item, Me._Column_salesPrice, Me._Column_Qtyprint})
        Me.DataGridView1.DataSource = Me.PricecodesBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 52)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(600, 330)
        Me.DataGridView1.TabIndex = 3
        '
        'PricecodesBindingSource
        '
        Me.PricecodesBindingSource.DataMember = "pricecodes"
        Me.PricecodesBindingSource.DataSource = Me.DataSet_pricecodes
        '
        'DataSet_pricecodes
        '
        Me.DataSet_pricecodes.DataSetName = "DataSet_pricecodes"
        Me.DataSet_pricecodes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PricecodesTableAdapter
        '
        Me.PricecodesTableAdapter.ClearBeforeFill = True
        '
        '_Column_id
        '
        Me._Column_id.DataPropertyName = "id"
        Me._Column_id.HeaderText = "Price Code"
        Me._Column_id.Name = "_Column_id"
        Me._Column_id.ReadOnly = True
        Me._Column_id.Width = 80
        '
        '_Column_itemid
        '
        Me._Column_itemid.DataPropertyName = "itemid"
        Me._Column_itemid.HeaderText = "Item #"
        Me._Column_itemid.Name = "_Column_itemid"
        Me._Column_itemid.ReadOnly = True
        Me._Column_itemid.Width = 70
        '
        '_Column_item
        '
        Me._Column_item.HeaderText = "Item"
        Me._Column_item.Name = "_Column_item"
        Me._Column_item.ReadOnly = True
        Me._Column_item.Width = 250
        '
        '_Column_salesPrice
        '
        Me._Column_salesPrice.DataPropertyName = "salesPrice"
        Me._Column_salesPrice.HeaderText = "Sales Price"
        Me._Column_salesPrice.Name = "_Column_salesPrice"
        Me._Column_salesPrice.ReadOnly = True
        Me._Column_salesPrice.Width = 90
        '
        '_Column_Qtyprint
        '
        Me._Column_Qtyprint.DataPropertyName = "Qtyprint"
        Me._Column_Qtyprint.HeaderText = "Labels"
        Me._Column_Qtyprint.Name = "_Column_Qtyprint"
        Me._Column_Qtyprint.Width = 80
        '
        'Button_refresh
        '
        Me.Button_refresh.Location = New System.Drawing.Point(12, 12)
        Me.Button_refresh.Name = "Button_refresh"
        Me.Button_refresh.Size = New System.Drawing.Size(100, 32)
        Me.Button_refresh.TabIndex = 0
        Me.Button_refresh.Text = "Refresh"
        Me.Button_refresh.UseVisualStyleBackColor = True
        '
        'Button_preview
        '
        Me.Button_preview.Location = New System.Drawing.Point(392, 12)
        Me.Button_preview.Name = "Button_preview"
        Me.Button_preview.Size = New System.Drawing.Size(100, 32)
        Me.Button_preview.TabIndex = 1
        Me.Button_preview.Text = "Preview"
        Me.Button_preview.UseVisualStyleBackColor = True
        '
        'Button_print
        '
        Me.Button_print.Location = New System.Drawing.Point(498, 12)
        Me.Button_print.Name = "Button_print"
        Me.Button_print.Size = New System.Drawing.Size(114, 32)
        Me.Button_print.TabIndex = 2
        Me.Button_print.Text = "Print Labels"
        Me.Button_print.UseVisualStyleBackColor = True
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "Price labels"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(600, 500)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'Form_labels_priceCodes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 394)
        Me.Controls.Add(Me.Button_print)
        Me.Controls.Add(Me.Button_preview)
        Me.Controls.Add(Me.Button_refresh)
        Me.Controls.Add(Me.DataGridView1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_labels_priceCodes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Price labels to print"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PricecodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_pricecodes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents PricecodesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_pricecodes As talvovio.DataSet_pricecodes
    Friend WithEvents PricecodesTableAdapter As talvovio.DataSet_pricecodesTableAdapters.pricecodesTableAdapter
    Friend WithEvents _Column_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_itemid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_item As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_salesPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Qtyprint As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button_refresh As System.Windows.Forms.Button
    Friend WithEvents Button_preview As System.Windows.Forms.Button
    Friend WithEvents Button_print As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
End Class
