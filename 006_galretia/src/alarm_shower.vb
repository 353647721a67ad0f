''' <summary>
''' The reminder shown at start-up when alarms are on: the appointments registered for today for the
''' logged-in user, filled as the appointment book fills its today list.
''' </summary>
Public Class alarm_shower
    Private Sub alarm_shower_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            major.user_info4(Operator_name, Operator_num, Label1, Label2)
            Alarm_bookTableAdapter.FillBy_load(Cyvoro.alarm_book, Label1.Text, CInt(Val(Operator_num.Text)))
        Catch ex As Exception

        End Try
    End Sub
End Class
