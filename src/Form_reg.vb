Imports System.Security.Cryptography
Imports System.IO

Public Class Form_reg

    Function decr(ByVal ssR As String) As String
        Dim encr As New Simple3Des("YOUR_ENCRYPTION_KEY")
        Try
            Dim decrr As String = encr.DecryptData(ssR)
            Return decrr
        Catch ex As Exception
            ' Errors are returned as ordinary text, so the caller labels and displays them like
            ' data.
            Return ex.Message
        End Try
    End Function

    Private Sub Button_register_online_Click(sender As Object, e As EventArgs) Handles Button_register_online.Click

        OpenFileDialog1.FileName = "igreen_register.txt"
        ' Cancelling leaves the text box and clipboard unchanged.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim k As String = ""
        Dim font As String = System.IO.File.ReadAllText(OpenFileDialog1.FileName)
        k = decr(font)
        k = k.Replace("_name_", "Name: ")
        k = k.Replace("_/name_", "")

        k = k.Replace("_email_", "Email: ")
        k = k.Replace("_/email_", "")
        k = k.Replace("_/country_", "")
        k = k.Replace("_/city_", "")
        k = k.Replace("_/address_", "")
        k = k.Replace("_/n2_", "")
        k = k.Replace("_/n1_", "")
        k = k.Replace("_emailpaypal_", "Email of Paypal: ")
        k = k.Replace("_/emailpaypal_", "")
        k = k.Replace("_country_", "Country: ")
        k = k.Replace("_city_", "City: ")
        k = k.Replace("_address_", "Address: ")
        k = k.Replace("_n1_", "Model: ")
        ' For example, "_n1_X_/n1__n2_Y_/n2_" becomes "Model: X", a line break, then "SN: Y".
        k = k.Replace("_n2_", vbCrLf & "SN: ")
        TextBox1.Text = k

        Clipboard.SetText(k)
        MsgBox(k)
    End Sub

   
End Class
