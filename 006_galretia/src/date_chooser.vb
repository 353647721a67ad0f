''' <summary>
''' A dialog to pick a date in the suite's yyyy/mm/dd form.
''' </summary>
Public Class date_chooser
End Class
