''' <summary>A small message window; Class_center.showpayam fills and shows it.</summary>
Public Class form_Payam

End Class
