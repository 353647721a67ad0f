''' <summary>
''' The phone list: the c_Tel table of cyvoro2 in a grid.
''' </summary>
Public Class tell_list_form
    Private Sub tell_list_form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.C_TelTableAdapter.Fill(Me.Cyvoro2.c_Tel)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub
End Class
