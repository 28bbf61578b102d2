Imports System.Xml
Imports System.Xml.XPath
Imports System.IO

Public Class Form_xml

    ''' <summary>
    ''' Encrypts one value using the trimmed text of the password box as the key. Every field
    ''' written to the server XML goes through here, so the same password must be entered again to
    ''' read the values back.
    ''' </summary>
    Public Function enc(ByVal ss As String) As String

        Dim p3des As New Simple3Des(TextBox_password.Text.Trim)
        Dim cipherText As String = p3des.EncryptData(ss)
        enc = cipherText

    End Function

    ''' <summary>
    ''' Reverses enc with the same trimmed password. Any decryption failure, such as a wrong
    ''' password or plain input, returns an empty string instead of throwing, so callers end up with
    ''' blank fields rather than an error.
    ''' </summary>
    Public Function decr(ByVal ssR As String) As String
        Dim p3des As New Simple3Des(TextBox_password.Text.Trim)
        Dim clearText As String
        Try

            clearText = p3des.DecryptData(ssR)

            decr = clearText
        Catch ex As Exception
            decr = ""
        End Try

    End Function

    ''' <summary>
    ''' Saves the four tx_ fields as the server settings, each encrypted on its own. Only registered
    ''' copies can write.
    ''' </summary>
    Private Sub bt_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_write.Click
        If MDIParent1.ispad Then
            ' When the display shows the LocalDB default, its user and password boxes are cleared.
            If rTx_server.Text = "(localdb)\talvoviodata" Then
                rTx_user.Text = ""
                rTx_pass.Text = ""
            End If
            Dim _path As String = Form_Start.Npath
            MsgBox("Npath " & _path)
            ' If no settings file exists, any registered user may create one. Once it exists, only
            ' an administrator may overwrite it, and the application then exits so the next start
            ' uses the new settings.
            If System.IO.File.Exists(_path) = False Then
                If Class_xml.Write_xml(enc(tx_server.Text), enc(tx_password.Text), enc(tx_user.Text), enc(tx_database.Text)) Then
                    MsgBox("New Information for Dataserver has been saved")

                End If
            Else
                If Class_users.checkAdminofUser(Class_users.Talvovio_userid) = True Then
                    If Class_xml.Write_xml(enc(tx_server.Text), enc(tx_password.Text), enc(tx_user.Text), enc(tx_database.Text)) Then
                        MsgBox("New Information for Dataserver has been saved" & Chr(13) & "Please run iGreen accounting again")
                        Application.Exit()
                    End If
                Else
                    MsgBox("Only Administrators can access to this feature")
                End If

            End If

        Else
            MsgBox("This feature only available in registered version")

        End If

    End Sub

    ''' <summary>
    ''' Fills the read-only display. Registered copies read the saved file, or show the defaults if
    ''' there is no file. Unregistered copies always get the defaults, which are then encrypted and
    ''' written as the settings.
    ''' </summary>
    Sub Bt_Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Read.Click

        If MDIParent1.ispad Then
            Dim _path As String = Form_Start.Npath
            If System.IO.File.Exists(_path) = True Then
                Call read_btt()


            Else
                ' Passes the EventArgs as both arguments; the handler uses neither.
                Call Button_default_Click(e, e)
            End If
        Else
            Call Button_default_Click(e, e)
            If Class_xml.Write_xml(enc(rTx_server.Text), enc(rTx_pass.Text), enc(rTx_user.Text), enc(rTx_database.Text)) Then
                MsgBox("Default Dataserver has been saved")

            End If
            MsgBox("Custom server is only available in registered version")

        End If
    End Sub
    ''' <summary>
    ''' Decrypts the stored server, password and user. The database name is fixed here rather than
    ''' read from the file.
    ''' </summary>
    Sub read_btt()
        rTx_server.Text = decr(Class_xml.read_server())
        rTx_pass.Text = decr(Class_xml.read_pasrd())
        rTx_user.Text = decr(Class_xml.read_userid())
        rTx_database.Text = "iti_books"
    End Sub

    Sub Button_default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_default.Click
        ' A marker file in the startup folder chooses between the SQL Express instance and the
        ' LocalDB instance. Button_defaultserver2 creates that file and Button_defaultserver
        ' deletes it.
        rTx_server.Text = If(check_default_sqlExpress_exists(), ".\sqlexpress", "(localdb)\talvoviodata")

        rTx_pass.Text = "-----"
        rTx_user.Text = "-----"
        rTx_database.Text = "iti_books"
    End Sub
    Function check_default_sqlExpress_exists() As Boolean
        Return System.IO.File.Exists(System.Windows.Forms.Application.StartupPath & "\sq.txt")
    End Function


    ''' <summary>
    ''' Registration status is refreshed first, because ispad decides whether the saved settings are
    ''' read and whether GroupBox3 is shown.
    ''' </summary>
    Private Sub Form_xml_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MDIParent1.check_register()
        If MDIParent1.ispad Then
            GroupBox3.Visible = False
            Call Bt_Read_Click(e, e)
            Label9.Text = MDIParent1.Label_registered_Version.Text

        Else
            GroupBox3.Visible = True

        End If

    End Sub

    Private Sub Button_defaultserver_Click(sender As Object, e As EventArgs) Handles Button_defaultserver.Click


        ' Stores the LocalDB default with placeholder credentials. It then deletes the marker so
        ' check_default_sqlExpress_exists returns False afterwards.
        If Class_xml.Write_xml(enc("(localdb)\talvoviodata"), enc("-----"), enc("-----"), enc("iti_books")) Then
            Dim _file As String = System.Windows.Forms.Application.StartupPath & "\sq.txt"
            If System.IO.File.Exists(_file) Then
                System.IO.File.Delete(_file)
            End If

            MsgBox("Default server has been adjusted as server of data")
            Close()
        End If

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub Button_defaultserver2_Click(sender As Object, e As EventArgs) Handles Button_defaultserver2.Click
        If Class_xml.Write_xml(enc(".\sqlexpress"), enc("-----"), enc("-----"), enc("iti_books")) Then
            Dim _file As String = System.Windows.Forms.Application.StartupPath & "\sq.txt"
            If System.IO.File.Exists(_file) Then
                System.IO.File.Delete(_file)

            End If
            ' Create returns an open stream. Disposing it at once leaves an empty file whose
            ' existence alone acts as the flag.
            System.IO.File.Create(_file).Dispose()
            MsgBox("Default server, type 2 has been adjusted as server of data")
            Close()
        End If

    End Sub

    Private Sub tx_server_TextChanged(sender As Object, e As EventArgs) Handles tx_server.TextChanged
        ' Editing the server name clears the displayed current server, so the two values are not
        ' confused.
        rTx_server.Text = ""

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SaveFileDialog1.DefaultExt = "xml"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Writes the same encrypted values as Write_xml but to the chosen path, so importing needs
        ' the same password.
        Class_xml.Export_xml_server(enc(tx_server.Text), enc(tx_password.Text), enc(tx_user.Text), enc(tx_database.Text), SaveFileDialog1.FileName)
        MsgBox("Information of Server has been saved")

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        OpenFileDialog1.DefaultExt = "xml"

        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim _file As String = OpenFileDialog1.FileName
        ' Each field is decrypted with the current password. A mismatched password leaves blank
        ' boxes rather than raising an error.
        tx_server.Text = decr(Class_xml.Load_xml_server(_file))

        tx_password.Text = decr(Class_xml.load_xml_pasrd(_file))
        tx_user.Text = decr(Class_xml.load_xml_userid(_file))
        tx_database.Text = decr(Class_xml.Load_xml_dbbase(_file))
        MsgBox("Information of Server has been loaded from file: " & _file)


    End Sub
End Class
