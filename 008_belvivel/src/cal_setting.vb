''' <summary>
''' Keeps three stored settings (indexes 2, 3 and 4) in step with ComboBox2, CheckBox1 and ComboBox1
''' through major.sett_reader2 and major.sett_writer2, and previews the sound file picked in
''' ComboBox1 in the embedded media player. Load fills the c_DeferentOghat table, then restores the
''' controls while can_save is False, so change handlers fired by that restore write nothing back.
''' During the restore playy is also False, so the preview URL is set without calling play. Once
''' both flags are True, each user change is written at once and, while CheckBox1 is checked,
''' reloads and plays the preview.
''' </summary>
Public Class cal_setting
    Dim playy As Boolean = False
    Dim can_save As Boolean = True

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        Try
            If can_save = True Then
                If CheckBox1.Checked = True Then
                    major.sett_writer2(3, "1")
                    Panel1.Enabled = True
                    ' Changing the index here also raises ComboBox1_SelectedIndexChanged, which
                    ' writes 0 to slot 4 and previews; the direct call below still runs when the
                    ' index was already 0 and no event fires.
                    ComboBox1.SelectedIndex = 0
                    Button1_Click()
                End If
                If CheckBox1.Checked = False Then
                    major.sett_writer2(3, "0")
                    Panel1.Enabled = False
                    ' Clearing the selection makes the ComboBox1 handler store "-1" in slot 4,
                    ' which Load later restores as no selection.
                    ComboBox1.SelectedIndex = -1

                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            If can_save = True Then
                Dim x As Integer = Val(ComboBox1.SelectedIndex)

                major.sett_writer2(4, x.ToString)

                If CheckBox1.Checked = True Then
                    Button1_Click()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cal_setting_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            AxWindowsMediaPlayer1.Ctlcontrols.stop()
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cal_setting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        playy = False
        can_save = False
        Me.C_DeferentOghatTableAdapter.Fill(Me.Velbenex.c_DeferentOghat)
        Dim x As Integer
        Dim ritem As Integer

        Try
            x = Val(major.sett_reader2(2))
            ' A stored 0, or text Val cannot parse, falls back to the value 11.
            If x = 0 Then
                ComboBox2.SelectedValue = 11
            Else
                ComboBox2.SelectedValue = x
            End If
        Catch ex As Exception

        End Try

        Try
            Dim azan_status As Double = Val(major.sett_reader2(3))
            If azan_status = 0 Then
                CheckBox1.Checked = False
                Panel1.Enabled = False
            ElseIf azan_status = 1 Then
                CheckBox1.Checked = True
                Panel1.Enabled = True
            End If

            ritem = Val(major.sett_reader2(4))

            ComboBox1.SelectedIndex = ritem
        Catch ex As Exception

        End Try

        playy = True
        can_save = True
    End Sub

    Private Sub Button1_Click()
        ' The file number is the index plus one: index 0 gives "\data\sound\azan\1.wma".
        Dim y As String = "\data\sound\azan\" & (ComboBox1.SelectedIndex + 1).ToString & ".wma"
        Dim pl As String = major.pathh(y)
        AxWindowsMediaPlayer1.URL = pl
        AxWindowsMediaPlayer1.Show()

        If playy = True Then
            AxWindowsMediaPlayer1.Ctlcontrols.play()
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        Try
            If can_save = True Then
                major.sett_writer2(2, ComboBox2.SelectedValue.ToString)
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
