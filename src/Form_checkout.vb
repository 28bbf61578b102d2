''' <summary>
''' Declares Form_checkout with an empty body, so this declaration adds no members or behavior.
''' </summary>
Public Class Form_checkout

End Class
