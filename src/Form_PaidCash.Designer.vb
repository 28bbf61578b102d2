<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_PaidCash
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox_type = New System.Windows.Forms.ComboBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataSet_journal = New talvovio.DataSet_journal()
        Me.VoucherhdrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VoucherdtlsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Voucher_hdrTableAdapter = New talvovio.DataSet_journalTableAdapters.voucher_hdrTableAdapter()
        Me.Voucher_dtlsTableAdapter = New talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter()
        Me._column_hdr_voucherid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_hdr_RefID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_hdr_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_hdr_comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_AccountID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_AccountName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Debit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Credit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Currency = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherhdrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherdtlsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Show:"
        '
        'ComboBox_type
        '
        Me.ComboBox_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_type.Items.AddRange(New Object() {"Cash Payments", "Expenses"})
        Me.ComboBox_type.Location = New System.Drawing.Point(60, 12)
        Me.ComboBox_type.Name = "ComboBox_type"
        Me.ComboBox_type.Size = New System.Drawing.Size(180, 21)
        Me.ComboBox_type.TabIndex = 1
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._column_hdr_voucherid, Me._column_hdr_RefID, Me._column_hdr_date, Me._column_hdr_comments})
        Me.DataGridView1.DataSource = Me.VoucherhdrBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 40)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(640, 230)
        Me.DataGridView1.TabIndex = 2
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._Column_AccountID, Me._Column_AccountName, Me._Column_Debit, Me._Column_Credit, Me._Column_Currency})
        Me.DataGridView2.DataSource = Me.VoucherdtlsBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(12, 280)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(640, 110)
        Me.DataGridView2.TabIndex = 3
        '
        'DataSet_journal
        '
        Me.DataSet_journal.DataSetName = "DataSet_journal"
        Me.DataSet_journal.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VoucherhdrBindingSource
        '
        Me.VoucherhdrBindingSource.DataMember = "voucher_hdr"
        Me.VoucherhdrBindingSource.DataSource = Me.DataSet_journal
        '
        'VoucherdtlsBindingSource
        '
        Me.VoucherdtlsBindingSource.DataMember = "voucher_dtls"
        Me.VoucherdtlsBindingSource.DataSource = Me.DataSet_journal
        '
        'Voucher_hdrTableAdapter
        '
        Me.Voucher_hdrTableAdapter.ClearBeforeFill = True
        '
        'Voucher_dtlsTableAdapter
        '
        Me.Voucher_dtlsTableAdapter.ClearBeforeFill = True
        '
        '_column_hdr_voucherid
        '
        Me._column_hdr_voucherid.DataPropertyName = "voucherid"
        Me._column_hdr_voucherid.HeaderText = "Voucher #"
        Me._column_hdr_voucherid.Name = "_column_hdr_voucherid"
        Me._column_hdr_voucherid.ReadOnly = True
        Me._column_hdr_voucherid.Width = 80
        '
        '_column_hdr_RefID
        '
        Me._column_hdr_RefID.DataPropertyName = "RefID"
        Me._column_hdr_RefID.HeaderText = "Ref"
        Me._column_hdr_RefID.Name = "_column_hdr_RefID"
        Me._column_hdr_RefID.ReadOnly = True
        Me._column_hdr_RefID.Width = 90
        '
        '_column_hdr_date
        '
        Me._column_hdr_date.DataPropertyName = "date"
        Me._column_hdr_date.HeaderText = "Date"
        Me._column_hdr_date.Name = "_column_hdr_date"
        Me._column_hdr_date.ReadOnly = True
        Me._column_hdr_date.Width = 90
        '
        '_column_hdr_comments
        '
        Me._column_hdr_comments.DataPropertyName = "comments"
        Me._column_hdr_comments.HeaderText = "Description"
        Me._column_hdr_comments.Name = "_column_hdr_comments"
        Me._column_hdr_comments.ReadOnly = True
        Me._column_hdr_comments.Width = 360
        '
        '_Column_AccountID
        '
        Me._Column_AccountID.DataPropertyName = "accountID"
        Me._Column_AccountID.HeaderText = "Account #"
        Me._Column_AccountID.Name = "_Column_AccountID"
        Me._Column_AccountID.ReadOnly = True
        Me._Column_AccountID.Width = 80
        '
        '_Column_AccountName
        '
        Me._Column_AccountName.DataPropertyName = "accountName"
        Me._Column_AccountName.HeaderText = "Account Name"
        Me._Column_AccountName.Name = "_Column_AccountName"
        Me._Column_AccountName.ReadOnly = True
        Me._Column_AccountName.Width = 250
        '
        '_Column_Debit
        '
        Me._Column_Debit.DataPropertyName = "debit"
        Me._Column_Debit.HeaderText = "Debit"
        Me._Column_Debit.Name = "_Column_Debit"
        Me._Column_Debit.ReadOnly = True
        '
        '_Column_Credit
        '
        Me._Column_Credit.DataPropertyName = "credit"
        Me._Column_Credit.HeaderText = "Credit"
        Me._Column_Credit.Name = "_Column_Credit"
        Me._Column_Credit.ReadOnly = True
        '
        '_Column_Currency
        '
        Me._Column_Currency.DataPropertyName = "CurrencyName"
        Me._Column_Currency.HeaderText = "Currency"
        Me._Column_Currency.Name = "_Column_Currency"
        Me._Column_Currency.ReadOnly = True
        Me._Column_Currency.Width = 80
        '
        'Form_PaidCash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 402)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ComboBox_type)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_PaidCash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Paid Cash"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherhdrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherdtlsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_type As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_journal As talvovio.DataSet_journal
    Friend WithEvents VoucherhdrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VoucherdtlsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Voucher_hdrTableAdapter As talvovio.DataSet_journalTableAdapters.voucher_hdrTableAdapter
    Friend WithEvents Voucher_dtlsTableAdapter As talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter
    Friend WithEvents _column_hdr_voucherid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_hdr_RefID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_hdr_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_hdr_comments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_AccountID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_AccountName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Debit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Credit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Currency As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
