''' <summary>
''' Shown by the sales, quotation and purchase forms when the trial limit is reached. It only says
''' so; the check itself stays in those forms.
''' </summary>
Public Class Form_buy

End Class
