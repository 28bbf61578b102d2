''' <summary>Form_list_accounts listing the cash and bank (assets) accounts only.</summary>
Public Class Form_list_accounts_Assets
    Inherits Form_list_accounts

    Public Sub New()
        MyBase.New()
        Me.Name = "Form_list_accounts_Assets"
        Me.Text = "Select Cash or Bank Account"
    End Sub

    Protected Overrides Sub fillAccounts()
        Me.AccountsTableAdapter.FillByAssetsAccounts(Me.DataSet_accounts.accounts)
    End Sub
End Class
