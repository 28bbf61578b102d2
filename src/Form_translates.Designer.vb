<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_translates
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TlangsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_translates = New talvovio.DataSet_translates()
        Me.TlangsTableAdapter = New talvovio.DataSet_translatesTableAdapters.tlangsTableAdapter()
        Me.TextBox_eng = New System.Windows.Forms.TextBox()
        Me.TextBox_german = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_arabic = New System.Windows.Forms.TextBox()
        Me.TextBox_france = New System.Windows.Forms.TextBox()
        Me.TextBox_farsi = New System.Windows.Forms.TextBox()
        Me.Button_save = New System.Windows.Forms.Button()
        Me.TextBox_indian = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox_china = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button_search = New System.Windows.Forms.Button()
        Me.Button_export = New System.Windows.Forms.Button()
        Me.Column_select = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Orgtexteng_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id1_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id2_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id3_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id4_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id5_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id6_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TlangsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_translates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_select, Me.Orgtexteng_Column, Me.Id1_Column, Me.Id2_Column, Me.Id3_Column, Me.Id4_Column, Me.Id5_Column, Me.Id6_Column})
        Me.DataGridView1.DataSource = Me.TlangsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(23, 22)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1225, 305)
        Me.DataGridView1.TabIndex = 0
        '
        'TlangsBindingSource
        '
        Me.TlangsBindingSource.DataMember = "tlangs"
        Me.TlangsBindingSource.DataSource = Me.DataSet_translates
        '
        'DataSet_translates
        '
        Me.DataSet_translates.DataSetName = "DataSet_translates"
        Me.DataSet_translates.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TlangsTableAdapter
        '
        Me.TlangsTableAdapter.ClearBeforeFill = True
        '
        'TextBox_eng
        '
        Me.TextBox_eng.Location = New System.Drawing.Point(89, 359)
        Me.TextBox_eng.Name = "TextBox_eng"
        Me.TextBox_eng.Size = New System.Drawing.Size(363, 20)
        Me.TextBox_eng.TabIndex = 1
        '
        'TextBox_german
        '
        Me.TextBox_german.Location = New System.Drawing.Point(89, 499)
        Me.TextBox_german.Name = "TextBox_german"
        Me.TextBox_german.Size = New System.Drawing.Size(363, 20)
        Me.TextBox_german.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 343)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Original Text in English:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(35, 502)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "German:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(49, 470)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Farsi:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(39, 534)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "France:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(42, 438)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Arabic:"
        '
        'TextBox_arabic
        '
        Me.TextBox_arabic.Location = New System.Drawing.Point(89, 435)
        Me.TextBox_arabic.Name = "TextBox_arabic"
        Me.TextBox_arabic.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox_arabic.Size = New System.Drawing.Size(406, 20)
        Me.TextBox_arabic.TabIndex = 9
        '
        'TextBox_france
        '
        Me.TextBox_france.Location = New System.Drawing.Point(89, 531)
        Me.TextBox_france.Name = "TextBox_france"
        Me.TextBox_france.Size = New System.Drawing.Size(363, 20)
        Me.TextBox_france.TabIndex = 10
        '
        'TextBox_farsi
        '
        Me.TextBox_farsi.Location = New System.Drawing.Point(89, 466)
        Me.TextBox_farsi.Name = "TextBox_farsi"
        Me.TextBox_farsi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox_farsi.Size = New System.Drawing.Size(406, 20)
        Me.TextBox_farsi.TabIndex = 11
        '
        'Button_save
        '
        Me.Button_save.Location = New System.Drawing.Point(825, 524)
        Me.Button_save.Name = "Button_save"
        Me.Button_save.Size = New System.Drawing.Size(141, 23)
        Me.Button_save.TabIndex = 12
        Me.Button_save.Text = "Save"
        Me.Button_save.UseVisualStyleBackColor = True
        '
        'TextBox_indian
        '
        Me.TextBox_indian.Location = New System.Drawing.Point(603, 435)
        Me.TextBox_indian.Name = "TextBox_indian"
        Me.TextBox_indian.Size = New System.Drawing.Size(363, 20)
        Me.TextBox_indian.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(555, 437)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Indian:"
        '
        'TextBox_china
        '
        Me.TextBox_china.Location = New System.Drawing.Point(603, 466)
        Me.TextBox_china.Name = "TextBox_china"
        Me.TextBox_china.Size = New System.Drawing.Size(363, 20)
        Me.TextBox_china.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(547, 470)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Chinese:"
        '
        'Button_search
        '
        Me.Button_search.Location = New System.Drawing.Point(467, 359)
        Me.Button_search.Name = "Button_search"
        Me.Button_search.Size = New System.Drawing.Size(141, 23)
        Me.Button_search.TabIndex = 17
        Me.Button_search.Text = "Search"
        Me.Button_search.UseVisualStyleBackColor = True
        '
        'Button_export
        '
        Me.Button_export.Location = New System.Drawing.Point(814, 343)
        Me.Button_export.Name = "Button_export"
        Me.Button_export.Size = New System.Drawing.Size(141, 23)
        Me.Button_export.TabIndex = 18
        Me.Button_export.Text = "Export"
        Me.Button_export.UseVisualStyleBackColor = True
        '
        'Column_select
        '
        Me.Column_select.HeaderText = "E"
        Me.Column_select.Name = "Column_select"
        Me.Column_select.Width = 20
        '
        'Orgtexteng_Column
        '
        Me.Orgtexteng_Column.DataPropertyName = "org_text_eng"
        Me.Orgtexteng_Column.HeaderText = "English"
        Me.Orgtexteng_Column.Name = "Orgtexteng_Column"
        Me.Orgtexteng_Column.Width = 250
        '
        'Id1_Column
        '
        Me.Id1_Column.DataPropertyName = "id1_text"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Id1_Column.DefaultCellStyle = DataGridViewCellStyle1
        Me.Id1_Column.HeaderText = "الغة العربي"
        Me.Id1_Column.Name = "Id1_Column"
        Me.Id1_Column.Width = 200
        '
        'Id2_Column
        '
        Me.Id2_Column.DataPropertyName = "id2_text"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Id2_Column.DefaultCellStyle = DataGridViewCellStyle2
        Me.Id2_Column.HeaderText = "فارسی"
        Me.Id2_Column.Name = "Id2_Column"
        '
        'Id3_Column
        '
        Me.Id3_Column.DataPropertyName = "id3_text"
        Me.Id3_Column.HeaderText = "German"
        Me.Id3_Column.Name = "Id3_Column"
        '
        'Id4_Column
        '
        Me.Id4_Column.DataPropertyName = "id4_text"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Id4_Column.DefaultCellStyle = DataGridViewCellStyle3
        Me.Id4_Column.HeaderText = "France"
        Me.Id4_Column.Name = "Id4_Column"
        '
        'Id5_Column
        '
        Me.Id5_Column.DataPropertyName = "id5_text"
        Me.Id5_Column.HeaderText = "Indian"
        Me.Id5_Column.Name = "Id5_Column"
        Me.Id5_Column.Width = 250
        '
        'Id6_Column
        '
        Me.Id6_Column.DataPropertyName = "id6_text"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Id6_Column.DefaultCellStyle = DataGridViewCellStyle4
        Me.Id6_Column.HeaderText = "Chinese"
        Me.Id6_Column.Name = "Id6_Column"
        Me.Id6_Column.Width = 200
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(35, 401)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Original Text in English:"
        '
        'Form_translates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1259, 568)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button_export)
        Me.Controls.Add(Me.Button_search)
        Me.Controls.Add(Me.TextBox_china)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox_indian)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button_save)
        Me.Controls.Add(Me.TextBox_farsi)
        Me.Controls.Add(Me.TextBox_france)
        Me.Controls.Add(Me.TextBox_arabic)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_german)
        Me.Controls.Add(Me.TextBox_eng)
        Me.Controls.Add(Me.DataGridView1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_translates"
        Me.Text = "Form_translates"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TlangsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_translates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_translates As talvovio.DataSet_translates
    Friend WithEvents TlangsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TlangsTableAdapter As talvovio.DataSet_translatesTableAdapters.tlangsTableAdapter
    Friend WithEvents TextBox_eng As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_german As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_arabic As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_france As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_farsi As System.Windows.Forms.TextBox
    Friend WithEvents Button_save As System.Windows.Forms.Button
    Friend WithEvents TextBox_indian As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_china As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button_search As System.Windows.Forms.Button
    Friend WithEvents Button_export As System.Windows.Forms.Button
    Friend WithEvents Column_select As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Orgtexteng_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Id1_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Id2_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Id3_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Id4_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Id5_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Id6_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
