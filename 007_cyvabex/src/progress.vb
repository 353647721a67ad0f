''' <summary>
''' Form whose load handler runs Application.DoEvents once to process pending window messages.
''' </summary>
Public Class progress

    Private Sub progress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Application.DoEvents()
    End Sub
End Class
