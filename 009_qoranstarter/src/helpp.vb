''' <summary>
''' Tells the user that the sidebar went to the tray and how to bring it back.
''' </summary>
Public Class helpp
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
