''' <summary>
''' Chooses how to print a list; the list's rows were written out before it opens.
''' </summary>
Public Class print_select
    ''' <summary>The Tag is "table@where@connection@title@...": the title shows on the form.</summary>
    Private Sub print_select_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim spec() As String = CStr(Me.Tag).Split("@"c)
        If spec.Length > 3 Then Label1.Text = spec(3).Trim
    End Sub
End Class
