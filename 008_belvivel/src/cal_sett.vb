''' <summary>
''' Shows the system date and time (the sidebar's "set system clock and date"). It does not change the machine's clock.
''' </summary>
Public Class cal_sett
    Private Sub cal_sett_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        show_now()
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        show_now()
    End Sub

    ''' <summary>The system's Persian date, its Christian date and its time.</summary>
    Sub show_now()
        Dim pc As New System.Globalization.PersianCalendar
        Dim n As Date = Now
        Label1.Text = pc.GetYear(n).ToString & "/" & major.zero_remover(pc.GetMonth(n)) & "/" & major.zero_remover(pc.GetDayOfMonth(n))
        Label2.Text = n.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture)
        Label3.Text = n.ToString("HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
    End Sub
End Class
