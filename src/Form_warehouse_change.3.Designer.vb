Partial Class Form_warehouse_change
    Inherits System.Windows.Forms.Form

End Class
