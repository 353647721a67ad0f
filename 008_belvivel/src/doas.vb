''' <summary>
''' Plays the sound file matching the chosen ListBox1 entry, shows that entry's text in
''' selected_doa, and wraps the load in major.show_hide_progress(1) and (2).
''' </summary>
Public Class doas
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

        selected_doa.Text = ListBox1.Text
        major.show_hide_progress(1)
        Try
            ' Index is used unshifted, so the first entry plays 0.wma.
            Dim doa_path As String = "\data\sound\doas\" & (Me.ListBox1.SelectedIndex).ToString & ".wma"
            Dim path As String = major.pathh(doa_path)

            AxWindowsMediaPlayer1.URL = path
            AxWindowsMediaPlayer1.Ctlcontrols.play()
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        major.show_hide_progress(2)

    End Sub
End Class
