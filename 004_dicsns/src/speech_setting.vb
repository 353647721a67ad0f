' Lets the user choose a speech voice, rate and pitch, hear a sample and save the choices. On
' load, the voice list is filled from the shared master.tts engine. Saved values are then restored
' from settings slots 21 to 23. Saving writes those same three slots, so the slot numbers must
' match in voice_sett_reader and f5Button2_Click.
Imports TTSObj
Public Class speech_setting
#Region "Button click voice"
    Private Sub f2Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try

            ' Copies the current controls to the engine before speaking, so the sample uses
            ' settings that are not yet saved.
            master.tts.Rate = CInt(Val(speed_TrackBar1.Value))
            master.tts.Pitch = CInt(Val(pitchTrackBar2.Value))
            master.tts.SetVoiceByName(voice_ComboBox1.Text)
            master.tts.Speak(TextBox1.Text, CType(1, TTSFLAG))


        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
#End Region


#Region "keydow on form"
    Private Sub speech_setting_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape : Me.Close()
            ' The keys reuse the button handlers, which ignore their arguments.
            Case Keys.F2 : f2Button1_Click(sender, e)
            Case Keys.F5 : f5Button2_Click(sender, e)
        End Select
    End Sub
#End Region

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            If master.tts.VoiceCount = 0 Then
                MsgBox("کاربر گرامی: نرم افزار تبدیل متن به گفتار در رایانه شما نصب نشده است. میتوانید آنرا از سی دی برنامه نصب نمایید", MsgBoxStyle.Information, "")
                ' Exit Sub leaves the whole handler, so saved settings are not restored when no
                ' voice exists.
                Exit Sub
            End If

            For i As Integer = 0 To master.tts.VoiceCount - 1

                voice_ComboBox1.Items.Add(master.tts.GetVoiceName(i))

            Next
            voice_ComboBox1.SelectedIndex = 0

        Catch ex As Exception

        End Try

        Try
            voice_sett_reader()
        Catch ex As Exception

        End Try

    End Sub


    Public Sub voice_sett_reader()
        Try

            ' Val turns non-numeric text into 0. An out-of-range value makes the assignment throw,
            ' which skips the lines after it.
            speed_TrackBar1.Value = CInt(Val(master.sett_reader2(21)))
            pitchTrackBar2.Value = CInt(Val(master.sett_reader2(22)))
            voice_ComboBox1.Text = master.sett_reader2(23)


        Catch ex As Exception

        End Try
    End Sub


    Private Sub f5Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try

            master.sett_writer2(21, speed_TrackBar1.Value.ToString)
            master.sett_writer2(22, pitchTrackBar2.Value.ToString)
            master.sett_writer2(23, voice_ComboBox1.Text)

            MsgBox("تنظیمات با موفقیت ذخیره شد", MsgBoxStyle.Information, "")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

End Class
