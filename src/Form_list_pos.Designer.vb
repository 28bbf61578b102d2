<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_list_pos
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
        Me.PoslistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_poslist = New talvovio.DataSet_poslist()
        Me.PoslistTableAdapter = New talvovio.DataSet_poslistTableAdapters.poslistTableAdapter()
        Me.Tx_posID = New System.Windows.Forms.TextBox()
        Me.Tx_posName = New System.Windows.Forms.TextBox()
        Me.Tx_bankaccountID = New System.Windows.Forms.TextBox()
        Me.Tx_BankAccountName = New System.Windows.Forms.TextBox()
        Me._Column_select = New System.Windows.Forms.DataGridViewImageColumn()
        Me._Column_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_posname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_bankaccountID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_BankAccountName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox_selected = New System.Windows.Forms.CheckBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoslistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_poslist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._Column_select, Me._Column_id, Me._Column_posname, Me._Column_bankaccountID, Me._Column_BankAccountName})
        Me.DataGridView1.DataSource = Me.PoslistBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 23)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(448, 302)
        Me.DataGridView1.TabIndex = 0
        '
        'PoslistBindingSource
        '
        Me.PoslistBindingSource.DataMember = "poslist"
        Me.PoslistBindingSource.DataSource = Me.DataSet_poslist
        '
        'DataSet_poslist
        '
        Me.DataSet_poslist.DataSetName = "DataSet_poslist"
        Me.DataSet_poslist.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PoslistTableAdapter
        '
        Me.PoslistTableAdapter.ClearBeforeFill = True
        '
        'Tx_posID
        '
        Me.Tx_posID.Location = New System.Drawing.Point(13, 358)
        Me.Tx_posID.Name = "Tx_posID"
        Me.Tx_posID.Size = New System.Drawing.Size(100, 20)
        Me.Tx_posID.TabIndex = 1
        Me.Tx_posID.Text = "0"
        '
        'Tx_posName
        '
        Me.Tx_posName.Location = New System.Drawing.Point(137, 358)
        Me.Tx_posName.Name = "Tx_posName"
        Me.Tx_posName.Size = New System.Drawing.Size(100, 20)
        Me.Tx_posName.TabIndex = 2
        '
        'Tx_bankaccountID
        '
        Me.Tx_bankaccountID.Location = New System.Drawing.Point(243, 358)
        Me.Tx_bankaccountID.Name = "Tx_bankaccountID"
        Me.Tx_bankaccountID.Size = New System.Drawing.Size(100, 20)
        Me.Tx_bankaccountID.TabIndex = 3
        Me.Tx_bankaccountID.Text = "0"
        '
        'Tx_BankAccountName
        '
        Me.Tx_BankAccountName.Location = New System.Drawing.Point(360, 358)
        Me.Tx_BankAccountName.Name = "Tx_BankAccountName"
        Me.Tx_BankAccountName.Size = New System.Drawing.Size(100, 20)
        Me.Tx_BankAccountName.TabIndex = 4
        '
        '_Column_select
        '
        Me._Column_select.HeaderText = ""
        Me._Column_select.Image = My.Resources.Resources.Add_record1
        Me._Column_select.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me._Column_select.Name = "_Column_select"
        Me._Column_select.ToolTipText = "Click to select"
        Me._Column_select.Width = 20
        '
        '_Column_id
        '
        Me._Column_id.DataPropertyName = "id"
        Me._Column_id.HeaderText = "ID"
        Me._Column_id.Name = "_Column_id"
        Me._Column_id.Width = 25
        '
        '_Column_posname
        '
        Me._Column_posname.DataPropertyName = "name"
        Me._Column_posname.HeaderText = "Name"
        Me._Column_posname.Name = "_Column_posname"
        Me._Column_posname.ReadOnly = True
        '
        '_Column_bankaccountID
        '
        Me._Column_bankaccountID.DataPropertyName = "DeposittoBankAccount"
        Me._Column_bankaccountID.HeaderText = "Bank Account"
        Me._Column_bankaccountID.Name = "_Column_bankaccountID"
        Me._Column_bankaccountID.ReadOnly = True
        '
        '_Column_BankAccountName
        '
        Me._Column_BankAccountName.DataPropertyName = "DepositToBankAccountName1"
        Me._Column_BankAccountName.HeaderText = "Bank Account Name"
        Me._Column_BankAccountName.Name = "_Column_BankAccountName"
        Me._Column_BankAccountName.ReadOnly = True
        Me._Column_BankAccountName.Width = 200
        '
        'CheckBox_selected
        '
        Me.CheckBox_selected.AutoSize = True
        Me.CheckBox_selected.Location = New System.Drawing.Point(13, 332)
        Me.CheckBox_selected.Name = "CheckBox_selected"
        Me.CheckBox_selected.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox_selected.TabIndex = 5
        Me.CheckBox_selected.Text = "CheckBox1"
        Me.CheckBox_selected.UseVisualStyleBackColor = True
        '
        'Form_list_pos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 390)
        Me.Controls.Add(Me.CheckBox_selected)
        Me.Controls.Add(Me.Tx_BankAccountName)
        Me.Controls.Add(Me.Tx_bankaccountID)
        Me.Controls.Add(Me.Tx_posName)
        Me.Controls.Add(Me.Tx_posID)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_list_pos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select POS DEVICE"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoslistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_poslist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_poslist As talvovio.DataSet_poslist
    Friend WithEvents PoslistBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PoslistTableAdapter As talvovio.DataSet_poslistTableAdapters.poslistTableAdapter
    Friend WithEvents Tx_posID As System.Windows.Forms.TextBox
    Friend WithEvents Tx_posName As System.Windows.Forms.TextBox
    Friend WithEvents Tx_bankaccountID As System.Windows.Forms.TextBox
    Friend WithEvents Tx_BankAccountName As System.Windows.Forms.TextBox
    Friend WithEvents _Column_select As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents _Column_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_posname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_bankaccountID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_BankAccountName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox_selected As System.Windows.Forms.CheckBox
End Class
