<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form23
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DataSet_journal = New talvovio.DataSet_journal()
        Me.voucher_dtlsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.voucher_dtlsTableAdapter = New talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_buyers = New System.Windows.Forms.ComboBox()
        Me.Button_S_Client = New System.Windows.Forms.Button()
        Me.Button_S_chartofAccounts = New System.Windows.Forms.Button()
        Me.tx_CashID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button_statement = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker_from = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker_to = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.voucher_dtlsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet_voucherDetails"
        ReportDataSource1.Value = Me.voucher_dtlsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "talvovio.Report_soa_001.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(35, 119)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1061, 322)
        Me.ReportViewer1.TabIndex = 0
        '
        'DataSet_journal
        '
        Me.DataSet_journal.DataSetName = "DataSet_journal"
        Me.DataSet_journal.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'voucher_dtlsBindingSource
        '
        Me.voucher_dtlsBindingSource.DataMember = "voucher_dtls"
        Me.voucher_dtlsBindingSource.DataSource = Me.DataSet_journal
        '
        'voucher_dtlsTableAdapter
        '
        Me.voucher_dtlsTableAdapter.ClearBeforeFill = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.PowderBlue
        Me.GroupBox2.Controls.Add(Me.Button_statement)
        Me.GroupBox2.Controls.Add(Me.ComboBox_buyers)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.Button_S_Client)
        Me.GroupBox2.Controls.Add(Me.Button_S_chartofAccounts)
        Me.GroupBox2.Controls.Add(Me.tx_CashID)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Location = New System.Drawing.Point(35, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1061, 94)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select Account"
        '
        'ComboBox_buyers
        '
        Me.ComboBox_buyers.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_buyers.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_buyers.FormattingEnabled = True
        Me.ComboBox_buyers.Location = New System.Drawing.Point(88, 23)
        Me.ComboBox_buyers.Name = "ComboBox_buyers"
        Me.ComboBox_buyers.Size = New System.Drawing.Size(326, 21)
        Me.ComboBox_buyers.TabIndex = 1004
        '
        'Button_S_Client
        '
        Me.Button_S_Client.Location = New System.Drawing.Point(190, 55)
        Me.Button_S_Client.Name = "Button_S_Client"
        Me.Button_S_Client.Size = New System.Drawing.Size(55, 23)
        Me.Button_S_Client.TabIndex = 72
        Me.Button_S_Client.Text = "List"
        Me.Button_S_Client.UseVisualStyleBackColor = True
        '
        'Button_S_chartofAccounts
        '
        Me.Button_S_chartofAccounts.Location = New System.Drawing.Point(245, 55)
        Me.Button_S_chartofAccounts.Name = "Button_S_chartofAccounts"
        Me.Button_S_chartofAccounts.Size = New System.Drawing.Size(167, 23)
        Me.Button_S_chartofAccounts.TabIndex = 70
        Me.Button_S_chartofAccounts.Text = "Select from chart of accounts"
        Me.Button_S_chartofAccounts.UseVisualStyleBackColor = True
        '
        'tx_CashID
        '
        Me.tx_CashID.Location = New System.Drawing.Point(88, 56)
        Me.tx_CashID.Name = "tx_CashID"
        Me.tx_CashID.Size = New System.Drawing.Size(99, 20)
        Me.tx_CashID.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Account #:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(44, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Name:"
        '
        'Button2
        '
        Me.Button2.Image = Global.talvovio.My.Resources.Resources.printer
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(902, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(156, 33)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "Print Report"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button_statement
        '
        Me.Button_statement.Image = Global.talvovio.My.Resources.Resources.info_invoice
        Me.Button_statement.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_statement.Location = New System.Drawing.Point(902, 37)
        Me.Button_statement.Name = "Button_statement"
        Me.Button_statement.Size = New System.Drawing.Size(156, 56)
        Me.Button_statement.TabIndex = 1007
        Me.Button_statement.Text = "Show Statement"
        Me.Button_statement.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_statement.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.PowderBlue
        Me.GroupBox1.Controls.Add(Me.DateTimePicker_from)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker_to)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(596, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(293, 64)
        Me.GroupBox1.TabIndex = 1008
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Date Range"
        '
        'DateTimePicker_from
        '
        Me.DateTimePicker_from.Location = New System.Drawing.Point(86, 12)
        Me.DateTimePicker_from.Name = "DateTimePicker_from"
        Me.DateTimePicker_from.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker_from.TabIndex = 76
        '
        'DateTimePicker_to
        '
        Me.DateTimePicker_to.Location = New System.Drawing.Point(86, 33)
        Me.DateTimePicker_to.Name = "DateTimePicker_to"
        Me.DateTimePicker_to.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker_to.TabIndex = 77
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "From Date:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(34, 37)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 78
        Me.Label7.Text = "To Date:"
        '
        'Form23
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1132, 453)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Form23"
        Me.Text = "Form23"
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.voucher_dtlsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents voucher_dtlsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_journal As talvovio.DataSet_journal
    Friend WithEvents voucher_dtlsTableAdapter As talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_buyers As System.Windows.Forms.ComboBox
    Friend WithEvents Button_S_Client As System.Windows.Forms.Button
    Friend WithEvents Button_S_chartofAccounts As System.Windows.Forms.Button
    Friend WithEvents tx_CashID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button_statement As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker_from As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker_to As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
