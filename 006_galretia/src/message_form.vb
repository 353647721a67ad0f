''' <summary>
''' A message window of the suite.
''' </summary>
Public Class message_form
End Class
