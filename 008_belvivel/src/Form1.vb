''' <summary>
''' Main window whose buttons open the qoran_form and doas windows, show tell_list_form, or fill
''' Label1 to Label5 with the occasion and four adjusted prayer times for Persian month 1, day 1.
''' </summary>
Public Class Form1
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim q = New qoran_form
        q.Show()

    End Sub

    ''' <summary>
    ''' Each click creates and shows a separate doas window, unlike Button5, which shows the single
    ''' default instance of tell_list_form.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim do1 = New doas
        do1.Show()
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim majore = New master
        majore.monasebat(1, 1, Label1, Label2, Label3, Label4, Label5)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        tell_list_form.Show()
    End Sub
End Class
