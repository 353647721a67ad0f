Imports TTSObj

''' <summary>
''' The dictionaries' shared helpers: the speech engine, the settings file and its session slots, the progress window
''' and the input language. The settings live in the suite's settings file (olampus.stt beside the program), whose
''' slots 2, 3 and 4 hold the logged-in user's name, code and date; slot l is record l*2 of 300 bytes.
''' </summary>
Module master
    Public tts As New TTSEngine
    Private Const soft_title As String = "olampus"

    Function sett_reader2(ByVal l As Integer) As String
        Dim value As String = ""
        Dim file_num As Integer = FreeFile()
        Try
            FileOpen(file_num, Application.StartupPath & "\" & soft_title & ".stt", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 300)
            FileGet(file_num, value, l * 2)
        Catch ex As Exception
            MsgBox(" " & "بروز خطا " & ex.ToString)
        End Try
        FileClose(file_num)
        Return value
    End Function

    ''' <summary>Writes only when va is under 200 characters and l is above zero.</summary>
    Function sett_writer2(ByVal l As Integer, ByVal va As String) As String
        Dim file_num As Integer = FreeFile()
        Try
            FileOpen(file_num, Application.StartupPath & "\" & soft_title & ".stt", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 300)
            If va Is Nothing Then va = ""
            If va.Length < 200 And l > 0 Then FilePut(file_num, va, l * 2)
        Catch ex As Exception
            MsgBox(" " & "بروز خطا " & ex.ToString)
        End Try
        FileClose(file_num)
        Return ""
    End Function

    Function current_user_read() As String
        Return sett_reader2(2)
    End Function

    Function current_user_code_read() As String
        Return sett_reader2(3)
    End Function

    Function current_date_read() As String
        Return sett_reader2(4)
    End Function

    ''' <summary>Stage 1 shows a new progress window; stage 2 closes the open ones.</summary>
    Function show_hide_progress(ByVal stage As Integer) As String
        Try
            If stage = 1 Then
                Dim p As New progress
                p.Show()
                Application.DoEvents()
            End If
            If stage = 2 Then
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                    If f.Name = "progress" Then f.Close()
                Next
            End If
        Catch ex As Exception
        End Try
        Return Nothing
    End Function

    ''' <summary>"EN" picks the first input layout whose name starts with E or U, "FA" the first with F or P.</summary>
    Function lang_changer_selectable(ByVal lang As String) As Long
        Dim handle As Long = 0
        Try
            For Each l As InputLanguage In InputLanguage.InstalledInputLanguages
                handle = l.Handle.ToInt64
                Dim lef As String = Left(l.LayoutName, 1).ToUpperInvariant
                If (lang = "EN" And (lef = "E" Or lef = "U")) Or (lang = "FA" And (lef = "F" Or lef = "P")) Then
                    Application.CurrentInputLanguage = l
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try
        Return handle
    End Function

    ''' <summary>Speaks text with the rate, pitch and voice saved in the speech settings (slots 21, 22, 23).</summary>
    Sub voice_sett_reader(ByVal engine As TTSEngine, ByVal text As String)
        Try
            engine.Rate = CInt(Val(sett_reader2(21)))
            engine.Pitch = CInt(Val(sett_reader2(22)))
            If sett_reader2(23) <> "" Then engine.SetVoiceByName(sett_reader2(23))
            engine.Speak(text, CType(1, TTSFLAG))
        Catch ex As Exception
        End Try
    End Sub
End Module
