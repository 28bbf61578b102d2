<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Account_Statement_Report
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DataSet_journal = New talvovio.DataSet_journal()
        Me.voucher_dtlsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.voucher_dtlsTableAdapter = New talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter()
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.voucher_dtlsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(36, 24)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "0"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(153, 21)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        ReportDataSource3.Name = "DataSet_ReportVoucherDetails"
        ReportDataSource3.Value = Me.voucher_dtlsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "talvovio.Report_accountstatement.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(36, 74)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(911, 307)
        Me.ReportViewer1.TabIndex = 3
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
        'Form_Account_Statement_Report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(995, 460)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Form_Account_Statement_Report"
        Me.Text = "Form_Account_Statement_Report"
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.voucher_dtlsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents voucher_dtlsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_journal As talvovio.DataSet_journal
    Friend WithEvents voucher_dtlsTableAdapter As talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter
End Class
