''' <summary>
''' Plays a help movie: the caller sets AxWindowsMediaPlayer1.URL, then ShowDialog.
''' </summary>
Public Class movie_show
End Class
