''' <summary>Cash receipt voucher: the cash payment form with the cash or bank account debited and the payer credited.</summary>
Public Class Form_cash_receipt
    Inherits Form_cash_payment

    Public Sub New()
        MyBase.New()
        VoucherType = Class_vouchers.VoucherType_Cash_Receive
        RefPrefix = "CR-"
        VoucherName = "Cash Receipt"
        CashDebited = True
        Me.Name = "Form_cash_receipt"
        Me.Text = VoucherName
        Me.GroupBox1.Text = VoucherName
        Me.Label_account.Text = "Received From:"
    End Sub
End Class
