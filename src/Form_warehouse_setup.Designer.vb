<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_warehouse_setup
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
        Me.tx_DailyRate = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tx_monthlyRate = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tx_off_loading_20ft_wage = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tx_off_loading_40ft_wage = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tx_loading_20ft_wage = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tx_loading_40ft_wage = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tx_warehouses_size = New System.Windows.Forms.TextBox()
        Me.Bt_save = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Daily rate per sqft:"
        '
        'tx_DailyRate
        '
        Me.tx_DailyRate.Location = New System.Drawing.Point(152, 12)
        Me.tx_DailyRate.Name = "tx_DailyRate"
        Me.tx_DailyRate.Size = New System.Drawing.Size(150, 20)
        Me.tx_DailyRate.TabIndex = 1
        Me.tx_DailyRate.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Monthly rate per sqft:"
        '
        'tx_monthlyRate
        '
        Me.tx_monthlyRate.Location = New System.Drawing.Point(152, 40)
        Me.tx_monthlyRate.Name = "tx_monthlyRate"
        Me.tx_monthlyRate.Size = New System.Drawing.Size(150, 20)
        Me.tx_monthlyRate.TabIndex = 3
        Me.tx_monthlyRate.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Off-loading 20ft:"
        '
        'tx_off_loading_20ft_wage
        '
        Me.tx_off_loading_20ft_wage.Location = New System.Drawing.Point(152, 68)
        Me.tx_off_loading_20ft_wage.Name = "tx_off_loading_20ft_wage"
        Me.tx_off_loading_20ft_wage.Size = New System.Drawing.Size(150, 20)
        Me.tx_off_loading_20ft_wage.TabIndex = 5
        Me.tx_off_loading_20ft_wage.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Off-loading 40ft:"
        '
        'tx_off_loading_40ft_wage
        '
        Me.tx_off_loading_40ft_wage.Location = New System.Drawing.Point(152, 96)
        Me.tx_off_loading_40ft_wage.Name = "tx_off_loading_40ft_wage"
        Me.tx_off_loading_40ft_wage.Size = New System.Drawing.Size(150, 20)
        Me.tx_off_loading_40ft_wage.TabIndex = 7
        Me.tx_off_loading_40ft_wage.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Loading 20ft:"
        '
        'tx_loading_20ft_wage
        '
        Me.tx_loading_20ft_wage.Location = New System.Drawing.Point(152, 124)
        Me.tx_loading_20ft_wage.Name = "tx_loading_20ft_wage"
        Me.tx_loading_20ft_wage.Size = New System.Drawing.Size(150, 20)
        Me.tx_loading_20ft_wage.TabIndex = 9
        Me.tx_loading_20ft_wage.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 155)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Loading 40ft:"
        '
        'tx_loading_40ft_wage
        '
        Me.tx_loading_40ft_wage.Location = New System.Drawing.Point(152, 152)
        Me.tx_loading_40ft_wage.Name = "tx_loading_40ft_wage"
        Me.tx_loading_40ft_wage.Size = New System.Drawing.Size(150, 20)
        Me.tx_loading_40ft_wage.TabIndex = 11
        Me.tx_loading_40ft_wage.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 183)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(135, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Warehouse size (sqft):"
        '
        'tx_warehouses_size
        '
        Me.tx_warehouses_size.Location = New System.Drawing.Point(152, 180)
        Me.tx_warehouses_size.Name = "tx_warehouses_size"
        Me.tx_warehouses_size.Size = New System.Drawing.Size(150, 20)
        Me.tx_warehouses_size.TabIndex = 13
        Me.tx_warehouses_size.Text = "0"
        '
        'Bt_save
        '
        Me.Bt_save.Location = New System.Drawing.Point(152, 208)
        Me.Bt_save.Name = "Bt_save"
        Me.Bt_save.Size = New System.Drawing.Size(150, 33)
        Me.Bt_save.TabIndex = 14
        Me.Bt_save.Text = "Save"
        Me.Bt_save.UseVisualStyleBackColor = True
        '
        'Form_warehouse_setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 253)
        Me.Controls.Add(Me.Bt_save)
        Me.Controls.Add(Me.tx_warehouses_size)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.tx_loading_40ft_wage)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tx_loading_20ft_wage)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tx_off_loading_40ft_wage)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tx_off_loading_20ft_wage)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tx_monthlyRate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tx_DailyRate)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_warehouse_setup"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Warehousing Parameters"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tx_DailyRate As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tx_monthlyRate As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tx_off_loading_20ft_wage As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tx_off_loading_40ft_wage As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tx_loading_20ft_wage As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tx_loading_40ft_wage As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tx_warehouses_size As System.Windows.Forms.TextBox
    Friend WithEvents Bt_save As System.Windows.Forms.Button
End Class
