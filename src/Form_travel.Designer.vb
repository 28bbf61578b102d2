<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_travel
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
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button_travel = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button6
        '
        Me.Button6.Image = Global.talvovio.My.Resources.Resources.passport
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.Location = New System.Drawing.Point(292, 151)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(231, 57)
        Me.Button6.TabIndex = 1020
        Me.Button6.Text = "PASSPORTS"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Image = Global.talvovio.My.Resources.Resources.Ali_Co_06150
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.Location = New System.Drawing.Point(22, 151)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(231, 57)
        Me.Button5.TabIndex = 1019
        Me.Button5.Text = "TICKETS"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Image = Global.talvovio.My.Resources.Resources.Ali_Co_06013
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(292, 339)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(231, 57)
        Me.Button4.TabIndex = 1018
        Me.Button4.Text = "REPORTS"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = Global.talvovio.My.Resources.Resources.air
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.Location = New System.Drawing.Point(292, 242)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(231, 57)
        Me.Button3.TabIndex = 1017
        Me.Button3.Text = "AIR AGENCIES"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = Global.talvovio.My.Resources.Resources.tours
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(22, 242)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(231, 57)
        Me.Button2.TabIndex = 1016
        Me.Button2.Text = "TOURS"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = Global.talvovio.My.Resources.Resources.Dock___áFinder___alt
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(292, 45)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(231, 57)
        Me.Button1.TabIndex = 1015
        Me.Button1.Text = "PASSENGERS"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button_travel
        '
        Me.Button_travel.Image = Global.talvovio.My.Resources.Resources.voucher1
        Me.Button_travel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_travel.Location = New System.Drawing.Point(22, 45)
        Me.Button_travel.Name = "Button_travel"
        Me.Button_travel.Size = New System.Drawing.Size(231, 57)
        Me.Button_travel.TabIndex = 1014
        Me.Button_travel.Text = "VISA"
        Me.Button_travel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_travel.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button_travel.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Image = Global.talvovio.My.Resources.Resources.icon_clients
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.Location = New System.Drawing.Point(569, 45)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(231, 57)
        Me.Button7.TabIndex = 1021
        Me.Button7.Text = "Sales Persons"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Form_travel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(812, 408)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button_travel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_travel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Travel Agency Section"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_travel As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
