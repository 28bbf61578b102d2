Partial Class Form_purchase_new01
    Inherits System.Windows.Forms.Form

End Class
