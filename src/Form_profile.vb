' Edits the single active business profile: on load it makes sure a profile exists, then fills the
' text boxes and logo picture from the active-profile readers in Class_center. The logo is held
' only in the picture box until Save. Save writes all fields and the image back, refreshes the
' profile labels on MDIParent1 from the stored values, then closes the form. Selecting or removing
' a logo changes nothing stored by itself.
Imports talvovio.Class_center

Public Class Form_profile

    Private Sub Form_profile_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' When no active profile is found, a default one named "Business name" is saved before any
        ' field is read, so the readers below have a record to return.
        If ActiveProfile_to_exist() = False Then
            Save_Profile_active_IT(1, True, "Business name", "", "", "", "", "")
        End If

        'GET name
        Me.TX_name.Text = ActiveProfile_to_name()
        'get about compnty
        Me.TX_aboutCompany.Text = ActiveProfile_to_about()
        'GET COUNTRY
        Me.TX_country.Text = ActiveProfile_to_country()
        'GET FAX NUMBER 
        Me.TX_faxno.Text = ActiveProfile_to_fax()
        'GET OFFICE ADDRESS
        Me.TX_street.Text = ActiveProfile_to_OfficeAddress()
        'GET tel no
        Me.TX_telephone.Text = ActiveProfile_to_tel()
        'Get city
        Me.TX_town.Text = ActiveProfile_to_city()
        'GET EMAIL
        Me.TX_email.Text = ActiveProfile_to_email()
        'GET WEBSITE
        Me.TX_website.Text = ActiveProfile_to_website()
        'GET POBOX
        Me.TX_pobox.Text = ActiveProfile_to_pobox()

        'GET LOGO
        Dim logoprofile As System.Drawing.Image
        logoprofile = ActiveProfile_to_logo_image()
        If IsDBNull(logoprofile) Then
            Me.PictureBox_logo.BackgroundImage = Nothing
            Me.PictureBox_logo.BackgroundImageLayout = ImageLayout.Zoom
        Else
            Me.PictureBox_logo.BackgroundImage = logoprofile
            Me.PictureBox_logo.BackgroundImageLayout = ImageLayout.Zoom
        End If
    End Sub

    ''' <summary>
    ''' Text fields and the logo are saved in two separate calls. The labels below are read back
    ''' only after both, so they show what was stored rather than the raw text box contents.
    ''' </summary>
    Private Sub Bt_save_Click(sender As System.Object, e As System.EventArgs) Handles Bt_save.Click

        'create new record
        Save_Profile_To_active(
                               Me.TX_name.Text,
                               Me.TX_town.Text,
                               Me.TX_country.Text,
                               Me.TX_telephone.Text,
                               Me.TX_faxno.Text,
                               Me.TX_street.Text,
                               Me.TX_email.Text,
                               Me.TX_website.Text,
                               Me.TX_pobox.Text,
                               Me.TX_aboutCompany.Text
                               )
        'save logo
        Save_Profile_image_To_active(Me.PictureBox_logo.BackgroundImage)

        MDIParent1.Label_profile_company.Text = ActiveProfile_to_name()
        ' The address and telephone labels each join two stored values on separate lines.
        MDIParent1.LabelLabel_profile_address.Text = ActiveProfile_to_OfficeAddress() & vbCrLf & ActiveProfile_to_OfficeAddress1()
        MDIParent1.LabelLabel_profile_tel.Text = ActiveProfile_to_tel() & vbCrLf & ActiveProfile_to_tel2()

        MsgBox("Your business profile has been updated")
        Me.Close()
    End Sub


    Private Sub Bt_SelectLogo_Click(sender As System.Object, e As System.EventArgs) Handles Bt_SelectLogo.Click
        Dim myOpenFileResult As System.Windows.Forms.DialogResult
        myOpenFileResult = Me.OpenFileDialog1.ShowDialog()
        If myOpenFileResult = DialogResult.OK Then
            If Me.OpenFileDialog1.FileName IsNot Nothing Or Me.OpenFileDialog1.FileName <> String.Empty Then
                Try
                    Me.PictureBox_logo.BackgroundImageLayout = ImageLayout.Zoom
                    ' Loading from an in-memory copy of the bytes leaves the file on disk
                    ' unlocked, unlike Image.FromFile.
                    Dim newLogo As System.Drawing.Image = System.Drawing.Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(Me.OpenFileDialog1.FileName)))
                    Dim oldLogo As System.Drawing.Image = Me.PictureBox_logo.BackgroundImage
                    Me.PictureBox_logo.BackgroundImage = newLogo
                    ' The old image is disposed only after the picture box holds the new one, so a
                    ' disposed image is never painted.
                    If oldLogo IsNot Nothing Then oldLogo.Dispose()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub

    Private Sub Bt_RemoveLogo_Click(sender As System.Object, e As System.EventArgs) Handles Bt_RemoveLogo.Click
        ' With the picture cleared, a later Save passes Nothing as the logo.
        Me.PictureBox_logo.BackgroundImage = Nothing
    End Sub
End Class
