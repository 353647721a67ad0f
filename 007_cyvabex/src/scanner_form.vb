''' <summary>
''' Scanning: Scan takes a page from the scanner and writes it where scaner_pic_loader reads it,
''' data\temp\scaner_temp.jpg, and the dialog ends with OK; Close ends with Cancel and adds nothing.
''' </summary>
Public Class scanner_form
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            ' libgdiplus does not see backslash paths, so the page is written under the full path.
            Using page As Bitmap = Scanner.ScannerDevice.Acquire()
                page.Save(IO.Path.GetFullPath(major.pathh("\data\temp\scaner_temp.jpg")), Imaging.ImageFormat.Jpeg)
            End Using
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub
End Class
