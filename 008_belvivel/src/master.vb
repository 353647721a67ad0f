''' <summary>
''' Shared helpers for a settings file, a progress window, keyboard layout switching, and showing a
''' day's occasion and prayer times. Settings are kept in a random-access file beside the executable
''' and are read and written by slot through sett_reader2 and sett_writer2. Slot 2 holds the city
''' code. monasebat looks up the occasion and base times for a Persian month and day, then reads the
''' city code and fetches that city's minute offset. It shifts each time with oqat_shari_diff_calc,
''' which splits the time with oqat_shari_hour and oqat_shari_minutee and pads the parts with
''' zero_remover.
''' </summary>
Public Class master


    ''' <summary>
    ''' Reads settings slot l from record l*2 of a file with 300-byte records, so slot 2 comes from
    ''' record 4. On any error it shows a message box and returns an empty string. The file is
    ''' closed after the Try block, so this happens on both success and failure.
    ''' </summary>
    Function sett_reader2(ByVal l As Integer) As String

        Dim sett_file_content_larg As String = ""
        Dim host_name As String = ""
        Dim file_num As Integer
        Try
            file_num = FreeFile()

            Dim h As String = Application.StartupPath & "\" & soft_title & ".stt"

            FileOpen(file_num, h, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 300)

            FileGet(file_num, sett_file_content_larg, l * 2)
        Catch ex As Exception
            MsgBox(" " & "بروز خطا " & ex.ToString)
        End Try
        FileClose(file_num)
        Return sett_file_content_larg


    End Function
    ''' <summary>
    ''' Stores va in record l*2, the same record that sett_reader2 reads for slot l. A Nothing value
    ''' becomes an empty string. Values of 200 characters or more, and slots of 0 or below, are
    ''' silently skipped. The return value is always an empty string.
    ''' </summary>
    Function sett_writer2(ByVal l As Integer, ByVal va As String) As String
        Dim sett_file_content_larg As String = ""
        Dim host_name As String = ""
        Dim file_num As Integer
        Try
            file_num = FreeFile()

            Dim h As String = Application.StartupPath & "\" & soft_title & ".stt"

            FileOpen(file_num, h, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 300)
            If va = Nothing Then va = ""
            If va.Length < 200 Then
                If l > 0 Then FilePut(file_num, va, l * 2)

            End If
        Catch ex As Exception
            MsgBox(" " & "بروز خطا " & ex.ToString)
        End Try
        FileClose(file_num)
        Return sett_file_content_larg


    End Function


    ''' <summary>
    ''' Stage 1 shows a new progress form and pumps messages so it paints at once. Stage 2 closes
    ''' every open form named "progress", walking OpenForms backwards because closing a form removes
    ''' it from that collection. Other stages do nothing, and all errors are swallowed.
    ''' </summary>
    Function show_hide_progress(ByVal stage As Integer) As String
        Dim p As New belvivel.progress
        Try
            If stage = 1 Then
                p.Show()
                Application.DoEvents()
            End If
            If stage = 2 Then

                For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
                    Dim form__ As Form = Application.OpenForms(i)
                    If form__.Name = "progress" Then form__.Close()

                Next
            End If

        Catch ex As Exception

        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Joins the parts with no separator, so the caller must pass a path that already starts with
    ''' one.
    ''' </summary>
    Function pathh(ByVal a As String) As String
        Return My.Application.Info.DirectoryPath & a
    End Function
    ''' <summary>
    ''' Shows a generic error box first and then one with the detail text, and returns an empty
    ''' string.
    ''' </summary>
    Function msg(ByVal err As String) As String
        MsgBox("بروز خطا!لطفا مجدادا تلاش کنید", MsgBoxStyle.Critical, "اخطار")
        MsgBox(err, MsgBoxStyle.Critical, "اخطار")
        Return ""
    End Function


    ''' <summary>
    ''' "EN" and "FA" match the first letter of each installed layout's name, while the two numeric
    ''' codes match a layout handle exactly. The first match becomes the current input language. If
    ''' nothing matches, the input language stays unchanged and the handle of the last layout looped
    ''' over is returned.
    ''' </summary>
    Function lang_changer_selectable(ByVal lang As String) As Long
        Dim l As InputLanguage

        Try
            Dim c As InputLanguageCollection = InputLanguage.InstalledInputLanguages
            For Each l In c

                Dim lef As String = Left(l.LayoutName, 1)
                Select Case lang
                    Case "EN"
                        If lef = "E" Or lef = "e" Or lef = "u" Or lef = "U" Then
                            Application.CurrentInputLanguage = l
                            Exit For
                        End If
                        Exit Select

                    Case "FA"
                        If lef = "F" Or lef = "f" Or lef = "P" Or lef = "p" Then

                            Application.CurrentInputLanguage = l
                            Exit For
                        End If
                        Exit Select
                    Case "67699721"
                        If l.Handle.ToString = lang Then

                            Application.CurrentInputLanguage = l
                            Exit For
                        End If
                        Exit Select

                    Case "69796905"
                        If l.Handle.ToString = lang Then

                            Application.CurrentInputLanguage = l
                            Exit For
                        End If
                        Exit Select
                End Select

            Next
            FileClose(1)

        Catch ex As Exception

        End Try
        Return l.Handle.ToInt64
    End Function

    ''' <summary>
    ''' Uses the city code from settings slot 2 and falls back to the preset name if the lookup
    ''' fails.
    ''' </summary>
    Function city_name_local() As String

        Dim cit_table_adab_adapter As New belvivel.cyvoro1TableAdapters.c_DeferentOghatTableAdapter
        Dim city_name As String = "تهران"
        Try
            city_name = cit_table_adab_adapter.city_name(CInt(Val(public_objects.major.sett_reader2(2))))
        Catch ex As Exception

        End Try
        Return city_name
    End Function
    ''' <summary>
    ''' Takes the last two characters as minutes, so "5:30" gives 30.
    ''' </summary>
    Function oqat_shari_minutee(ByVal a As String) As Integer
        Dim hour As String = Right(a, 2)
        Dim minutee As Integer = CInt(Val(hour))
        Return minutee
    End Function
    ''' <summary>
    ''' A 4-character time such as "5:30" gives 5, and a 5-character one such as "12:45" gives 12.
    ''' Any other length gives 0.
    ''' </summary>
    Function oqat_shari_hour(ByVal a As String) As Integer
        Dim minutee As String
        Dim hourr1 As Integer

        Select Case a.Length
            Case 4
                minutee = Left(a, 1)
                hourr1 = CInt(Val(minutee))
            Case 5
                minutee = Left(a, 2)


                hourr1 = CInt(Val(minutee))
        End Select

        Return hourr1
    End Function
    ''' <summary>
    ''' Works in total minutes. For example, "4:50" with diff 15 gives 4*60+50+15 = 305, which
    ''' becomes 5 and 5, returned as "05:05".
    ''' </summary>
    Function oqat_shari_diff_calc(ByVal timee As String, ByVal diff As Integer) As String
        Dim dakhleminute As Integer = oqat_shari_minutee(timee)
        Dim daghighminute1 As Integer = oqat_shari_hour(timee)
        Dim daghighMint As Integer = (daghighminute1 * 60) + dakhleminute + diff

        Dim tim_daghigh As String = (daghighMint \ 60).ToString
        Dim tim_dakhle As String = (daghighMint Mod 60).ToString
        Dim final As String = zero_remover(CInt(Val(tim_daghigh))) & ":" & zero_remover(CInt(Val(tim_dakhle)))
        Return final
    End Function

    ''' <summary>
    ''' day_num -1 means today's Persian day of the month, but the month always comes from
    ''' month_num. Month 1 and day 1 make the occasion key "0101", which is padded. The prayer-time
    ''' query instead takes the unpadded day "1" and the month as an integer.
    ''' </summary>
    Function monasebat(ByVal day_num As Integer, ByVal month_num As Integer, ByVal monasebt As Control, ByVal sobh As Control, ByVal toloo As Control, ByVal zohr As Control, ByVal maqreb As Control) As String
        Dim persian_cal As New System.Globalization.PersianCalendar
        Dim num As Integer = month_num
        Dim city_code, diff As Integer
        Dim date_key As String = public_objects.major.zero_remover(num)
        If day_num = -1 Then
            num = persian_cal.GetDayOfMonth(Now.Date)
        Else
            num = day_num
        End If
        Dim day_str As String = public_objects.major.zero_remover(num)
        date_key &= day_str
        Dim taghvim_adapter As New belvivel.cyvoro1TableAdapters.TaghvimTableAdapter
        Dim taghvim_table As New velbenex.TaghvimDataTable
        taghvim_adapter.fillby_name_date(taghvim_table, date_key, "sh")
        If taghvim_table.Rows.Count > 0 Then
            ' Column 2 of the first matching row holds the occasion text shown. Extra rows are
            ' ignored.
            monasebt.Text = CStr(taghvim_table.Rows(0)(2))
        Else
            monasebt.Text = ""
        End If
        num = month_num
        date_key = num.ToString
        If day_num = -1 Then
            num = persian_cal.GetDayOfMonth(Now.Date)
        Else
            num = day_num
        End If
        day_str = num.ToString
        Dim azan_adapter As New belvivel.cyvoro1TableAdapters.AzanTableAdapter
        Dim azan_table As New velbenex.AzanDataTable
        azan_adapter.Fillby_m_d(azan_table, day_str, CInt(date_key))
        city_code = CInt(Val(public_objects.major.sett_reader2(2)))
        Dim diff_adapter As New belvivel.cyvoro1TableAdapters.c_DeferentOghatTableAdapter
        ' A city with no stored offset gives 0, so its times are shown unshifted.
        diff = diff_adapter.diffrent(city_code).GetValueOrDefault
        If azan_table.Rows.Count > 0 Then
            sobh.Text = oqat_shari_diff_calc(CStr(azan_table.Rows(0)(1)), diff)
            toloo.Text = oqat_shari_diff_calc(CStr(azan_table.Rows(0)(2)), diff)
            zohr.Text = oqat_shari_diff_calc(CStr(azan_table.Rows(0)(3)), diff)
            maqreb.Text = oqat_shari_diff_calc(CStr(azan_table.Rows(0)(4)), diff)
        Else
            sobh.Text = ""
            toloo.Text = ""
            zohr.Text = ""
            maqreb.Text = ""
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Pads 0 to 9 to two digits. Every other value, including negatives, is returned as plain
    ''' digits, so 12 gives "12" and -3 gives "-3".
    ''' </summary>
    Function zero_remover(ByVal i As Integer) As String
        Dim output As String = ""
        Select Case i
            Case 0
                output = "00"
            Case 1
                output = "01"
            Case 2
                output = "02"
            Case 3
                output = "03"
            Case 4
                output = "04"
            Case 5
                output = "05"
            Case 6
                output = "06"
            Case 7
                output = "07"
            Case 8
                output = "08"
            Case 9
                output = "09"
            Case Else
                output = CStr(i)

        End Select
        Return output
    End Function
End Class

''' <summary>
''' soft_title names the settings file, and major is the shared instance that monasebat and
''' city_name_local use for settings reads.
''' </summary>
Module public_objects
    Public soft_title As String = "sybevex"
    Public major As New master
    Public major_me As New master
End Module
