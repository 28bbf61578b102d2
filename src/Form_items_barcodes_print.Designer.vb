<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form_items_barcodes_print
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.itemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_items = New talvovio.DataSet_items()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.itemsTableAdapter = New talvovio.DataSet_itemsTableAdapters.itemsTableAdapter()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_printerList = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Tx_margin_right = New System.Windows.Forms.TextBox()
        Me.Tx_margin_left = New System.Windows.Forms.TextBox()
        Me.Tx_margin_bottom = New System.Windows.Forms.TextBox()
        Me.Tx_margin_top = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ComboBox_orientation = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Tx_p_width = New System.Windows.Forms.TextBox()
        Me.Tx_p_height = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBox_PrintQty = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.itemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_items, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'itemsBindingSource
        '
        Me.itemsBindingSource.DataMember = "items"
        Me.itemsBindingSource.DataSource = Me.DataSet_items
        '
        'DataSet_items
        '
        Me.DataSet_items.DataSetName = "DataSet_items"
        Me.DataSet_items.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "DataSet_barcodes_items"
        ReportDataSource1.Value = Me.itemsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "talvovio.Report_items_barcodes2x5.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(37, 186)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(880, 258)
        Me.ReportViewer1.TabIndex = 0
        '
        'itemsTableAdapter
        '
        Me.itemsTableAdapter.ClearBeforeFill = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox3.Controls.Add(Me.ComboBox_printerList)
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(Me.Tx_margin_right)
        Me.GroupBox3.Controls.Add(Me.Tx_margin_left)
        Me.GroupBox3.Controls.Add(Me.Tx_margin_bottom)
        Me.GroupBox3.Controls.Add(Me.Tx_margin_top)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.ComboBox_orientation)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Tx_p_width)
        Me.GroupBox3.Controls.Add(Me.Tx_p_height)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Location = New System.Drawing.Point(37, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(536, 149)
        Me.GroupBox3.TabIndex = 1032
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Paper Settings"
        '
        'ComboBox_printerList
        '
        Me.ComboBox_printerList.FormattingEnabled = True
        Me.ComboBox_printerList.Items.AddRange(New Object() {"Portrait", "Landscape"})
        Me.ComboBox_printerList.Location = New System.Drawing.Point(83, 115)
        Me.ComboBox_printerList.Name = "ComboBox_printerList"
        Me.ComboBox_printerList.Size = New System.Drawing.Size(416, 21)
        Me.ComboBox_printerList.TabIndex = 1045
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Barcode (2in x 1in)", "A5", "A4 (4 columns x 15 rows)"})
        Me.ComboBox2.Location = New System.Drawing.Point(83, 21)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(247, 21)
        Me.ComboBox2.TabIndex = 1043
        '
        'Tx_margin_right
        '
        Me.Tx_margin_right.Location = New System.Drawing.Point(339, 67)
        Me.Tx_margin_right.Name = "Tx_margin_right"
        Me.Tx_margin_right.Size = New System.Drawing.Size(24, 20)
        Me.Tx_margin_right.TabIndex = 1042
        Me.Tx_margin_right.Text = "0"
        '
        'Tx_margin_left
        '
        Me.Tx_margin_left.Location = New System.Drawing.Point(287, 67)
        Me.Tx_margin_left.Name = "Tx_margin_left"
        Me.Tx_margin_left.Size = New System.Drawing.Size(24, 20)
        Me.Tx_margin_left.TabIndex = 1041
        Me.Tx_margin_left.Text = "0"
        '
        'Tx_margin_bottom
        '
        Me.Tx_margin_bottom.Location = New System.Drawing.Point(313, 82)
        Me.Tx_margin_bottom.Name = "Tx_margin_bottom"
        Me.Tx_margin_bottom.Size = New System.Drawing.Size(24, 20)
        Me.Tx_margin_bottom.TabIndex = 1040
        Me.Tx_margin_bottom.Text = "0"
        '
        'Tx_margin_top
        '
        Me.Tx_margin_top.Location = New System.Drawing.Point(313, 53)
        Me.Tx_margin_top.Name = "Tx_margin_top"
        Me.Tx_margin_top.Size = New System.Drawing.Size(24, 20)
        Me.Tx_margin_top.TabIndex = 1039
        Me.Tx_margin_top.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(211, 71)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(71, 13)
        Me.Label23.TabIndex = 1038
        Me.Label23.Text = "Print Margins:"
        '
        'ComboBox_orientation
        '
        Me.ComboBox_orientation.FormattingEnabled = True
        Me.ComboBox_orientation.Items.AddRange(New Object() {"Portrait", "Landscape"})
        Me.ComboBox_orientation.Location = New System.Drawing.Point(83, 67)
        Me.ComboBox_orientation.Name = "ComboBox_orientation"
        Me.ComboBox_orientation.Size = New System.Drawing.Size(116, 21)
        Me.ComboBox_orientation.TabIndex = 1036
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(443, 25)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(26, 13)
        Me.Label14.TabIndex = 1034
        Me.Label14.Text = "in  x"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(501, 25)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 13)
        Me.Label17.TabIndex = 1035
        Me.Label17.Text = "in"
        '
        'Tx_p_width
        '
        Me.Tx_p_width.Location = New System.Drawing.Point(412, 21)
        Me.Tx_p_width.Name = "Tx_p_width"
        Me.Tx_p_width.Size = New System.Drawing.Size(30, 20)
        Me.Tx_p_width.TabIndex = 1033
        Me.Tx_p_width.Text = "2"
        '
        'Tx_p_height
        '
        Me.Tx_p_height.Location = New System.Drawing.Point(477, 21)
        Me.Tx_p_height.Name = "Tx_p_height"
        Me.Tx_p_height.Size = New System.Drawing.Size(22, 20)
        Me.Tx_p_height.TabIndex = 1032
        Me.Tx_p_height.Text = "1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(336, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 13)
        Me.Label12.TabIndex = 1031
        Me.Label12.Text = "=> Paper size:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(9, 119)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(73, 13)
        Me.Label22.TabIndex = 1045
        Me.Label22.Text = "Select Printer:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(18, 23)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 13)
        Me.Label21.TabIndex = 1044
        Me.Label21.Text = "Paper Type:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(19, 71)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(61, 13)
        Me.Label20.TabIndex = 1037
        Me.Label20.Text = "Orientation:"
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(681, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(125, 13)
        Me.Label24.TabIndex = 1047
        Me.Label24.Text = "Print Quantity (Per items):"
        '
        'ComboBox_PrintQty
        '
        Me.ComboBox_PrintQty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_PrintQty.FormattingEnabled = True
        Me.ComboBox_PrintQty.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBox_PrintQty.Location = New System.Drawing.Point(809, 12)
        Me.ComboBox_PrintQty.Name = "ComboBox_PrintQty"
        Me.ComboBox_PrintQty.Size = New System.Drawing.Size(108, 21)
        Me.ComboBox_PrintQty.TabIndex = 1048
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(809, 157)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 23)
        Me.Button1.TabIndex = 1049
        Me.Button1.Text = "Refresh"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form_items_barcodes_print
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(943, 456)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.ComboBox_PrintQty)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Form_items_barcodes_print"
        Me.ShowIcon = False
        Me.Text = "ITEMS BARCODES"
        CType(Me.itemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_items, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents itemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_items As talvovio.DataSet_items
    Friend WithEvents itemsTableAdapter As talvovio.DataSet_itemsTableAdapters.itemsTableAdapter
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_printerList As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Tx_margin_right As System.Windows.Forms.TextBox
    Friend WithEvents Tx_margin_left As System.Windows.Forms.TextBox
    Friend WithEvents Tx_margin_bottom As System.Windows.Forms.TextBox
    Friend WithEvents Tx_margin_top As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_orientation As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Tx_p_width As System.Windows.Forms.TextBox
    Friend WithEvents Tx_p_height As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_PrintQty As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
