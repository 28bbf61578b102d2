<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_images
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column_select = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column_delete = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TextBox_invoiceID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button_add = New System.Windows.Forms.Button()
        Me.TextBox_title = New System.Windows.Forms.TextBox()
        Me.TextBox_description = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_id = New System.Windows.Forms.TextBox()
        Me.Button_ZoomOut_main = New System.Windows.Forms.Button()
        Me.Button_ZoomIn_main = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox_main = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Button_SaveToDisk = New System.Windows.Forms.Button()
        Me.Button_sendByEmail = New System.Windows.Forms.Button()
        Me.Button_Update = New System.Windows.Forms.Button()
        Me.PictureBox_thumb = New System.Windows.Forms.PictureBox()
        Me.Button_save = New System.Windows.Forms.Button()
        Me.Button_browse = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Button_allDocuments = New System.Windows.Forms.Button()
        Me.TextBox_vtype = New System.Windows.Forms.TextBox()
        Me.Sortno_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Title_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_image = New talvovio.DataSet_image()
        Me.ImagesTableAdapter = New talvovio.DataSet_imageTableAdapters.imagesTableAdapter()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox_main, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_thumb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeight = 40
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Sortno_Column, Me.Id_Column, Me.VoucherID_Column, Me.Title_column, Me.Description_Column, Me.Column_select, Me.Column_delete})
        Me.DataGridView1.DataSource = Me.ImagesBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(583, 54)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(643, 517)
        Me.DataGridView1.TabIndex = 0
        '
        'Column_select
        '
        Me.Column_select.HeaderText = "@"
        Me.Column_select.Image = My.Resources.Resources.tearoff_icon
        Me.Column_select.Name = "Column_select"
        Me.Column_select.ReadOnly = True
        Me.Column_select.Width = 35
        '
        'Column_delete
        '
        Me.Column_delete.Description = "Remove this image"
        Me.Column_delete.HeaderText = "x"
        Me.Column_delete.Image = My.Resources.Resources.W95mbx01
        Me.Column_delete.Name = "Column_delete"
        Me.Column_delete.ReadOnly = True
        Me.Column_delete.Width = 35
        '
        'TextBox_invoiceID
        '
        Me.TextBox_invoiceID.Location = New System.Drawing.Point(86, 21)
        Me.TextBox_invoiceID.Name = "TextBox_invoiceID"
        Me.TextBox_invoiceID.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_invoiceID.TabIndex = 1
        Me.TextBox_invoiceID.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Voucher ID:"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(192, 21)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(237, 23)
        Me.Button2.TabIndex = 42
        Me.Button2.Text = "Show list of images of this voucher =>"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button_add
        '
        Me.Button_add.Location = New System.Drawing.Point(23, 61)
        Me.Button_add.Name = "Button_add"
        Me.Button_add.Size = New System.Drawing.Size(188, 23)
        Me.Button_add.TabIndex = 43
        Me.Button_add.Text = "+ Add new image to this voucher ID"
        Me.Button_add.UseVisualStyleBackColor = True
        '
        'TextBox_title
        '
        Me.TextBox_title.Location = New System.Drawing.Point(90, 477)
        Me.TextBox_title.Name = "TextBox_title"
        Me.TextBox_title.Size = New System.Drawing.Size(471, 20)
        Me.TextBox_title.TabIndex = 45
        '
        'TextBox_description
        '
        Me.TextBox_description.Location = New System.Drawing.Point(90, 503)
        Me.TextBox_description.Multiline = True
        Me.TextBox_description.Name = "TextBox_description"
        Me.TextBox_description.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_description.Size = New System.Drawing.Size(472, 68)
        Me.TextBox_description.TabIndex = 46
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 351)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "TITLE:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 529)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "Description:"
        '
        'TextBox_id
        '
        Me.TextBox_id.Enabled = False
        Me.TextBox_id.Location = New System.Drawing.Point(583, -2)
        Me.TextBox_id.Name = "TextBox_id"
        Me.TextBox_id.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_id.TabIndex = 49
        Me.TextBox_id.Text = "0"
        Me.TextBox_id.Visible = False
        '
        'Button_ZoomOut_main
        '
        Me.Button_ZoomOut_main.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ZoomOut_main.Location = New System.Drawing.Point(535, 440)
        Me.Button_ZoomOut_main.Name = "Button_ZoomOut_main"
        Me.Button_ZoomOut_main.Size = New System.Drawing.Size(27, 23)
        Me.Button_ZoomOut_main.TabIndex = 51
        Me.Button_ZoomOut_main.Text = "-"
        Me.Button_ZoomOut_main.UseVisualStyleBackColor = True
        '
        'Button_ZoomIn_main
        '
        Me.Button_ZoomIn_main.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ZoomIn_main.Location = New System.Drawing.Point(24, 432)
        Me.Button_ZoomIn_main.Name = "Button_ZoomIn_main"
        Me.Button_ZoomIn_main.Size = New System.Drawing.Size(27, 23)
        Me.Button_ZoomIn_main.TabIndex = 52
        Me.Button_ZoomIn_main.Text = "+"
        Me.Button_ZoomIn_main.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.PictureBox_main)
        Me.Panel1.Location = New System.Drawing.Point(25, 96)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(536, 354)
        Me.Panel1.TabIndex = 50
        '
        'PictureBox_main
        '
        Me.PictureBox_main.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_main.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_main.Image = My.Resources.Resources._246x0w
        Me.PictureBox_main.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox_main.Name = "PictureBox_main"
        Me.PictureBox_main.Size = New System.Drawing.Size(530, 347)
        Me.PictureBox_main.TabIndex = 10
        Me.PictureBox_main.TabStop = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(281, 438)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(27, 23)
        Me.Button1.TabIndex = 53
        Me.Button1.Text = "@"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 480)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "Title:"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(599, 518)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 56
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "@"
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.tearoff_icon
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 20
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.Description = "Remove this image"
        Me.DataGridViewImageColumn2.HeaderText = "x"
        Me.DataGridViewImageColumn2.Image = My.Resources.Resources.W95mbx01
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.Width = 25
        '
        'Button_SaveToDisk
        '
        Me.Button_SaveToDisk.Image = My.Resources.Resources.Drop_Box
        Me.Button_SaveToDisk.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SaveToDisk.Location = New System.Drawing.Point(388, 55)
        Me.Button_SaveToDisk.Name = "Button_SaveToDisk"
        Me.Button_SaveToDisk.Size = New System.Drawing.Size(123, 34)
        Me.Button_SaveToDisk.TabIndex = 58
        Me.Button_SaveToDisk.Text = "Export to PC"
        Me.Button_SaveToDisk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_SaveToDisk.UseVisualStyleBackColor = True
        '
        'Button_sendByEmail
        '
        Me.Button_sendByEmail.BackgroundImage = My.Resources.Resources.EMAIL
        Me.Button_sendByEmail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_sendByEmail.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_sendByEmail.Location = New System.Drawing.Point(517, 54)
        Me.Button_sendByEmail.Name = "Button_sendByEmail"
        Me.Button_sendByEmail.Size = New System.Drawing.Size(45, 37)
        Me.Button_sendByEmail.TabIndex = 57
        Me.Button_sendByEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_sendByEmail.UseVisualStyleBackColor = True
        '
        'Button_Update
        '
        Me.Button_Update.Image = My.Resources.Resources.SAVE
        Me.Button_Update.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Update.Location = New System.Drawing.Point(250, 576)
        Me.Button_Update.Name = "Button_Update"
        Me.Button_Update.Size = New System.Drawing.Size(90, 23)
        Me.Button_Update.TabIndex = 55
        Me.Button_Update.Text = "UPDATE"
        Me.Button_Update.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Update.UseVisualStyleBackColor = True
        Me.Button_Update.Visible = False
        '
        'PictureBox_thumb
        '
        Me.PictureBox_thumb.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_thumb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox_thumb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_thumb.Location = New System.Drawing.Point(1089, 89)
        Me.PictureBox_thumb.Name = "PictureBox_thumb"
        Me.PictureBox_thumb.Size = New System.Drawing.Size(100, 82)
        Me.PictureBox_thumb.TabIndex = 11
        Me.PictureBox_thumb.TabStop = False
        Me.PictureBox_thumb.Visible = False
        '
        'Button_save
        '
        Me.Button_save.Image = My.Resources.Resources.SAVE
        Me.Button_save.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_save.Location = New System.Drawing.Point(472, 577)
        Me.Button_save.Name = "Button_save"
        Me.Button_save.Size = New System.Drawing.Size(90, 23)
        Me.Button_save.TabIndex = 44
        Me.Button_save.Text = "Add image"
        Me.Button_save.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_save.UseVisualStyleBackColor = True
        Me.Button_save.Visible = False
        '
        'Button_browse
        '
        Me.Button_browse.Image = My.Resources.Resources.Add_record1
        Me.Button_browse.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_browse.Location = New System.Drawing.Point(217, 61)
        Me.Button_browse.Name = "Button_browse"
        Me.Button_browse.Size = New System.Drawing.Size(89, 23)
        Me.Button_browse.TabIndex = 39
        Me.Button_browse.Text = "Browse"
        Me.Button_browse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_browse.UseVisualStyleBackColor = True
        Me.Button_browse.Visible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = """jpg"""
        '
        'Button_allDocuments
        '
        Me.Button_allDocuments.Image = My.Resources.Resources.database
        Me.Button_allDocuments.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_allDocuments.Location = New System.Drawing.Point(857, 19)
        Me.Button_allDocuments.Name = "Button_allDocuments"
        Me.Button_allDocuments.Size = New System.Drawing.Size(369, 23)
        Me.Button_allDocuments.TabIndex = 59
        Me.Button_allDocuments.Text = "Show list of all images"
        Me.Button_allDocuments.UseVisualStyleBackColor = True
        '
        'TextBox_vtype
        '
        Me.TextBox_vtype.Location = New System.Drawing.Point(458, 12)
        Me.TextBox_vtype.Name = "TextBox_vtype"
        Me.TextBox_vtype.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_vtype.TabIndex = 60
        Me.TextBox_vtype.Text = "0"
        Me.TextBox_vtype.Visible = False
        '
        'Sortno_Column
        '
        Me.Sortno_Column.DataPropertyName = "sortno"
        Me.Sortno_Column.HeaderText = "SN"
        Me.Sortno_Column.Name = "Sortno_Column"
        Me.Sortno_Column.ReadOnly = True
        Me.Sortno_Column.Width = 25
        '
        'Id_Column
        '
        Me.Id_Column.DataPropertyName = "id"
        Me.Id_Column.HeaderText = "ID"
        Me.Id_Column.Name = "Id_Column"
        Me.Id_Column.ReadOnly = True
        Me.Id_Column.Width = 45
        '
        'VoucherID_Column
        '
        Me.VoucherID_Column.DataPropertyName = "voucherID"
        Me.VoucherID_Column.HeaderText = "V#"
        Me.VoucherID_Column.Name = "VoucherID_Column"
        Me.VoucherID_Column.ReadOnly = True
        Me.VoucherID_Column.Width = 50
        '
        'Title_column
        '
        Me.Title_column.DataPropertyName = "title"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Title_column.DefaultCellStyle = DataGridViewCellStyle1
        Me.Title_column.HeaderText = "Title of image"
        Me.Title_column.Name = "Title_column"
        Me.Title_column.ReadOnly = True
        Me.Title_column.Width = 150
        '
        'Description_Column
        '
        Me.Description_Column.DataPropertyName = "description"
        Me.Description_Column.HeaderText = "Description About image"
        Me.Description_Column.Name = "Description_Column"
        Me.Description_Column.ReadOnly = True
        Me.Description_Column.Width = 300
        '
        'ImagesBindingSource
        '
        Me.ImagesBindingSource.DataMember = "images"
        Me.ImagesBindingSource.DataSource = Me.DataSet_image
        '
        'DataSet_image
        '
        Me.DataSet_image.DataSetName = "DataSet_image"
        Me.DataSet_image.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ImagesTableAdapter
        '
        Me.ImagesTableAdapter.ClearBeforeFill = True
        '
        'Form_images
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1235, 611)
        Me.Controls.Add(Me.TextBox_vtype)
        Me.Controls.Add(Me.Button_allDocuments)
        Me.Controls.Add(Me.Button_SaveToDisk)
        Me.Controls.Add(Me.Button_sendByEmail)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button_Update)
        Me.Controls.Add(Me.PictureBox_thumb)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button_ZoomOut_main)
        Me.Controls.Add(Me.Button_ZoomIn_main)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBox_id)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_description)
        Me.Controls.Add(Me.TextBox_title)
        Me.Controls.Add(Me.Button_save)
        Me.Controls.Add(Me.Button_add)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button_browse)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_invoiceID)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form_images"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Images and Documents Management"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox_main, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_thumb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_image As talvovio.DataSet_image
    Friend WithEvents ImagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImagesTableAdapter As talvovio.DataSet_imageTableAdapters.imagesTableAdapter
    Friend WithEvents TextBox_invoiceID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button_browse As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button_add As System.Windows.Forms.Button
    Friend WithEvents Button_save As System.Windows.Forms.Button
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column_select As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Sortno_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Id_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VoucherID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_delete As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents TextBox_title As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_description As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_id As System.Windows.Forms.TextBox
    Friend WithEvents Button_ZoomOut_main As System.Windows.Forms.Button
    Friend WithEvents Button_ZoomIn_main As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_main As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_thumb As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Update As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button_sendByEmail As System.Windows.Forms.Button
    Friend WithEvents Button_SaveToDisk As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button_allDocuments As System.Windows.Forms.Button
    Friend WithEvents TextBox_vtype As System.Windows.Forms.TextBox
End Class
