''' <summary>
''' The sending progress of the SMS queue; its tray icon's text tells the share already sent.
''' </summary>
Public Class progress_sms
End Class
