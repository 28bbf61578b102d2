''' <summary>
''' An empty form class: this declaration adds no fields, handlers or methods.
''' </summary>
Public Class form_invoice_a5

End Class
