<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_sales_items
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker_from = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker_to = New System.Windows.Forms.DateTimePicker()
        Me.Button_show = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tx_total_qty = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Tx_total_amount = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "From:"
        '
        'DateTimePicker_from
        '
        Me.DateTimePicker_from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_from.Location = New System.Drawing.Point(51, 12)
        Me.DateTimePicker_from.Name = "DateTimePicker_from"
        Me.DateTimePicker_from.Size = New System.Drawing.Size(120, 20)
        Me.DateTimePicker_from.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(185, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "To:"
        '
        'DateTimePicker_to
        '
        Me.DateTimePicker_to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_to.Location = New System.Drawing.Point(214, 12)
        Me.DateTimePicker_to.Name = "DateTimePicker_to"
        Me.DateTimePicker_to.Size = New System.Drawing.Size(120, 20)
        Me.DateTimePicker_to.TabIndex = 3
        '
        'Button_show
        '
        Me.Button_show.Location = New System.Drawing.Point(350, 10)
        Me.Button_show.Name = "Button_show"
        Me.Button_show.Size = New System.Drawing.Size(100, 24)
        Me.Button_show.TabIndex = 4
        Me.Button_show.Text = "Show"
        Me.Button_show.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 42)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(620, 340)
        Me.DataGridView1.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(300, 395)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Total Qty:"
        '
        'Tx_total_qty
        '
        Me.Tx_total_qty.Location = New System.Drawing.Point(360, 392)
        Me.Tx_total_qty.Name = "Tx_total_qty"
        Me.Tx_total_qty.ReadOnly = True
        Me.Tx_total_qty.Size = New System.Drawing.Size(90, 20)
        Me.Tx_total_qty.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(460, 395)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Total:"
        '
        'Tx_total_amount
        '
        Me.Tx_total_amount.Location = New System.Drawing.Point(502, 392)
        Me.Tx_total_amount.Name = "Tx_total_amount"
        Me.Tx_total_amount.ReadOnly = True
        Me.Tx_total_amount.Size = New System.Drawing.Size(130, 20)
        Me.Tx_total_amount.TabIndex = 9
        '
        'Form_sales_items
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 424)
        Me.Controls.Add(Me.Tx_total_amount)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Tx_total_qty)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button_show)
        Me.Controls.Add(Me.DateTimePicker_to)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateTimePicker_from)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_sales_items"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sales of Items"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker_from As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker_to As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button_show As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Tx_total_qty As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Tx_total_amount As System.Windows.Forms.TextBox
End Class
