''' <summary>
''' Form whose load handler processes pending window messages before it is shown.
''' </summary>
Public Class progress

    Private Sub progress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Application.DoEvents()

    End Sub

End Class
