Partial Class Form_salesRetrun
    Inherits System.Windows.Forms.Form

End Class
