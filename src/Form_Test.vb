' Registers metal test receipts and prints them. On load, the saved tests fill the grid and
' customer names fill the customer box's autocomplete list. NewTest resets the entry fields
' whenever the form is shown or Bt_new is clicked. Pressing Enter in the customer box turns the
' name into an account id in tx_customer_id, creating the account if there is none, or opens a
' picker when the box is empty. Bt_post checks the fields, saves the test through AddTestGold and
' refills the grid. Selecting a tab rewrites the grid's name, date and metal cells, and the print
' column fills the report parameters on Form_print_pakat.
Imports talvovio.Class_center
Imports talvovio.Class_farsi

Public Class Form_Test
    Private Sub checkDigitkeypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Tx_MainWeight.KeyPress, Tx_SampleWeight.KeyPress
        ' Enter or Tab moves to the next control. Any other key outside digits, the point and
        ' Backspace is swallowed.
        If e.KeyChar() = Chr(13) Or e.KeyChar() = Chr(9) Then
            Me.SelectNextControl(sender, True, True, True, True)
        Else
            Dim strListChars As String = "0123456789."
            If strListChars.IndexOf(e.KeyChar()) = -1 And e.KeyChar() <> Chr(8) Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same filter as checkDigitkeypress but without the decimal point, since day, month and year
    ''' are whole numbers.
    ''' </summary>
    Private Sub checkOnlyDigitkeypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles _
    Tx_Date_day.KeyPress, Tx_Date_year.KeyPress, Tx_Date_month.KeyPress
        If e.KeyChar() = Chr(13) Or e.KeyChar() = Chr(9) Then
            Me.SelectNextControl(sender, True, True, True, True)
        Else
            Dim strListChars As String = "0123456789"
            If strListChars.IndexOf(e.KeyChar()) = -1 And e.KeyChar() <> Chr(8) Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub Form_Test_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
    End Sub

    Private Sub Form_Test_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is closed before its ConnectionString is set, because a connection string
        ' can only be changed while the connection is closed; it is closed again after Fill.
        Me.Gold_testsTableAdapter.Connection.Close()
        Me.Gold_testsTableAdapter.Connection.ConnectionString = talvovio.Class_center.ActiveDBConnection
        Me.Gold_testsTableAdapter.Connection.Open()
        Me.Gold_testsTableAdapter.Fill(Me.DataSet_Gold.Gold_tests)
        Me.Gold_testsTableAdapter.Connection.Close()
        Me.AccountsTableAdapter.Connection.Close()
        Me.AccountsTableAdapter.Connection.ConnectionString = talvovio.Class_center.ActiveDBConnection
        Me.AccountsTableAdapter.Connection.Open()
        Me.AccountsTableAdapter.FillByCustomers(Me.DataSet_accounts.accounts)
        Me.AccountsTableAdapter.Connection.Close()
        ' Clearing first keeps names from piling up if Load runs again. Each customer row's
        ' accname becomes an autocomplete entry.
        Tx_Customer.AutoCompleteCustomSource.Clear()
        For i As Integer = 0 To Me.DataSet_accounts.accounts.Count - 1
            Tx_Customer.AutoCompleteCustomSource.Add(Me.DataSet_accounts.accounts.Rows(i).Item("accname"))
        Next
    End Sub

    ''' <summary>
    ''' Resets every entry field for a new receipt. Today's date goes into the three date boxes in
    ''' split form, and ID and test number come from Class_center; Bt_post later sends both of these
    ''' to AddTestGold unchanged. Gold is always preselected, so metalType is 1 unless the user
    ''' picks another metal.
    ''' </summary>
    Public Sub NewTest()
        talvovio.Class_center.FarsiKeyboard()
        Tx_Date_day.Text = talvovio.Class_farsi.MiladiToShamsiDay(Now)
        Tx_Date_month.Text = talvovio.Class_farsi.MiladiToShamsiMonth(Now)
        Tx_Date_year.Text = talvovio.Class_farsi.MiladiToShamsiYear(Now)
        Tx_ID.Text = talvovio.Class_center.LastIDforTestInvoice
        Tx_pakatno.Text = talvovio.Class_center.LastTestNoforTestInvoice
        Tx_PakatSerialNo.Text = ""
        RB_Gold.Checked = True
        RB_Jewelery.Checked = False
        RB_Pelatinuim.Checked = False
        RB_Silver.Checked = False
        RB_Unkonwen.Checked = False
        Tx_Customer.Text = ""
        Tx_CustomerPhone.Text = ""
        Tx_CustomerShop.Text = ""
        ' The Integer 0 is converted to the text "0", which Bt_post's Val check rejects until a
        ' real weight is typed.
        Tx_MainWeight.Text = 0
        Tx_SampleWeight.Text = 0
        ' Hour and minute are not padded, so 9:05 is stored as "9:5".
        Tx_Time.Text = TimeOfDay.Hour.ToString & ":" & TimeOfDay.Minute.ToString
        TabControl1.SelectedTab = TabPage1
        Tx_Customer.Focus()
    End Sub

    ''' <summary>
    ''' Each metal button's handler returns at once when its own button becomes unchecked.
    ''' Unchecking the other four fires their handlers, and without this early return those handlers
    ''' would clear the others in turn.
    ''' </summary>
    Private Sub RB_Gold_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Gold.CheckedChanged
        If Not RB_Gold.Checked Then Return
        RB_Jewelery.Checked = False
        RB_Pelatinuim.Checked = False
        RB_Silver.Checked = False
        RB_Unkonwen.Checked = False
    End Sub


    Private Sub RB_Silver_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Silver.CheckedChanged
        If Not RB_Silver.Checked Then Return
        RB_Gold.Checked = False
        RB_Jewelery.Checked = False
        RB_Pelatinuim.Checked = False
        RB_Unkonwen.Checked = False
    End Sub

    Private Sub RB_Pelatinuim_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Pelatinuim.CheckedChanged
        If Not RB_Pelatinuim.Checked Then Return
        RB_Gold.Checked = False
        RB_Jewelery.Checked = False
        RB_Silver.Checked = False
        RB_Unkonwen.Checked = False
    End Sub

    Private Sub RB_Jewelery_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Jewelery.CheckedChanged
        If Not RB_Jewelery.Checked Then Return
        RB_Gold.Checked = False
        RB_Pelatinuim.Checked = False
        RB_Silver.Checked = False
        RB_Unkonwen.Checked = False
    End Sub

    Private Sub RB_Unkonwen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Unkonwen.CheckedChanged
        If Not RB_Unkonwen.Checked Then Return
        RB_Gold.Checked = False
        RB_Jewelery.Checked = False
        RB_Pelatinuim.Checked = False
        RB_Silver.Checked = False
    End Sub

    Private Sub Tx_Customer_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tx_Customer.KeyPress
        ' Enter with a non-blank name looks the account up by its trimmed name; -1 from
        ' NameToIDAccounts is treated as no such account.
        If e.KeyChar() = Chr(13) And Tx_Customer.Text.Trim.Length > 0 Then
            tx_customer_id.Text = talvovio.Class_center.NameToIDAccounts(Tx_Customer.Text.Trim)
            If tx_customer_id.Text = -1 Then
                Dim customerID As Integer
                ' A new account takes the id from LastIDforAccounts. After it is added, the name
                ' joins the autocomplete list so the next entry finds it, and focus moves on to
                ' the phone box.
                customerID = talvovio.Class_center.LastIDforAccounts
                talvovio.Class_center.AddAccounts(customerID, Tx_Customer.Text.Trim, 31, 4, 1, "اضافه در فرم ثبت قبض آزمابشگاه", talvovio.Class_vouchers.Type_details_account_customer, False)
                Me.Tx_Customer.AutoCompleteCustomSource.Add(Tx_Customer.Text)
                tx_customer_id.Text = customerID
                MsgBox("یک حساب جدید جهت نام: " & Tx_Customer.Text & " ایجاد شد")
                Me.Tx_CustomerPhone.Focus()
            End If

        End If
        ' Enter on a blank name opens Form_buyer_list. CheckBox_selected serves as the "a customer
        ' was picked" flag: it is cleared before the dialog opens, read after it closes, then
        ' cleared again.
        If e.KeyChar() = Chr(13) And Tx_Customer.Text.Trim.Length = 0 Then
            Form_buyer_list.CheckBox_selected.Checked = False
            Form_buyer_list.ShowDialog()
            If Form_buyer_list.CheckBox_selected.Checked Then
                ' The name has to be set before the id. Setting Tx_Customer.Text raises
                ' Tx_Customer_TextChanged, which empties tx_customer_id.
                Tx_Customer.Text = Form_buyer_list.tx_customerName.Text
                tx_customer_id.Text = Form_buyer_list.tx_customerCode.Text
                Form_buyer_list.CheckBox_selected.Checked = False
                Tx_MainWeight.Focus()
            End If

        End If
    End Sub


    ''' <summary>
    ''' Saves the receipt only if both weights, test number, day, month and year read as positive
    ''' numbers and the customer box is not empty.
    ''' </summary>
    Private Sub Bt_post_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_post.Click
        ' Each of these texts is read with Val for the comparison, so an empty field counts as
        ' zero.
        If Val(Tx_MainWeight.Text) > 0 And Val(Tx_SampleWeight.Text) > 0 And Tx_Customer.Text.Length > 0 And Val(Tx_pakatno.Text) > 0 And Val(Tx_Date_day.Text) > 0 And Val(Tx_Date_month.Text) > 0 And Val(Tx_Date_year.Text) > 0 Then
            ' A typed name that was never confirmed with Enter has no id yet. Calling the key
            ' handler with Enter resolves the name or creates the account. A name made only of
            ' spaces passes the Length check but takes the handler's blank branch, so the picker
            ' opens.
            If tx_customer_id.Text.Length = 0 Then
                Tx_Customer_KeyPress(Tx_Customer, New KeyPressEventArgs(Chr(13)))
            End If
            Dim date_int As Integer
            ' The date is stored as one integer built from two-digit year, month and day, e.g.
            ' "95", "07", "15" gives 950715. The receipt and the list split it back by taking two
            ' characters at a time, after putting back the leading zero that a year 00 to 09 loses.
            date_int = Val(Microsoft.VisualBasic.Strings.Right(Tx_Date_year.Text.PadLeft(2, "0"c), 2) & Tx_Date_month.Text.PadLeft(2, "0"c) & Tx_Date_day.Text.PadLeft(2, "0"c))

            ' Metal codes follow the button order: gold 1, silver 2, platinum-named 3, jewelry 4,
            ' unknown 5. The value stays 0 only if no button is checked.
            Dim metalType As Integer = 0
            If RB_Gold.Checked Then
                metalType = 1
            ElseIf RB_Silver.Checked Then
                metalType = 2
            ElseIf RB_Pelatinuim.Checked Then
                metalType = 3
            ElseIf RB_Jewelery.Checked Then
                metalType = 4
            ElseIf RB_Unkonwen.Checked Then
                metalType = 5

            End If
            If talvovio.Class_center.AddTestGold(Tx_ID.Text, Tx_pakatno.Text, 0, tx_customer_id.Text, Tx_MainWeight.Text, Tx_SampleWeight.Text, Now, date_int, metalType, Me.Tx_Time.Text) Then
                MessageBox.Show("ثبت شد")
                NewTest()
            End If
            ' The grid is refilled whether or not AddTestGold succeeded.
            Me.Gold_testsTableAdapter.Fill(Me.DataSet_Gold.Gold_tests)
        Else
            ' Only the two weights get a message and focus. When both are set but another field
            ' fails, nothing is shown.
            If Val(Tx_MainWeight.Text) = 0 Then
                MessageBox.Show("وزن نمونه اصلی را وارد کنید")
                Tx_MainWeight.Focus()
            ElseIf Val(Tx_SampleWeight.Text) = 0 Then
                MessageBox.Show("وزن نمونه را وارد کنید")
                Tx_SampleWeight.Focus()
            End If
        End If

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' RowIndex >= 0 skips clicks on the column header. Only the print column builds a receipt.
        If e.ColumnIndex = print_column.Index AndAlso e.RowIndex >= 0 Then
            ' The row's test ID goes to the print form before the report parameters are set.
            Form_print_pakat.TextBox1.Text = DataGridView1.Rows(e.RowIndex).Cells(Id_Column.Index).Value
            Dim CustomerName As String = talvovio.Class_center.IDtoaccName(DataGridView1.Rows(e.RowIndex).Cells(clientID_column.Index).Value)
            Dim Lname As String = talvovio.Class_center.Gold_LabName
            Dim LAddress As String = talvovio.Class_center.Gold_L_Address
            Dim LPhone As String = talvovio.Class_center.Gold_L_Phone1
            Dim Ltext1 As String = talvovio.Class_center.Gold_Text1
            ' PadLeft restores a leading zero that the integer lost. For example, 50715 (year 05)
            ' becomes "050715" and then 05/07/15.
            Dim FDate As String = DataGridView1.Rows(e.RowIndex).Cells(FDate_Column.Index).Value.ToString.Trim.PadLeft(6, "0"c)
            ' FDate holds six digits, e.g. 950715 prints as 95/07/15, unless the list tab already formatted it.
            If Not FDate.Contains("/") Then FDate = FDate.Substring(0, 2) & "/" & FDate.Substring(2, 2) & "/" & FDate.Substring(4, 2)
            Dim Weight As String = FormatNumber(DataGridView1.Rows(e.RowIndex).Cells(MainWeight_column.Index).Value)
            Dim SampleWeight As String = FormatNumber(DataGridView1.Rows(e.RowIndex).Cells(SampleWeight_column.Index).Value)
            Dim pakat_no As String = DataGridView1.Rows(e.RowIndex).Cells(Testno_Column.Index).Value.ToString
            Dim Manager As String = talvovio.Class_center.Gold_Manager
            Dim Footer As String = talvovio.Class_center.Gold_Footer

            ' Each parameter name must match a parameter declared in the print form's local
            ' report. The third argument marks the parameter as visible.
            Dim reportparameter1 As New Microsoft.Reporting.WinForms.ReportParameter("CustomerName_Parameter", CustomerName, True)
            Dim reportparameter2 As New Microsoft.Reporting.WinForms.ReportParameter("Lname_Parameter", Lname, True)
            Dim reportparameter3 As New Microsoft.Reporting.WinForms.ReportParameter("LAddress_Parameter", LAddress, True)
            Dim reportparameter4 As New Microsoft.Reporting.WinForms.ReportParameter("LPhone_Parameter", LPhone, True)
            Dim reportparameter5 As New Microsoft.Reporting.WinForms.ReportParameter("Ltext1_Parameter", Ltext1, True)
            Dim reportparameter6 As New Microsoft.Reporting.WinForms.ReportParameter("FDate_Parameter", FDate, True)
            Dim reportparameter7 As New Microsoft.Reporting.WinForms.ReportParameter("Weight_Parameter", Weight, True)
            Dim reportparameter8 As New Microsoft.Reporting.WinForms.ReportParameter("Sample_Parameter", SampleWeight, True)
            Dim reportparameter9 As New Microsoft.Reporting.WinForms.ReportParameter("Pakat_No_Parameter", pakat_no, True)
            Dim reportparameter10 As New Microsoft.Reporting.WinForms.ReportParameter("Footer_Parameter", Footer, True)
            Dim reportparameter11 As New Microsoft.Reporting.WinForms.ReportParameter("Manager_Parameter", Manager, True)

            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(reportparameter1)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(reportparameter2)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(reportparameter3)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(reportparameter4)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(reportparameter5)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(reportparameter6)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(reportparameter7)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(reportparameter8)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(reportparameter9)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(reportparameter10)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(reportparameter11)
            ' The print form's load handler is called directly once all eleven parameters are in
            ' place, so the parameters must be set before this call.
            Form_print_pakat.Form_print_pakat_Load(sender, e)

        End If


    End Sub



    ''' <summary>
    ''' Opens the laboratory profile dialog, whose values are read back through the Gold_ fields at
    ''' print time.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form_gold_labratory_profile.ShowDialog()
    End Sub


    Private Sub Tx_pakatno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx_pakatno.TextChanged

    End Sub

    Private Sub Bt_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_new.Click
        NewTest()
    End Sub

    ''' <summary>
    ''' Any edit to the name drops the resolved id, so a stale id can never be posted with a
    ''' different name.
    ''' </summary>
    Private Sub Tx_Customer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx_Customer.TextChanged
        tx_customer_id.Text = ""

    End Sub

    ''' <summary>
    ''' Shown runs after Load, so the grid and autocomplete list are already filled when the fields
    ''' are reset.
    ''' </summary>
    Private Sub Form_Test_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        NewTest()
    End Sub

    ''' <summary>
    ''' Runs on every tab selection and rewrites display cells from the stored ids for every row.
    ''' The "/" check keeps an already formatted date from being split again. After this pass the
    ''' print handler finds the slash and uses the date as it is.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(Me.ClientName_Column.Name).Value = talvovio.Class_center.IDtoaccName(DataGridView1.Rows(i).Cells(Me.clientID_column.Name).Value)
            Dim FDate As String = DataGridView1.Rows(i).Cells(Me.FDate_Column.Name).Value.ToString.Trim.PadLeft(6, "0"c)
            If Not FDate.Contains("/") Then
                FDate = FDate.Substring(0, 2) & "/" & FDate.Substring(2, 2) & "/" & FDate.Substring(4, 2)
                DataGridView1.Rows(i).Cells(Me.FDate_Column.Name).Value = FDate
            End If
            DataGridView1.Rows(i).Cells(Me.MetalName_Column.Name).Value = talvovio.Class_center.ID2MetalName(DataGridView1.Rows(i).Cells(Me.MetalType_Column.Name).Value)

        Next

    End Sub

    Private Sub TabControl1_RightToLeftLayoutChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.RightToLeftLayoutChanged

    End Sub

    ''' <summary>
    ''' A weight typed as ".5" becomes "0.5" and is then normalized through Val. Text that does not
    ''' start with a point is left untouched.
    ''' </summary>
    Private Sub Tx_MainWeight_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx_MainWeight.LostFocus
        If Tx_MainWeight.Text.Trim.StartsWith(".") Then
            Tx_MainWeight.Text = "0" & Tx_MainWeight.Text.Trim
            Tx_MainWeight.Text = Val(Tx_MainWeight.Text)
        End If
    End Sub

    Private Sub Tx_MainWeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx_MainWeight.TextChanged

    End Sub

    ''' <summary>
    ''' Same leading-point repair as Tx_MainWeight_LostFocus, applied to the sample weight.
    ''' </summary>
    Private Sub Tx_SampleWeight_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx_SampleWeight.LostFocus
        If Tx_SampleWeight.Text.Trim.StartsWith(".") Then
            Tx_SampleWeight.Text = "0" & Tx_SampleWeight.Text.Trim
            Tx_SampleWeight.Text = Val(Tx_SampleWeight.Text)
        End If
    End Sub

    Private Sub Tx_SampleWeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx_SampleWeight.TextChanged

    End Sub
End Class
