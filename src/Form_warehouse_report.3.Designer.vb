Partial Class Form_warehouse_report
    Inherits System.Windows.Forms.Form

End Class
