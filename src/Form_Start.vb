' Drives application startup from the Shown event, with the Load handler only preparing a folder
' and showing the version. setupNpath runs first because every settings check uses Npath. On a
' first run it can launch an install batch and write default encrypted server settings.
' Form_xml.read_btt then loads those settings, and the server, database and credential text is
' stored in shared Class_center fields. After the connection and books-database checks, an active
' book is confirmed or created, table updates run, and control passes through an optional login to
' the modal MDIParent1.
Imports System.IO

Public Class Form_Start
    ''' <summary>
    ''' Full path of settings.xml beside the executable, assigned by setupNpath.
    ''' </summary>
    Public Npath As String

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Encrypts ss with a Simple3Des keyed by the trimmed password box on Form_xml, so the output
    ''' depends on that box's text at call time.
    ''' </summary>
    Function enc(ss As String) As String
        Dim mmp As String
        Dim tde As Simple3Des

        tde = New Simple3Des(Form_xml.TextBox_password.Text.Trim)

        mmp = tde.EncryptData(ss)

        Return mmp

    End Function
    Public Shared Sub setupNpath()
        Form_Start.Npath = Application.StartupPath & "\settings.xml"
    End Sub

    Private Sub Form_Start_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Dim Sta, NS, NB As String

        setupNpath()
        Refresh()

        Sta = Application.StartupPath & "\SqlLocalDB2016.msi"
        NS = Application.StartupPath & "\as.iti"
        NB = Application.StartupPath & "\as.bat"

        ' Runs only when the msi is present and no settings file exists yet. NS is copied to NB,
        ' run as a process and waited on, then deleted. Any old NB is removed first because
        ' File.Copy will not overwrite an existing file.
        If File.Exists(Sta) And File.Exists(Npath) = False Then
            If File.Exists(NS) Then
                If File.Exists(NB) Then File.Delete(NB)
                File.Copy(NS, NB)
                If File.Exists(NB) Then
                    Process.Start(NB).WaitForExit()
                    File.Delete(NB)
                End If
            End If
        End If

        Dim SF As String
        SF = Application.StartupPath & "\sq.txt"

        ' Without a settings file, defaults are written. If sq.txt exists the server is
        ' .\sqlexpress; otherwise it is the localdb instance. Both use "-----" as user and
        ' password and iti_books as the database.
        If File.Exists(Npath) Then
            Form_xml.read_btt()
        Else
            If File.Exists(SF) Then
                If Class_xml.Write_xml(enc(".\sqlexpress"), enc("-----"), enc("-----"), enc("iti_books")) Then
                    MsgBox("Default server, Type 2 has been adjusted as data server of iGreen accounting")
                End If
            Else
                If Class_xml.Write_xml(enc("(localdb)\talvoviodata"), enc("-----"), enc("-----"), enc("iti_books")) Then
                    MsgBox("Default server, Type 1 has been adjusted as data server of iGreen accounting")
                End If
            End If
        End If

        ' Reading again makes the rTx boxes hold values even when the settings were only just
        ' written above.
        Form_xml.read_btt()
        Class_center.Basedibi = Form_xml.rTx_database.Text
        Class_center.mmsrv = Form_xml.rTx_server.Text

        ' A server containing "localdb" or ".\" gets integrated security. Any other name, such as
        ' "srv01", gets the stored user ID and password appended.
        If Class_center.mmsrv.Contains("localdb") Or Class_center.mmsrv.Contains(".\") Then
            Class_center.tahesh = ";Integrated Security=True;"
        Else
            Class_center.tahesh = ";Persist Security Info=True;User ID=" & Form_xml.rTx_user.Text & ";Password=" & Form_xml.rTx_pass.Text
        End If
        Refresh()
        Class_center.wait(1)

        Me.Label1.Text = "Connecting to data server"
        Me.Label1.Refresh()

        Dim Fst As Boolean

        Fst = Class_center.TESTCONNECTION()

        ' A failed connection test closes the form without a message from this handler.
        If Fst = False Then
            Me.Close()
            Exit Sub
        End If
        Me.Label1.Text = "Please wait ..."
        Me.Label1.Refresh()

        Dim UE As Boolean
        UE = Class_center.CheckLocalDBInstalled

        If UE = False Then
            MsgBox("Please re-install iGree accounting software")
            Class_center.wait(5)
            Me.Close()
            Exit Sub
        End If

        Me.Label1.Text = "DataServer: OK"
        Me.Label1.Refresh()

        ' When the books database is missing, the code creates it, adds its tables, runs book
        ' creation and then the main form. The handler always ends after this block, and an
        ' exception shows its message and exits the application.
        If Class_center.CheckDBBooksExists() = False Then

            Try
                If Class_center.createBaseDB() Then
                    If Class_center.AddTablesToBase() Then
                        Form_CreateBook.ShowDialog()
                        Me.Hide()
                        MDIParent1.BringToFront()
                        MDIParent1.ShowDialog()
                    End If
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
                Application.Exit()

            End Try
            Exit Sub

        Else
            Me.Label1.Text = "DB Books exist, OK"
            Me.Label1.Refresh()
        End If

        ' "none" means no book is selected. In that case the create dialog must tick
        ' CheckBox_created, or the application exits. A selected book that no longer exists sends
        ' the user to the selection dialog, and startup then continues.
        If Not Class_center.ActiveDataBase = "none" Then
            If Not Class_center.CheckDB_Exists(Class_center.ActiveDataBase) Then
                MsgBox("Selected Database:" & Class_center.ActiveDataBase & " is not available")
                Me.SendToBack()
                Form_selectBook.BringToFront()
                Form_selectBook.ShowDialog()

            End If
        Else
            Form_CreateBook.ShowDialog()
            If Form_CreateBook.CheckBox_created.Checked = True Then
                Me.Hide()
                MDIParent1.ShowDialog()
            Else
                MsgBox("You should create a company to start!")
                Application.Exit()
            End If
            Exit Sub
        End If

        Me.Label1.Text = "Initializing Data ..."
        Me.Label1.Refresh()

        If Class_center.AddOneTable(50) Then
            Class_initial_accounts.AddInitiallanguage()
            MsgBox("Data Structures have been updated to the latest version 60")
        End If
        Me.Label1.Text = ""
        Me.Label1.Refresh()
        Me.Label1.Text = " Data  51..."
        Me.Label1.Refresh()
        Me.Label1.Text = ""
        Me.Label1.Refresh()

        Me.Label1.Text = "Updating Data ..."
        Me.Label1.Refresh()

        ' Update_tables runs only when "(localdb)\" is found after the first character of the
        ' trimmed connection text. A true result forces the user to restart.
        If Class_center.ActiveDBConnection.Trim.IndexOf("(localdb)\") > 0 Then
            If Class_alters.Update_tables() Then
                MsgBox("Data Structures have been updated to the latest version")
                MsgBox("iGreen Will be closed now, Please run it again")
                Application.Exit()
                Exit Sub
            End If
        End If

        If Class_alters.Update_tables01() Then
            MsgBox("Data Structures have been updated to the latest version")

        End If

        Me.Label1.Text = ""
        Me.Label1.Refresh()

        ' When users exist, the login dialog's CheckBox1 decides whether the main form opens.
        ' Without users, the main form opens directly.
        If Class_users.HasUsers Then
            Form_login.ShowDialog()
            If Form_login.CheckBox1.Checked = True Then

                Me.Hide()

                MDIParent1.ShowDialog()
            Else
                Me.Close()
                Application.Exit()
            End If

        Else
            MDIParent1.BringToFront()

            MDIParent1.ShowDialog()
        End If
    End Sub

    Private Sub Form_Start_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Directory.Exists(Application.LocalUserAppDataPath) Then Directory.CreateDirectory(Application.LocalUserAppDataPath)
        Label2.Text = Application.ProductVersion
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
