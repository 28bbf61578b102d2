Imports System.Data.SqlClient
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so every instance sees one value. A Boolean starts as False, and while it stays
    ''' False Button80_Click and Button81_Click show a message instead of opening their screens.
    ''' </summary>
    Public Shared ispad As Boolean

    ''' <summary>
    ''' Restores the dashboard chosen last time (its d_*.txt marker), fills the language and home
    ''' currency boxes and shows the server, database, user and company profile.
    ''' </summary>
    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        check_register()
        setupSizes()

        ' Selecting the item runs ComboBox_DashboardView_SelectedIndexChanged, which shows the box.
        Dim _markers() As String = {"d_easy", "d_air", "d_mobile", "d_advanced", "d_hostel", "d_simple", "d_warehouse"}
        Dim _items() As String = {"EASY", "AIR AGENCY", "MOBILE SHOP", "ADVANCED", "Hostel", "SIMPLE", "Warehousing"}
        For i As Integer = 0 To _markers.Length - 1
            If IO.File.Exists(Application.LocalUserAppDataPath & "\" & _markers(i) & ".txt") Then
                ComboBox_DashboardView.SelectedItem = _items(i)
                Exit For
            End If
        Next

        ' CheckBox_isstart stays clear while the box is filled, so filling it does not switch language.
        CheckBox_isstart.Checked = False
        ComboBox_language.Items.Clear()
        For Each _row As DataRow In readTable("select text, isActive from langs order by id").Rows
            ComboBox_language.Items.Add(_row.Item("text").ToString.Trim)
            If Not IsDBNull(_row.Item("isActive")) AndAlso _row.Item("isActive") Then ComboBox_language.Text = _row.Item("text").ToString.Trim
        Next
        CheckBox_isstart.Checked = True

        loadCurrencies()
        StatusLabel_1euroPrice.Text = ""
        StatusLabel_OneSelectCurrency_dollar.Text = ""

        ToolStripStatusLabel1.Text = "Server: " & Class_center.mmsrv
        ToolStripStatusLabel2.Text = "Database: " & Class_center.ActiveDataBase()
        showUser()
        showProfile()
        ' The invoice, purchase, quotation and return forms read the saved invoice options from Form_invoice_header's boxes.
        Form_invoice_header.Form_invoice_header_Load(Me, e)
    End Sub

    ''' <summary>Fills the home currency box (ComboBox1) with the currencies, the home one selected.</summary>
    Sub loadCurrencies()
        ComboBox1.Items.Clear()
        For Each _row As DataRow In readTable("select symbol, isbase from currency order by id").Rows
            ComboBox1.Items.Add(_row.Item("symbol").ToString.Trim)
            If Not IsDBNull(_row.Item("isbase")) AndAlso _row.Item("isbase") Then
                ComboBox1.Text = _row.Item("symbol").ToString.Trim
                StatusLabel_currency.Text = "Home Currency: " & ComboBox1.Text
            End If
        Next
    End Sub

    ''' <summary>Shows the active company profile in GroupBox_profile.</summary>
    Sub showProfile()
        For Each _row As DataRow In readTable("select Business, OfficeAddress, tel, tel2 from profiles where isActive = 1").Rows
            Label_profile_company.Text = _row.Item("Business").ToString.Trim
            LabelLabel_profile_address.Text = _row.Item("OfficeAddress").ToString.Trim
            LabelLabel_profile_tel.Text = (_row.Item("tel").ToString.Trim & " " & _row.Item("tel2").ToString.Trim).Trim
            GroupBox_profile.Visible = True
        Next
    End Sub

    Sub showUser()
        If Class_users.Talvovio_userid = 0 Then
            userID_ToolStripStatusLabel.Text = "User: Administrator"
        Else
            userID_ToolStripStatusLabel.Text = "User: " & Class_users.Talvovio_userName & " (" & Class_users.Talvovio_userid.ToString & ")"
        End If
    End Sub

    ''' <summary>Rows of one query on the active company database.</summary>
    Function readTable(ByVal _sql As String) As DataTable
        Dim _table As New DataTable
        Dim _adapter As New SqlDataAdapter(_sql, Class_center.ActiveDBConnection())
        _adapter.Fill(_table)
        Return _table
    End Function

    ''' <summary>
    ''' The program holds no way to register, so it always runs as the trial version: ispad keeps
    ''' its default False and the trial texts stay as they are.
    ''' </summary>
    Sub check_register()
    End Sub

    ''' <summary>Hides every dashboard box and lays them all on the same place below the menus.</summary>
    Sub setupSizes()
        For Each _box As GroupBox In New GroupBox() {GroupBox_simple, GroupBox_airagency, GroupBox_Mobile, GroupBox_air, GroupBox_hostel, GroupBox_easy, GroupBox_warehousing}
            _box.Visible = False
            _box.Location = New Point(7, 119)
            _box.Size = New Size(Me.ClientSize.Width - 14, Me.ClientSize.Height - 119 - StatusStrip.Height)
        Next
    End Sub

    ''' <summary>Closing the main window ends the program (Form_Start, the main form, waits hidden behind it).</summary>
    Private Sub MDIParent1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Application.Exit()
    End Sub

    ''' <summary>Logs out: the next user logs in through Form_login; without a login the program closes.</summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Class_users.Talvovio_userid = 0
        Class_users.Talvovio_userName = ""
        Form_login.ShowDialog(Me)
        If Form_login.CheckBox1.Checked Then
            showUser()
        Else
            exitt()
        End If
    End Sub
End Class
