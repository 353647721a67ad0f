''' <summary>
''' The reminder shown at start-up when alarms are on.
''' </summary>
Public Class alarm_shower
End Class
