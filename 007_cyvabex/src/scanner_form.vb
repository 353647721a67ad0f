''' <summary>
''' Scanning: there is no scanner here, so the dialog says so and ends with Cancel, as a cancelled scan does.
''' </summary>
Public Class scanner_form
End Class
