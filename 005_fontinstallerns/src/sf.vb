''' <summary>
''' Tells the user why the licence check refused: font_reader sets PictureBox1 to the reason's picture before ShowDialog.
''' </summary>
Public Class sf
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
