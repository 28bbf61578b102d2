Partial Class Form_qutation
    Inherits System.Windows.Forms.Form

End Class
