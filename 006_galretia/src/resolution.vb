''' <summary>
''' Tells the user the screen resolution does not suit the program.
''' </summary>
Public Class resolution
End Class
