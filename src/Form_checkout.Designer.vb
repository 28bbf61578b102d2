<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_checkout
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
        Me.GroupBox_buyerInfo = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox_Balance = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBox_buyers = New System.Windows.Forms.ComboBox()
        Me.Tx_deliveryAddress = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Tx_Buyer_address = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Tx_Buyer_phone = New System.Windows.Forms.TextBox()
        Me.tx_buyerID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox_buyerInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox_buyerInfo
        '
        Me.GroupBox_buyerInfo.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label22)
        Me.GroupBox_buyerInfo.Controls.Add(Me.ComboBox1)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label21)
        Me.GroupBox_buyerInfo.Controls.Add(Me.TextBox_Balance)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label20)
        Me.GroupBox_buyerInfo.Controls.Add(Me.ComboBox_buyers)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Tx_deliveryAddress)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label16)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Tx_Buyer_address)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label19)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label18)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Tx_Buyer_phone)
        Me.GroupBox_buyerInfo.Controls.Add(Me.tx_buyerID)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label3)
        Me.GroupBox_buyerInfo.Controls.Add(Me.Label15)
        Me.GroupBox_buyerInfo.Location = New System.Drawing.Point(27, 29)
        Me.GroupBox_buyerInfo.Name = "GroupBox_buyerInfo"
        Me.GroupBox_buyerInfo.Size = New System.Drawing.Size(493, 160)
        Me.GroupBox_buyerInfo.TabIndex = 1022
        Me.GroupBox_buyerInfo.TabStop = False
        Me.GroupBox_buyerInfo.Text = "Passenger info"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 123)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 13)
        Me.Label22.TabIndex = 1046
        Me.Label22.Text = "Currency:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(72, 119)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(99, 21)
        Me.ComboBox1.TabIndex = 1045
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(452, 142)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 13)
        Me.Label21.TabIndex = 1044
        Me.Label21.Text = "AED"
        '
        'TextBox_Balance
        '
        Me.TextBox_Balance.Enabled = False
        Me.TextBox_Balance.Location = New System.Drawing.Point(380, 119)
        Me.TextBox_Balance.Name = "TextBox_Balance"
        Me.TextBox_Balance.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox_Balance.Size = New System.Drawing.Size(99, 20)
        Me.TextBox_Balance.TabIndex = 1042
        Me.TextBox_Balance.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(299, 120)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(79, 19)
        Me.Label20.TabIndex = 1043
        Me.Label20.Text = "Balance:"
        '
        'ComboBox_buyers
        '
        Me.ComboBox_buyers.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_buyers.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_buyers.FormattingEnabled = True
        Me.ComboBox_buyers.Location = New System.Drawing.Point(72, 21)
        Me.ComboBox_buyers.Name = "ComboBox_buyers"
        Me.ComboBox_buyers.Size = New System.Drawing.Size(243, 21)
        Me.ComboBox_buyers.TabIndex = 1003
        '
        'Tx_deliveryAddress
        '
        Me.Tx_deliveryAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_deliveryAddress.Location = New System.Drawing.Point(72, 93)
        Me.Tx_deliveryAddress.Name = "Tx_deliveryAddress"
        Me.Tx_deliveryAddress.Size = New System.Drawing.Size(407, 20)
        Me.Tx_deliveryAddress.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(21, 97)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(50, 13)
        Me.Label16.TabIndex = 90
        Me.Label16.Text = "Delivery:"
        '
        'Tx_Buyer_address
        '
        Me.Tx_Buyer_address.Location = New System.Drawing.Point(72, 69)
        Me.Tx_Buyer_address.Name = "Tx_Buyer_address"
        Me.Tx_Buyer_address.Size = New System.Drawing.Size(407, 20)
        Me.Tx_Buyer_address.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(21, 73)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 13)
        Me.Label19.TabIndex = 88
        Me.Label19.Text = "Address:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(30, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 13)
        Me.Label18.TabIndex = 87
        Me.Label18.Text = "Phone:"
        '
        'Tx_Buyer_phone
        '
        Me.Tx_Buyer_phone.Location = New System.Drawing.Point(72, 46)
        Me.Tx_Buyer_phone.Name = "Tx_Buyer_phone"
        Me.Tx_Buyer_phone.Size = New System.Drawing.Size(144, 20)
        Me.Tx_Buyer_phone.TabIndex = 2
        '
        'tx_buyerID
        '
        Me.tx_buyerID.Enabled = False
        Me.tx_buyerID.Location = New System.Drawing.Point(380, 21)
        Me.tx_buyerID.Name = "tx_buyerID"
        Me.tx_buyerID.Size = New System.Drawing.Size(99, 20)
        Me.tx_buyerID.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(321, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Account #:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(30, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 13)
        Me.Label15.TabIndex = 86
        Me.Label15.Text = "Name:"
        '
        'Form_checkout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(882, 466)
        Me.Controls.Add(Me.GroupBox_buyerInfo)
        Me.Name = "Form_checkout"
        Me.Text = "Form_checkout"
        Me.GroupBox_buyerInfo.ResumeLayout(False)
        Me.GroupBox_buyerInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox_buyerInfo As GroupBox
    Friend WithEvents Label22 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label21 As Label
    Friend WithEvents TextBox_Balance As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents ComboBox_buyers As ComboBox
    Friend WithEvents Tx_deliveryAddress As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Tx_Buyer_address As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Tx_Buyer_phone As TextBox
    Friend WithEvents tx_buyerID As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label15 As Label
End Class
