''' <summary>
''' Tells the user that the data went to the chosen path (shown after an export).
''' </summary>
Public Class save_dialoge
End Class
