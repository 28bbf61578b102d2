''' <summary>The vendors' entry of the client list: Form_buyer_list under its own name and title.</summary>
Public Class Form_supplier_list2
    Inherits Form_buyer_list

    Public Sub New()
        MyBase.New()
        Me.Name = "Form_supplier_list2"
        Me.Text = "Vendors / Suppliers"
    End Sub
End Class
