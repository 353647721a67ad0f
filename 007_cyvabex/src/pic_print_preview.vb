''' <summary>
''' The print preview of an attachment: the report the image is placed on, in its viewer.
''' </summary>
Public Class pic_print_preview
End Class
