<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_purchasedItems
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
        Me.SortnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_select = New System.Windows.Forms.DataGridViewImageColumn()
        Me.EDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Item_Descrption_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Price_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qty_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uid_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SoldOutNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VtypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SoldDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.InvoicedetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetinvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_invoice = New talvovio.DataSet_invoice()
        Me.Invoice_detailsTableAdapter = New talvovio.DataSet_invoiceTableAdapters.invoice_detailsTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox_uid = New System.Windows.Forms.TextBox()
        Me.TextBox_itemID = New System.Windows.Forms.TextBox()
        Me.TextBox_QTy = New System.Windows.Forms.TextBox()
        Me.TextBox_Price = New System.Windows.Forms.TextBox()
        Me.CheckBox_purchasedItem_selected = New System.Windows.Forms.CheckBox()
        Me.TextBox_item_description = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicedetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetinvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_invoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SortnoDataGridViewTextBoxColumn, Me.Column_select, Me.EDateDataGridViewTextBoxColumn, Me.ItemID_Column, Me.Item_Descrption_Column, Me.Price_Column, Me.Qty_Column, Me.TotalDataGridViewTextBoxColumn, Me.InvoiceIDDataGridViewTextBoxColumn, Me.uid_Column, Me.SoldOutNo, Me.VtypeDataGridViewTextBoxColumn, Me.Id_Column, Me.SoldDataGridViewCheckBoxColumn})
        Me.DataGridView1.DataSource = Me.InvoicedetailsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 41)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1008, 362)
        Me.DataGridView1.TabIndex = 0
        '
        'SortnoDataGridViewTextBoxColumn
        '
        Me.SortnoDataGridViewTextBoxColumn.DataPropertyName = "sortno"
        Me.SortnoDataGridViewTextBoxColumn.HeaderText = "#"
        Me.SortnoDataGridViewTextBoxColumn.Name = "SortnoDataGridViewTextBoxColumn"
        Me.SortnoDataGridViewTextBoxColumn.ReadOnly = True
        Me.SortnoDataGridViewTextBoxColumn.Width = 20
        '
        'Column_select
        '
        Me.Column_select.HeaderText = "√"
        Me.Column_select.Image = My.Resources.Resources._246x0w
        Me.Column_select.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.Column_select.Name = "Column_select"
        Me.Column_select.ReadOnly = True
        Me.Column_select.Width = 50
        '
        'EDateDataGridViewTextBoxColumn
        '
        Me.EDateDataGridViewTextBoxColumn.DataPropertyName = "eDate"
        Me.EDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.EDateDataGridViewTextBoxColumn.Name = "EDateDataGridViewTextBoxColumn"
        Me.EDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ItemID_Column
        '
        Me.ItemID_Column.DataPropertyName = "itemID"
        Me.ItemID_Column.HeaderText = "itemID"
        Me.ItemID_Column.Name = "ItemID_Column"
        Me.ItemID_Column.ReadOnly = True
        Me.ItemID_Column.Width = 50
        '
        'Item_Descrption_Column
        '
        Me.Item_Descrption_Column.DataPropertyName = "itemDescrption"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Item_Descrption_Column.DefaultCellStyle = DataGridViewCellStyle1
        Me.Item_Descrption_Column.HeaderText = "Descrption"
        Me.Item_Descrption_Column.Name = "Item_Descrption_Column"
        Me.Item_Descrption_Column.ReadOnly = True
        Me.Item_Descrption_Column.Width = 200
        '
        'Price_Column
        '
        Me.Price_Column.DataPropertyName = "price"
        Me.Price_Column.HeaderText = "Price"
        Me.Price_Column.Name = "Price_Column"
        Me.Price_Column.ReadOnly = True
        '
        'Qty_Column
        '
        Me.Qty_Column.DataPropertyName = "qty"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Qty_Column.DefaultCellStyle = DataGridViewCellStyle2
        Me.Qty_Column.HeaderText = "Quantity"
        Me.Qty_Column.Name = "Qty_Column"
        Me.Qty_Column.ReadOnly = True
        Me.Qty_Column.Width = 50
        '
        'TotalDataGridViewTextBoxColumn
        '
        Me.TotalDataGridViewTextBoxColumn.DataPropertyName = "Total"
        Me.TotalDataGridViewTextBoxColumn.HeaderText = "Total"
        Me.TotalDataGridViewTextBoxColumn.Name = "TotalDataGridViewTextBoxColumn"
        Me.TotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InvoiceIDDataGridViewTextBoxColumn
        '
        Me.InvoiceIDDataGridViewTextBoxColumn.DataPropertyName = "invoiceID"
        Me.InvoiceIDDataGridViewTextBoxColumn.HeaderText = "Invoice ID"
        Me.InvoiceIDDataGridViewTextBoxColumn.Name = "InvoiceIDDataGridViewTextBoxColumn"
        Me.InvoiceIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.InvoiceIDDataGridViewTextBoxColumn.Width = 50
        '
        'uid_Column
        '
        Me.uid_Column.DataPropertyName = "uid"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.uid_Column.DefaultCellStyle = DataGridViewCellStyle3
        Me.uid_Column.HeaderText = "uid"
        Me.uid_Column.Name = "uid_Column"
        Me.uid_Column.ReadOnly = True
        Me.uid_Column.Width = 50
        '
        'SoldOutNo
        '
        Me.SoldOutNo.DataPropertyName = "SoldOutNo"
        Me.SoldOutNo.HeaderText = "SoldOutNo"
        Me.SoldOutNo.Name = "SoldOutNo"
        Me.SoldOutNo.ReadOnly = True
        '
        'VtypeDataGridViewTextBoxColumn
        '
        Me.VtypeDataGridViewTextBoxColumn.DataPropertyName = "vtype"
        Me.VtypeDataGridViewTextBoxColumn.HeaderText = "vtype"
        Me.VtypeDataGridViewTextBoxColumn.Name = "VtypeDataGridViewTextBoxColumn"
        Me.VtypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.VtypeDataGridViewTextBoxColumn.Width = 30
        '
        'Id_Column
        '
        Me.Id_Column.DataPropertyName = "id"
        Me.Id_Column.HeaderText = "ID"
        Me.Id_Column.Name = "Id_Column"
        Me.Id_Column.ReadOnly = True
        Me.Id_Column.Width = 50
        '
        'SoldDataGridViewCheckBoxColumn
        '
        Me.SoldDataGridViewCheckBoxColumn.DataPropertyName = "sold"
        Me.SoldDataGridViewCheckBoxColumn.HeaderText = "sold"
        Me.SoldDataGridViewCheckBoxColumn.Name = "SoldDataGridViewCheckBoxColumn"
        Me.SoldDataGridViewCheckBoxColumn.ReadOnly = True
        Me.SoldDataGridViewCheckBoxColumn.Width = 50
        '
        'InvoicedetailsBindingSource
        '
        Me.InvoicedetailsBindingSource.DataMember = "invoice_details"
        Me.InvoicedetailsBindingSource.DataSource = Me.DataSet_invoice
        '
        'DataSetinvoiceBindingSource
        '
        Me.DataSetinvoiceBindingSource.DataSource = Me.DataSet_invoice
        Me.DataSetinvoiceBindingSource.Position = 0
        '
        'DataSet_invoice
        '
        Me.DataSet_invoice.DataSetName = "DataSet_invoice"
        Me.DataSet_invoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Invoice_detailsTableAdapter
        '
        Me.Invoice_detailsTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Update UID"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox_uid
        '
        Me.TextBox_uid.Location = New System.Drawing.Point(127, 421)
        Me.TextBox_uid.Name = "TextBox_uid"
        Me.TextBox_uid.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_uid.TabIndex = 2
        Me.TextBox_uid.Text = "0"
        '
        'TextBox_itemID
        '
        Me.TextBox_itemID.Location = New System.Drawing.Point(303, 421)
        Me.TextBox_itemID.Name = "TextBox_itemID"
        Me.TextBox_itemID.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_itemID.TabIndex = 3
        Me.TextBox_itemID.Text = "0"
        '
        'TextBox_QTy
        '
        Me.TextBox_QTy.Location = New System.Drawing.Point(464, 421)
        Me.TextBox_QTy.Name = "TextBox_QTy"
        Me.TextBox_QTy.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_QTy.TabIndex = 4
        Me.TextBox_QTy.Text = "0"
        '
        'TextBox_Price
        '
        Me.TextBox_Price.Location = New System.Drawing.Point(621, 421)
        Me.TextBox_Price.Name = "TextBox_Price"
        Me.TextBox_Price.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Price.TabIndex = 5
        Me.TextBox_Price.Text = "0"
        '
        'CheckBox_purchasedItem_selected
        '
        Me.CheckBox_purchasedItem_selected.AutoSize = True
        Me.CheckBox_purchasedItem_selected.Location = New System.Drawing.Point(426, 218)
        Me.CheckBox_purchasedItem_selected.Name = "CheckBox_purchasedItem_selected"
        Me.CheckBox_purchasedItem_selected.Size = New System.Drawing.Size(197, 17)
        Me.CheckBox_purchasedItem_selected.TabIndex = 1044
        Me.CheckBox_purchasedItem_selected.Text = "CheckBox_purchasedItem_selected"
        Me.CheckBox_purchasedItem_selected.UseVisualStyleBackColor = True
        Me.CheckBox_purchasedItem_selected.Visible = False
        '
        'TextBox_item_description
        '
        Me.TextBox_item_description.Location = New System.Drawing.Point(750, 421)
        Me.TextBox_item_description.Name = "TextBox_item_description"
        Me.TextBox_item_description.Size = New System.Drawing.Size(235, 20)
        Me.TextBox_item_description.TabIndex = 1045
        Me.TextBox_item_description.Text = "-"
        '
        'Form_purchasedItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1029, 453)
        Me.Controls.Add(Me.TextBox_item_description)
        Me.Controls.Add(Me.CheckBox_purchasedItem_selected)
        Me.Controls.Add(Me.TextBox_Price)
        Me.Controls.Add(Me.TextBox_QTy)
        Me.Controls.Add(Me.TextBox_itemID)
        Me.Controls.Add(Me.TextBox_uid)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.MaximizeBox = False
        Me.Name = "Form_purchasedItems"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchased Items"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicedetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetinvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_invoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSetinvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_invoice As talvovio.DataSet_invoice
    Friend WithEvents InvoicedetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Invoice_detailsTableAdapter As talvovio.DataSet_invoiceTableAdapters.invoice_detailsTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox_uid As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_itemID As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_QTy As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Price As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_purchasedItem_selected As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_item_description As System.Windows.Forms.TextBox
    Friend WithEvents SortnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_select As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents EDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Item_Descrption_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Price_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uid_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SoldOutNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VtypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Id_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SoldDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
