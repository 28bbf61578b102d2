Partial Class Form_sales
    Inherits System.Windows.Forms.Form

End Class
