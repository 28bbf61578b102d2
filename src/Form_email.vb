''' <summary>
''' Sends one email from a sender address filled on load to a typed recipient, clearing the subject,
''' message and recipient after a successful send, or opening the invoice header form on its SMTP
''' tab after a failed one.
''' </summary>
Public Class Form_email
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only the recipient is checked, and a value of spaces alone counts as empty, so a blank
        ' subject or message is still sent.
        If tx_to_email.Text.Trim.Length > 0 Then
            If Class_clients.sendEmail(tx_subject.Text, tx_message.Text, tx_fromEmail.Text, tx_to_email.Text) = True Then
                MsgBox("Sent")
                tx_subject.Text = ""
                tx_message.Text = ""
                tx_to_email.Text = ""
            Else
                MsgBox("Not send succefully !")
                MsgBox("Please check SMTP setting in iGreen")

                ' The tab is chosen before ShowDialog so the modal form opens straight on the SMTP
                ' page.
                Form_invoice_header.TabControl1.SelectedTab = Form_invoice_header.TabPage_smtp
                Form_invoice_header.ShowDialog()
            End If
        Else
            MsgBox("Email of Receiver ?")
            tx_to_email.Focus()
        End If

    End Sub

    Private Sub Form_email_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        tx_fromEmail.Text = Class_center.ActiveProfile_to_email()
    End Sub
End Class
