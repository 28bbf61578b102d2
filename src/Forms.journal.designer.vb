<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_journal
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me._Column_sortNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_AccountID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_AccountName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Debit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Credit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_delete = New System.Windows.Forms.DataGridViewImageColumn()
        Me.VoucherdtlsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_journal = New talvovio.DataSet_journal()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.tx_voucher_system_id = New System.Windows.Forms.TextBox()
        Me.tx_voucherID = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tx_comments = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Tx_Debit_total = New System.Windows.Forms.TextBox()
        Me.Tx_Credit_total = New System.Windows.Forms.TextBox()
        Me.Button_AddRow = New System.Windows.Forms.Button()
        Me.Button_list = New System.Windows.Forms.Button()
        Me.BT_Print = New System.Windows.Forms.Button()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.BT_post = New System.Windows.Forms.Button()
        Me.GroupBox_list = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me._column_Select = New System.Windows.Forms.DataGridViewButtonColumn()
        Me._column_hdr_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_hdr_journalNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_hdr_comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_hdr_RefID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_delete_hdr = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.VoucherhdrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Voucher_dtlsTableAdapter = New talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter()
        Me.Voucher_hdrTableAdapter = New talvovio.DataSet_journalTableAdapters.voucher_hdrTableAdapter()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherdtlsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox_list.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherhdrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._Column_sortNo, Me._Column_AccountID, Me._Column_AccountName, Me._Column_description, Me._Column_Debit, Me._Column_Credit, Me.Column_delete})
        Me.DataGridView1.DataSource = Me.VoucherdtlsBindingSource
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DataGridView1.Location = New System.Drawing.Point(28, 146)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(955, 335)
        Me.DataGridView1.TabIndex = 0
        '
        '_Column_sortNo
        '
        Me._Column_sortNo.DataPropertyName = "sortno"
        Me._Column_sortNo.HeaderText = "SN"
        Me._Column_sortNo.Name = "_Column_sortNo"
        Me._Column_sortNo.Width = 25
        '
        '_Column_AccountID
        '
        Me._Column_AccountID.DataPropertyName = "accountID"
        Me._Column_AccountID.HeaderText = "Account ID"
        Me._Column_AccountID.Name = "_Column_AccountID"
        '
        '_Column_AccountName
        '
        Me._Column_AccountName.DataPropertyName = "accountName"
        Me._Column_AccountName.HeaderText = "Name"
        Me._Column_AccountName.Name = "_Column_AccountName"
        Me._Column_AccountName.Width = 200
        '
        '_Column_description
        '
        Me._Column_description.DataPropertyName = "description"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.OldLace
        Me._Column_description.DefaultCellStyle = DataGridViewCellStyle8
        Me._Column_description.HeaderText = "Description"
        Me._Column_description.Name = "_Column_description"
        Me._Column_description.Width = 350
        '
        '_Column_Debit
        '
        Me._Column_Debit.DataPropertyName = "debit"
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.PowderBlue
        Me._Column_Debit.DefaultCellStyle = DataGridViewCellStyle9
        Me._Column_Debit.HeaderText = "Debit"
        Me._Column_Debit.Name = "_Column_Debit"
        Me._Column_Debit.Width = 125
        '
        '_Column_Credit
        '
        Me._Column_Credit.DataPropertyName = "credit"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.LightCyan
        Me._Column_Credit.DefaultCellStyle = DataGridViewCellStyle10
        Me._Column_Credit.HeaderText = "Credit"
        Me._Column_Credit.Name = "_Column_Credit"
        Me._Column_Credit.Width = 125
        '
        'Column_delete
        '
        Me.Column_delete.HeaderText = "x"
        Me.Column_delete.Image = My.Resources.Resources.W95mbx01
        Me.Column_delete.Name = "Column_delete"
        Me.Column_delete.Width = 25
        '
        'VoucherdtlsBindingSource
        '
        Me.VoucherdtlsBindingSource.DataMember = "voucher_dtls"
        Me.VoucherdtlsBindingSource.DataSource = Me.DataSet_journal
        '
        'DataSet_journal
        '
        Me.DataSet_journal.DataSetName = "DataSet_journal"
        Me.DataSet_journal.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(737, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(172, 13)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "Selected Currency for this journal:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(867, 38)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(87, 21)
        Me.ComboBox1.TabIndex = 33
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.tx_voucher_system_id)
        Me.GroupBox1.Controls.Add(Me.tx_voucherID)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(31, 63)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(470, 77)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Journal info"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(76, 47)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'tx_voucher_system_id
        '
        Me.tx_voucher_system_id.Enabled = False
        Me.tx_voucher_system_id.Location = New System.Drawing.Point(364, 15)
        Me.tx_voucher_system_id.Name = "tx_voucher_system_id"
        Me.tx_voucher_system_id.Size = New System.Drawing.Size(100, 20)
        Me.tx_voucher_system_id.TabIndex = 0
        '
        'tx_voucherID
        '
        Me.tx_voucherID.Location = New System.Drawing.Point(76, 18)
        Me.tx_voucherID.Name = "tx_voucherID"
        Me.tx_voucherID.Size = New System.Drawing.Size(100, 20)
        Me.tx_voucherID.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(300, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "System ID:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Journal No:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(39, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Date:"
        '
        'tx_comments
        '
        Me.tx_comments.Location = New System.Drawing.Point(574, 65)
        Me.tx_comments.Multiline = True
        Me.tx_comments.Name = "tx_comments"
        Me.tx_comments.Size = New System.Drawing.Size(381, 75)
        Me.tx_comments.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(577, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Comments:"
        '
        'Tx_Debit_total
        '
        Me.Tx_Debit_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_Debit_total.Enabled = False
        Me.Tx_Debit_total.Location = New System.Drawing.Point(716, 483)
        Me.Tx_Debit_total.Name = "Tx_Debit_total"
        Me.Tx_Debit_total.Size = New System.Drawing.Size(99, 20)
        Me.Tx_Debit_total.TabIndex = 74
        Me.Tx_Debit_total.Text = "0"
        '
        'Tx_Credit_total
        '
        Me.Tx_Credit_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_Credit_total.Enabled = False
        Me.Tx_Credit_total.Location = New System.Drawing.Point(817, 483)
        Me.Tx_Credit_total.Name = "Tx_Credit_total"
        Me.Tx_Credit_total.Size = New System.Drawing.Size(97, 20)
        Me.Tx_Credit_total.TabIndex = 75
        Me.Tx_Credit_total.Text = "0"
        '
        'Button_AddRow
        '
        Me.Button_AddRow.Image = My.Resources.Resources.Add_record
        Me.Button_AddRow.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_AddRow.Location = New System.Drawing.Point(0, 145)
        Me.Button_AddRow.Name = "Button_AddRow"
        Me.Button_AddRow.Size = New System.Drawing.Size(27, 33)
        Me.Button_AddRow.TabIndex = 76
        Me.Button_AddRow.UseVisualStyleBackColor = True
        '
        'Button_list
        '
        Me.Button_list.Image = My.Resources.Resources.new4_0985
        Me.Button_list.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_list.Location = New System.Drawing.Point(696, 12)
        Me.Button_list.Name = "Button_list"
        Me.Button_list.Size = New System.Drawing.Size(258, 23)
        Me.Button_list.TabIndex = 35
        Me.Button_list.Text = "List of Posted Vouchers"
        Me.Button_list.UseVisualStyleBackColor = True
        '
        'BT_Print
        '
        Me.BT_Print.Image = My.Resources.Resources.printer
        Me.BT_Print.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Print.Location = New System.Drawing.Point(249, 6)
        Me.BT_Print.Name = "BT_Print"
        Me.BT_Print.Size = New System.Drawing.Size(98, 23)
        Me.BT_Print.TabIndex = 31
        Me.BT_Print.Text = "Print"
        Me.BT_Print.UseVisualStyleBackColor = True
        '
        'Bt_new
        '
        Me.Bt_new.Image = My.Resources.Resources.b092
        Me.Bt_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_new.Location = New System.Drawing.Point(28, 6)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(116, 23)
        Me.Bt_new.TabIndex = 30
        Me.Bt_new.Text = "New Voucher"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'BT_post
        '
        Me.BT_post.Image = My.Resources.Resources.SAVE
        Me.BT_post.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_post.Location = New System.Drawing.Point(153, 6)
        Me.BT_post.Name = "BT_post"
        Me.BT_post.Size = New System.Drawing.Size(90, 23)
        Me.BT_post.TabIndex = 29
        Me.BT_post.Text = "Save"
        Me.BT_post.UseVisualStyleBackColor = True
        '
        'GroupBox_list
        '
        Me.GroupBox_list.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox_list.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox_list.Controls.Add(Me.Button1)
        Me.GroupBox_list.Controls.Add(Me.DataGridView2)
        Me.GroupBox_list.Location = New System.Drawing.Point(928, 161)
        Me.GroupBox_list.Name = "GroupBox_list"
        Me.GroupBox_list.Size = New System.Drawing.Size(966, 456)
        Me.GroupBox_list.TabIndex = 77
        Me.GroupBox_list.TabStop = False
        Me.GroupBox_list.Text = "List of Posted Vouchers"
        Me.GroupBox_list.Visible = False
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.tearoff_icon
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(775, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(116, 23)
        Me.Button1.TabIndex = 78
        Me.Button1.Text = "Close list"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._column_Select, Me._column_hdr_date, Me._column_hdr_journalNo, Me._column_hdr_comments, Me._column_hdr_RefID, Me._Column_delete_hdr})
        Me.DataGridView2.DataSource = Me.VoucherhdrBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(45, 39)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(846, 380)
        Me.DataGridView2.TabIndex = 0
        '
        '_column_Select
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._column_Select.DefaultCellStyle = DataGridViewCellStyle11
        Me._column_Select.HeaderText = "Select"
        Me._column_Select.Name = "_column_Select"
        Me._column_Select.Width = 50
        '
        '_column_hdr_date
        '
        Me._column_hdr_date.DataPropertyName = "date"
        Me._column_hdr_date.HeaderText = "Date"
        Me._column_hdr_date.Name = "_column_hdr_date"
        '
        '_column_hdr_journalNo
        '
        Me._column_hdr_journalNo.DataPropertyName = "voucherid"
        Me._column_hdr_journalNo.HeaderText = "Journal #"
        Me._column_hdr_journalNo.Name = "_column_hdr_journalNo"
        '
        '_column_hdr_comments
        '
        Me._column_hdr_comments.DataPropertyName = "comments"
        Me._column_hdr_comments.HeaderText = "Comments"
        Me._column_hdr_comments.Name = "_column_hdr_comments"
        Me._column_hdr_comments.Width = 500
        '
        '_column_hdr_RefID
        '
        Me._column_hdr_RefID.DataPropertyName = "RefID"
        Me._column_hdr_RefID.HeaderText = "RefID"
        Me._column_hdr_RefID.Name = "_column_hdr_RefID"
        Me._column_hdr_RefID.Visible = False
        '
        '_Column_delete_hdr
        '
        Me._Column_delete_hdr.DataPropertyName = "id"
        Me._Column_delete_hdr.HeaderText = "Delete"
        Me._Column_delete_hdr.Name = "_Column_delete_hdr"
        Me._Column_delete_hdr.Width = 50
        '
        'VoucherhdrBindingSource
        '
        Me.VoucherhdrBindingSource.DataMember = "voucher_hdr"
        Me.VoucherhdrBindingSource.DataSource = Me.DataSet_journal
        '
        'Voucher_dtlsTableAdapter
        '
        Me.Voucher_dtlsTableAdapter.ClearBeforeFill = True
        '
        'Voucher_hdrTableAdapter
        '
        Me.Voucher_hdrTableAdapter.ClearBeforeFill = True
        '
        'Form_journal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 509)
        Me.Controls.Add(Me.GroupBox_list)
        Me.Controls.Add(Me.Tx_Credit_total)
        Me.Controls.Add(Me.Tx_Debit_total)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button_list)
        Me.Controls.Add(Me.tx_comments)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BT_Print)
        Me.Controls.Add(Me.Bt_new)
        Me.Controls.Add(Me.BT_post)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button_AddRow)
        Me.Name = "Form_journal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Journal entry"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherdtlsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox_list.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherhdrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_journal As talvovio.DataSet_journal
    Friend WithEvents VoucherdtlsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Voucher_dtlsTableAdapter As talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter
    Friend WithEvents Button_list As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents BT_Print As System.Windows.Forms.Button
    Friend WithEvents Bt_new As System.Windows.Forms.Button
    Friend WithEvents BT_post As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents tx_voucher_system_id As System.Windows.Forms.TextBox
    Friend WithEvents tx_voucherID As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tx_comments As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Tx_Debit_total As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Credit_total As System.Windows.Forms.TextBox
    Friend WithEvents Button_AddRow As System.Windows.Forms.Button
    Friend WithEvents GroupBox_list As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents VoucherhdrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Voucher_hdrTableAdapter As talvovio.DataSet_journalTableAdapters.voucher_hdrTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents _column_Select As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents _column_hdr_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_hdr_journalNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_hdr_comments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_hdr_RefID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_delete_hdr As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents _Column_sortNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_AccountID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_AccountName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Debit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Credit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_delete As System.Windows.Forms.DataGridViewImageColumn
End Class
