''' <summary>
''' The activation step that follows the computer-code form (pc).
''' </summary>
Public Class lt
End Class
