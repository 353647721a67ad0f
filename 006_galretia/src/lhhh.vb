''' <summary>
''' The help of the computer-code form (pc).
''' </summary>
Public Class lhhh
End Class
