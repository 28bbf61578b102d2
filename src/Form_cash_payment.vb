''' <summary>
''' Cash payment voucher. Form_cash_receipt and Form_paidCharges inherit it and set in their
''' constructors the voucher type, reference prefix, name and which line is debited.
''' </summary>
Public Class Form_cash_payment
    Protected VoucherType As Integer = Class_vouchers.VoucherType_Cash_payment
    Protected RefPrefix As String = "CP-"
    Protected VoucherName As String = "Cash Payment"
    ''' <summary>True where the cash or bank account is debited (a receipt), else the other account.</summary>
    Protected CashDebited As Boolean = False

    Private Sub Form_cash_payment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Bt_new_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Starts a voucher dated today in the base currency (the first currency when the base one is
    ''' not in the list). The number shown is the next voucher number; saving takes it anew.
    ''' </summary>
    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        tx_voucherNo.Text = Class_center.LastIDforJournalEntry()
        Tx_RefID.Text = RefPrefix & tx_voucherNo.Text
        DateTimePicker1.Value = Today
        Dim listofCurrencies_ As List(Of String) = Class_center.listofCurrencies()
        Dim sym As String = Class_center.BaseCurrencySymbol()
        Dim indx As Integer = 0
        ComboBox1.Items.Clear()
        For i As Integer = 0 To listofCurrencies_.Count - 1
            ComboBox1.Items.Add(listofCurrencies_(i))
            If listofCurrencies_(i) = sym Then indx = i
        Next
        If ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = indx
        tx_accountID.Text = 0
        Tx_accountName.Text = ""
        Tx_CashAccountName.Text = Class_center.IDtoaccName(Val(tx_CashID.Text))
        Tx_amount.Text = 0
        tx_comments.Text = ""
        tx_accountID.Focus()
    End Sub

    Private Sub tx_accountID_Leave(sender As Object, e As EventArgs) Handles tx_accountID.Leave
        Tx_accountName.Text = Class_center.IDtoaccName(Val(tx_accountID.Text))
    End Sub

    Private Sub tx_CashID_Leave(sender As Object, e As EventArgs) Handles tx_CashID.Leave
        Tx_CashAccountName.Text = Class_center.IDtoaccName(Val(tx_CashID.Text))
    End Sub

    Private Sub Button_account_Click(sender As Object, e As EventArgs) Handles Button_account.Click
        Form_list_accounts.ShowDialog()
        If Form_list_accounts.CheckBox_selected.Checked Then
            tx_accountID.Text = Form_list_accounts.TextBox_accountID.Text
            Tx_accountName.Text = Form_list_accounts.TextBox_AccountName.Text
        End If
    End Sub

    Private Sub Button_cash_Click(sender As Object, e As EventArgs) Handles Button_cash.Click
        Form_list_accounts_Assets.ShowDialog()
        If Form_list_accounts_Assets.CheckBox_selected.Checked Then
            tx_CashID.Text = Form_list_accounts_Assets.TextBox_accountID.Text
            Tx_CashAccountName.Text = Form_list_accounts_Assets.TextBox_AccountName.Text
        End If
    End Sub

    ''' <summary>
    ''' Posts the voucher: a header of type VoucherType, its number in the header's field for that type, and two lines,
    ''' the one debited first (the cash or bank account where CashDebited, else the other account) and the other credited. The
    ''' statement of account shows it under both accounts.
    ''' </summary>
    Private Sub BT_post_Click(sender As Object, e As EventArgs) Handles BT_post.Click
        If Not IsNumeric(Tx_amount.Text) OrElse CDec(Tx_amount.Text) <= 0 Then
            MsgBox("Amount is needed !")
            Exit Sub
        End If
        Tx_accountName.Text = Class_center.IDtoaccName(Val(tx_accountID.Text))
        Tx_CashAccountName.Text = Class_center.IDtoaccName(Val(tx_CashID.Text))
        If Tx_accountName.Text.Length = 0 Or Tx_CashAccountName.Text.Length = 0 Then
            MsgBox("Please select both accounts")
            Exit Sub
        End If

        Dim voucherid As Integer = Class_center.LastIDforJournalEntry()
        tx_voucherNo.Text = voucherid
        Tx_RefID.Text = RefPrefix & voucherid.ToString
        Dim amount As Decimal = CDec(Tx_amount.Text)
        Dim accountID As Integer = CInt(tx_accountID.Text)
        Dim cashID As Integer = CInt(tx_CashID.Text)
        Dim curr_id As Integer = Class_center.CurrencySymbol2id(ComboBox1.Text)
        Dim userid As Integer = Class_users.Talvovio_userid

        Dim debitID As Integer = accountID, debitName As String = Tx_accountName.Text
        Dim creditID As Integer = cashID, creditName As String = Tx_CashAccountName.Text
        If CashDebited Then
            debitID = cashID : debitName = Tx_CashAccountName.Text
            creditID = accountID : creditName = Tx_accountName.Text
        End If
        Dim crID As Integer = If(VoucherType = Class_vouchers.VoucherType_Cash_Receive, voucherid, 0)
        Dim cpID As Integer = If(VoucherType = Class_vouchers.VoucherType_Cash_payment, voucherid, 0)
        Dim exID As Integer = If(VoucherType = Class_vouchers.VoucherType_expense_payment, voucherid, 0)

        If Class_vouchers.insertvouchersHeader(voucherid, voucherid, Tx_RefID.Text, False, DateTimePicker1.Value, Now, userid, tx_comments.Text, _
                                               VoucherType, 0, curr_id, 1, "", crID, 0, 0, cpID, 0, exID, 0, 0, 0) Then
            ' The first line is the one debited.
            Class_vouchers.insertvouchersdetails(voucherid, 1, debitID, debitName, Tx_RefID.Text, amount, 0, 0, curr_id, 1, ComboBox1.Text, voucherid, DateTimePicker1.Value, userid, creditName, VoucherType, amount, 0)
            Class_vouchers.insertvouchersdetails(voucherid, 2, creditID, creditName, Tx_RefID.Text, 0, amount, 0, curr_id, 1, ComboBox1.Text, voucherid, DateTimePicker1.Value, userid, debitName, VoucherType, 0, amount)
            MsgBox(VoucherName & " " & Tx_RefID.Text & " has been saved")
            Bt_new_Click(sender, e)
        Else
            MsgBox(VoucherName & " has not been saved !")
        End If
    End Sub
End Class
