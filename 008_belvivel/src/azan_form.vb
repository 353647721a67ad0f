''' <summary>
''' The azan window that the sidebar shows at each prayer time.
''' </summary>
Public Class azan_form
    ''' <summary>Each time the sidebar shows it, the azan voice chosen in cal_setting (slot 4) plays.</summary>
    Private Sub azan_form_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            AxWindowsMediaPlayer1.URL = major.pathh("\data\sound\azan\" & (Val(major.sett_reader2(4)) + 1).ToString & ".wma")
        Else
            AxWindowsMediaPlayer1.Ctlcontrols.stop()
        End If
    End Sub

    ''' <summary>The sidebar keeps one azan window for every prayer time, so closing it only hides it.</summary>
    Private Sub azan_form_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub
End Class
