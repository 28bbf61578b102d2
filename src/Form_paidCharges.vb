''' <summary>Expense voucher: the cash payment form with the expense account debited and the cash or bank account credited.</summary>
Public Class Form_paidCharges
    Inherits Form_cash_payment

    Public Sub New()
        MyBase.New()
        VoucherType = Class_vouchers.VoucherType_expense_payment
        RefPrefix = "EX-"
        VoucherName = "Expense Entry"
        Me.Name = "Form_paidCharges"
        Me.Text = VoucherName
        Me.GroupBox1.Text = VoucherName
        Me.Label_account.Text = "Expense Account:"
    End Sub
End Class
