<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_gold_labratory_profile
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
        Me.tx_labratoryName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tx_manager = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tx_GoldUnionNo = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tx_Phone1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tx_Phone2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tx_Email = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tx_Address = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tx_City = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tx_Country = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tx_EcoNo = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tx_TaxNo = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tx_GoldTestPrice = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tx_SilverTestPrice = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tx_PlatiniumTestPrice = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tx_JewelryTestPrice = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tx_UnkowenPrice = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tx_Text1Pakat = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tx_Text2Pakat = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tx_Text3Pakat = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tx_footer = New System.Windows.Forms.TextBox()
        Me.Bt_save = New System.Windows.Forms.Button()
        Me.DataSet_Gold_profile = New talvovio.DataSet_Gold_profile()
        Me.Gold_Labratory_ProfileTableAdapter = New talvovio.DataSet_Gold_profileTableAdapters.Gold_Labratory_ProfileTableAdapter()
        CType(Me.DataSet_Gold_profile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Laboratory name:"
        '
        'tx_labratoryName
        '
        Me.tx_labratoryName.Location = New System.Drawing.Point(132, 12)
        Me.tx_labratoryName.Name = "tx_labratoryName"
        Me.tx_labratoryName.Size = New System.Drawing.Size(400, 20)
        Me.tx_labratoryName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Manager:"
        '
        'tx_manager
        '
        Me.tx_manager.Location = New System.Drawing.Point(132, 40)
        Me.tx_manager.Name = "tx_manager"
        Me.tx_manager.Size = New System.Drawing.Size(400, 20)
        Me.tx_manager.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Gold union No:"
        '
        'tx_GoldUnionNo
        '
        Me.tx_GoldUnionNo.Location = New System.Drawing.Point(132, 68)
        Me.tx_GoldUnionNo.Name = "tx_GoldUnionNo"
        Me.tx_GoldUnionNo.Size = New System.Drawing.Size(400, 20)
        Me.tx_GoldUnionNo.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Phone 1:"
        '
        'tx_Phone1
        '
        Me.tx_Phone1.Location = New System.Drawing.Point(132, 96)
        Me.tx_Phone1.Name = "tx_Phone1"
        Me.tx_Phone1.Size = New System.Drawing.Size(400, 20)
        Me.tx_Phone1.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Phone 2:"
        '
        'tx_Phone2
        '
        Me.tx_Phone2.Location = New System.Drawing.Point(132, 124)
        Me.tx_Phone2.Name = "tx_Phone2"
        Me.tx_Phone2.Size = New System.Drawing.Size(400, 20)
        Me.tx_Phone2.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 155)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(115, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Email:"
        '
        'tx_Email
        '
        Me.tx_Email.Location = New System.Drawing.Point(132, 152)
        Me.tx_Email.Name = "tx_Email"
        Me.tx_Email.Size = New System.Drawing.Size(400, 20)
        Me.tx_Email.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 183)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Address:"
        '
        'tx_Address
        '
        Me.tx_Address.Location = New System.Drawing.Point(132, 180)
        Me.tx_Address.Name = "tx_Address"
        Me.tx_Address.Size = New System.Drawing.Size(400, 20)
        Me.tx_Address.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 211)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "City:"
        '
        'tx_City
        '
        Me.tx_City.Location = New System.Drawing.Point(132, 208)
        Me.tx_City.Name = "tx_City"
        Me.tx_City.Size = New System.Drawing.Size(400, 20)
        Me.tx_City.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 239)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(115, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Country:"
        '
        'tx_Country
        '
        Me.tx_Country.Location = New System.Drawing.Point(132, 236)
        Me.tx_Country.Name = "tx_Country"
        Me.tx_Country.Size = New System.Drawing.Size(400, 20)
        Me.tx_Country.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 267)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(115, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Economic No:"
        '
        'tx_EcoNo
        '
        Me.tx_EcoNo.Location = New System.Drawing.Point(132, 264)
        Me.tx_EcoNo.Name = "tx_EcoNo"
        Me.tx_EcoNo.Size = New System.Drawing.Size(400, 20)
        Me.tx_EcoNo.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 295)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(115, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Tax No:"
        '
        'tx_TaxNo
        '
        Me.tx_TaxNo.Location = New System.Drawing.Point(132, 292)
        Me.tx_TaxNo.Name = "tx_TaxNo"
        Me.tx_TaxNo.Size = New System.Drawing.Size(400, 20)
        Me.tx_TaxNo.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 323)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(115, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Gold test price:"
        '
        'tx_GoldTestPrice
        '
        Me.tx_GoldTestPrice.Location = New System.Drawing.Point(132, 320)
        Me.tx_GoldTestPrice.Name = "tx_GoldTestPrice"
        Me.tx_GoldTestPrice.Size = New System.Drawing.Size(400, 20)
        Me.tx_GoldTestPrice.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 351)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(115, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Silver test price:"
        '
        'tx_SilverTestPrice
        '
        Me.tx_SilverTestPrice.Location = New System.Drawing.Point(132, 348)
        Me.tx_SilverTestPrice.Name = "tx_SilverTestPrice"
        Me.tx_SilverTestPrice.Size = New System.Drawing.Size(400, 20)
        Me.tx_SilverTestPrice.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 379)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(115, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Platinum test price:"
        '
        'tx_PlatiniumTestPrice
        '
        Me.tx_PlatiniumTestPrice.Location = New System.Drawing.Point(132, 376)
        Me.tx_PlatiniumTestPrice.Name = "tx_PlatiniumTestPrice"
        Me.tx_PlatiniumTestPrice.Size = New System.Drawing.Size(400, 20)
        Me.tx_PlatiniumTestPrice.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 407)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(115, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Jewelry test price:"
        '
        'tx_JewelryTestPrice
        '
        Me.tx_JewelryTestPrice.Location = New System.Drawing.Point(132, 404)
        Me.tx_JewelryTestPrice.Name = "tx_JewelryTestPrice"
        Me.tx_JewelryTestPrice.Size = New System.Drawing.Size(400, 20)
        Me.tx_JewelryTestPrice.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 435)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(115, 13)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Unknown metal price:"
        '
        'tx_UnkowenPrice
        '
        Me.tx_UnkowenPrice.Location = New System.Drawing.Point(132, 432)
        Me.tx_UnkowenPrice.Name = "tx_UnkowenPrice"
        Me.tx_UnkowenPrice.Size = New System.Drawing.Size(400, 20)
        Me.tx_UnkowenPrice.TabIndex = 31
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 463)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(115, 13)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Packet text 1:"
        '
        'tx_Text1Pakat
        '
        Me.tx_Text1Pakat.Location = New System.Drawing.Point(132, 460)
        Me.tx_Text1Pakat.Name = "tx_Text1Pakat"
        Me.tx_Text1Pakat.Size = New System.Drawing.Size(400, 20)
        Me.tx_Text1Pakat.TabIndex = 33
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 491)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(115, 13)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Packet text 2:"
        '
        'tx_Text2Pakat
        '
        Me.tx_Text2Pakat.Location = New System.Drawing.Point(132, 488)
        Me.tx_Text2Pakat.Name = "tx_Text2Pakat"
        Me.tx_Text2Pakat.Size = New System.Drawing.Size(400, 20)
        Me.tx_Text2Pakat.TabIndex = 35
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 519)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(115, 13)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Packet text 3:"
        '
        'tx_Text3Pakat
        '
        Me.tx_Text3Pakat.Location = New System.Drawing.Point(132, 516)
        Me.tx_Text3Pakat.Name = "tx_Text3Pakat"
        Me.tx_Text3Pakat.Size = New System.Drawing.Size(400, 20)
        Me.tx_Text3Pakat.TabIndex = 37
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 547)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(115, 13)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Footer:"
        '
        'tx_footer
        '
        Me.tx_footer.Location = New System.Drawing.Point(132, 544)
        Me.tx_footer.Name = "tx_footer"
        Me.tx_footer.Size = New System.Drawing.Size(400, 20)
        Me.tx_footer.TabIndex = 39
        '
        'Bt_save
        '
        Me.Bt_save.Location = New System.Drawing.Point(392, 572)
        Me.Bt_save.Name = "Bt_save"
        Me.Bt_save.Size = New System.Drawing.Size(150, 33)
        Me.Bt_save.TabIndex = 40
        Me.Bt_save.Text = "Save"
        Me.Bt_save.UseVisualStyleBackColor = True
        '
        'DataSet_Gold_profile
        '
        Me.DataSet_Gold_profile.DataSetName = "DataSet_Gold_profile"
        Me.DataSet_Gold_profile.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Gold_Labratory_ProfileTableAdapter
        '
        Me.Gold_Labratory_ProfileTableAdapter.ClearBeforeFill = True
        '
        'Form_gold_labratory_profile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 617)
        Me.Controls.Add(Me.Bt_save)
        Me.Controls.Add(Me.tx_footer)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.tx_Text3Pakat)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.tx_Text2Pakat)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.tx_Text1Pakat)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.tx_UnkowenPrice)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.tx_JewelryTestPrice)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.tx_PlatiniumTestPrice)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.tx_SilverTestPrice)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.tx_GoldTestPrice)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.tx_TaxNo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.tx_EcoNo)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.tx_Country)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.tx_City)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.tx_Address)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.tx_Email)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tx_Phone2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tx_Phone1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tx_GoldUnionNo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tx_manager)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tx_labratoryName)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_gold_labratory_profile"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Laboratory Profile"
        CType(Me.DataSet_Gold_profile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tx_labratoryName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tx_manager As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tx_GoldUnionNo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tx_Phone1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tx_Phone2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tx_Email As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tx_Address As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tx_City As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tx_Country As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tx_EcoNo As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tx_TaxNo As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tx_GoldTestPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tx_SilverTestPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tx_PlatiniumTestPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tx_JewelryTestPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tx_UnkowenPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tx_Text1Pakat As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tx_Text2Pakat As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tx_Text3Pakat As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents tx_footer As System.Windows.Forms.TextBox
    Friend WithEvents Bt_save As System.Windows.Forms.Button
    Friend WithEvents DataSet_Gold_profile As talvovio.DataSet_Gold_profile
    Friend WithEvents Gold_Labratory_ProfileTableAdapter As talvovio.DataSet_Gold_profileTableAdapters.Gold_Labratory_ProfileTableAdapter
End Class
