Partial Public Class master

    ''' <summary>
    ''' Maps the edition name stored in setting 93 to a rank from 1 to 10, which is the table in
    ''' pro_yr read backwards. Any name outside the table falls back to rank 1.
    ''' version_permission_enabler and fghytyg compare against this rank.
    ''' </summary>
    Function soft_version_permission() As Integer
        Dim soft_name_to_ver As String = major.sett_reader2_all(93, "olampus")
        Select Case soft_name_to_ver
            Case "olampus"
                Return 1
            Case "olampus_color"
                Return 2
            Case "olampus_font"
                Return 3
            Case "olampus_forcolor"
                Return 4
            Case "olampus_desktop"
                Return 5
            Case "olampus_folder"
                Return 6
            Case "olampus_site"
                Return 7
            Case "olampus_titr"
                Return 8
            Case "olampus_pnu"
                Return 9
            Case "olampus_dpi"
                Return 10
            Case Else
                Return 1
        End Select
    End Function


    ''' <summary>
    ''' Turns vvb into a numeric string. It cuts vvb from index 2 to a length set by the gap between
    ''' settings 57 and 58, removes one character, and returns the leading number of what is left.
    ''' </summary>
    Function pro_yr_me(ByVal vvb As String, ByVal s_ttpp As Integer) As String
        Dim safhse_key As String = dfssbdfdf
        Dim pass As String
        Dim r As Double

        Dim j As Long
        Dim BadY As Long
        Dim GoodY As Long
        Dim pass_old As String

        'firta
        Dim firta_start As Integer = 2
        ' Needs vvb to be at least 5 characters long. This Substring and the Long conversion below
        ' sit outside the Try, so a short vvb or a non-numeric middle part throws to the caller.
        ' Example: "ab12345678" gives "12345".
        Dim first_old As String = vvb.Substring(firta_start, vvb.Length - 5)
        Dim num As Long = first_old


        ' Each setting is read with the member key dfssbdfdf, stripped of the text "false" and cut
        ' to its leading number by Val, so a missing or non-numeric value becomes 0.
        Dim saljari As Long = Val(major.dt_compute_to_string(major.sett_reader2_all(57, safhse_key)).Replace("false", ""))
        Dim saljarr As Long = Val(major.dt_compute_to_string(major.sett_reader2_all(58, safhse_key)).Replace("false", ""))
        Dim base_num As Long = Val(major.dt_compute_to_string(major.sett_reader2_all(96, safhse_key)))
        ' d, the difference of settings 57 and 58, fixes both the kept length (L - d + 1
        ' characters from index 2) and the removal point (index d - 2).
        Dim new_secend_start As Long = Val(saljari) - saljarr
        Dim new_first_last As Long = new_secend_start
        ' Works only when d is from 3 to L + 1; otherwise Substring throws here, outside the Try.
        ' With L = 10 and d = 5 it keeps 6 characters, "123456".
        Dim just_firt_vvb As String = vvb.Substring(firta_start, vvb.Length - new_first_last + 1)
        Dim vvb_old As String = just_firt_vvb
        Try
            j = 0
            ' A zero in any input gives pass_old a random value from 250 up to 10250. The
            ' assignment after the Try replaces it, so the returned value is always built from
            ' vvb_old.
            If new_first_last = 0 Or num = 0 Or saljari = 0 Or saljarr = 0 Or base_num = 0 Then
                r = Rnd() * 10000 + 250
                pass_old = r.ToString
            End If
            ' j starts at 0 and doubling keeps it 0, so every one of the 22 passes removes the
            ' single character at index d - 2 from the same source and stores the same string.
            ' With the example, "123456" becomes "12356".
            For i = 0 To 21
                vvb_old = just_firt_vvb.Remove(new_first_last - 2, 1 + j)
                j = j * 2
            Next
        Catch ex As Exception
            major.msg(ex.Message)
        End Try
        ' Val reads only the leading number, so a string left with non-digits at the front yields
        ' "0"; the example returns "12356". If Remove threw, vvb_old still holds the uncut
        ' just_firt_vvb.
        pass_old = Val(vvb_old).ToString
        Return pass_old
    End Function

    ''' <summary>
    ''' True when the installed edition rank is at least base_version. With "olampus_font" (rank 3),
    ''' base 2 passes and base 5 fails.
    ''' </summary>
    Function version_permission_enabler(ByVal base_version As Integer) As Boolean
        If Me.soft_version_permission() >= base_version Then Return True
        Return False
    End Function

    ''' <summary>
    ''' Checks that the last character of yg equals the installed edition rank.
    ''' </summary>
    Function fghytyg(ByVal yg As String) As Boolean

        Dim gvv As Integer
        Try
            ' Only one character is read, so the value is 0 to 9 and rank 10 can never match. An
            ' empty yg makes Substring throw, and the Catch returns False.
            gvv = Val(yg.Substring(yg.Length - 1, 1))
            If gvv = Me.soft_version_permission Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Builds a number from vvb and member values: the settings difference d times dszxsfdfd, minus
    ''' the leading number of vvb (without its last character) divided by sdfrte.
    ''' </summary>
    Function pro_yr_vds(ByVal vvb As String, ByVal s_ttpp As Integer) As String
        Dim safhse_key As String = dfssbdfdf
        ' sdfrte is a member, not a local, so setting it here also changes what main_load_sidebar
        ' later copies into sdfrteff.
        sdfrte = 214
        Dim pass As String
        Dim r As Double

        Dim GoodY As Long

        'firta
        Dim firta_start As Integer = 2
        ' num is only checked for zero, but a vvb under 5 characters or with a non-numeric middle
        ' throws here, outside the Try.
        Dim num As Long = vvb.Substring(firta_start, vvb.Length - 5)


        Dim saljari As Long = Val(major.dt_compute_to_string(major.sett_reader2_all(57, safhse_key)).Replace("false", ""))
        Dim saljarr As Long = Val(major.dt_compute_to_string(major.sett_reader2_all(58, safhse_key)).Replace("false", ""))
        Dim base_num As Long = Val(major.dt_compute_to_string(major.sett_reader2_all(96, safhse_key)))

        Dim new_secend_start As Long = Val(saljari) - saljarr
        Dim new_first_last As Long = new_secend_start
        ' Unlike pro_yr_me, this keeps the whole of vvb except its last character.
        Dim just_firt_vvb As String = vvb.Substring(0, vvb.Length - 1)
        ju()
        Dim vvb_old As String = just_firt_vvb
        Dim BadY As Long

        Dim pass_old As String

        Try
            GoodY = 0
            If new_secend_start = 0 Or num = 0 Or saljari = 0 Or saljarr = 0 Or base_num = 0 Then
                r = Rnd() * 10000 + 250
                pass_old = r.ToString
            End If
            ' GoodY stays 0, so Remove always cuts one character at index d - 2, and its result is
            ' not read afterwards. If Remove throws on the first pass, BadY keeps its default of
            ' 0.
            For i = 0 To 21
                vvb_old = just_firt_vvb.Remove(new_first_last - 2, 1 + GoodY)
                GoodY = GoodY * 2
                ' Integer division by 214: for just_firt_vvb "991234567" this gives 4631937
                ' (remainder 49). The same value is recomputed on every pass.
                BadY = CLng(Val(just_firt_vvb)) \ sdfrte
            Next
        Catch ex As Exception
            major.msg(ex.Message)
        End Try
        ' A zero input only changes pass_old before this overwrite, so the result is always d
        ' times dszxsfdfd minus BadY.
        pass_old = ((new_secend_start * dszxsfdfd) - BadY).ToString
        Return pass_old
    End Function

    ''' <summary>
    ''' Computes the expected key for identification number i under edition s_ttpp from four
    ''' per-edition settings. pro_yr_rev compares this key with the lock number.
    ''' </summary>
    Function pro_yr(ByVal i As Integer, ByVal s_ttpp As Integer) As String
        Dim key As Long
        Dim billing_soft_name As String
        ' Any s_ttpp outside 1 to 10 uses the base edition name.
        Select Case s_ttpp
            Case 1
                billing_soft_name = "olampus"
            Case 2
                billing_soft_name = "olampus_color"
            Case 3
                billing_soft_name = "olampus_font"
            Case 4
                billing_soft_name = "olampus_forcolor"
            Case 5
                billing_soft_name = "olampus_desktop"
            Case 6
                billing_soft_name = "olampus_folder"
            Case 7
                billing_soft_name = "olampus_site"
            Case 8
                billing_soft_name = "olampus_titr"
            Case 9
                billing_soft_name = "olampus_pnu"
            Case 10
                billing_soft_name = "olampus_dpi"
            Case Else
                billing_soft_name = "olampus"
        End Select

        Dim r As Double
        ' Setting 16 has the text "true" stripped and the others have "false" stripped before Val
        ' takes the leading number. Text with no leading number becomes 0.
        Dim soft_chak As Long = Val(major.dt_compute_to_string(major.sett_reader2_all(16, billing_soft_name)).Replace("true", ""))
        Dim soft_num As Long = Val(major.dt_compute_to_string(major.sett_reader2_all(59, billing_soft_name)).Replace("false", ""))
        Dim soft_price_num As Long = Val(major.dt_compute_to_string(major.sett_reader2_all(71, billing_soft_name)).Replace("false", ""))
        Dim base_number As Long = Val(major.dt_compute_to_string(major.sett_reader2_all(96, billing_soft_name)))

        ' Example: i = 7 and settings 50, 20, 900 and 100 give 7 × 30 + 800 = 1010. This product
        ' sits outside the Try, so an overflow reaches the caller.
        Dim bnb As Long = (i * (soft_chak - soft_num) + ((soft_price_num) - base_number))
        Try
            ' A zero setting or a zero key returns a random decimal string from 250 up to 10250
            ' instead of the formula result.
            If bnb = 0 Or soft_chak = 0 Or soft_num = 0 Or soft_price_num = 0 Or base_number = 0 Then
                r = Rnd() * 10000 + 250
                Return r.ToString
            End If
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        key = bnb
        Return key.ToString
120:
    End Function
    ''' <summary>
    ''' Drops the first and last digit of du: 910107 gives "1010", so 1010. A two-digit value gives
    ''' 0, and a one-digit value makes Mid throw because the length becomes -1.
    ''' </summary>
    Function desktop_size(ByVal du As Long) As Long
        Dim dur As String = du.ToString
        Return Val(Mid(dur, 2, dur.Length - 2))
    End Function

    ''بازگشایی کامپیوتر با شماره شناسایی و شماره قفال
    Function pro_yr_rev(ByVal lock_num As Long, ByVal shenasai_num As Long) As String
        ' Tries editions 1 to 10 in turn, comparing the key pro_yr derives from the identification
        ' number with the lock number cut down by desktop_size. The first match returns setting 95
        ' of that edition, so an earlier edition wins if two produce the same key. With the pro_yr
        ' example numbers, lock 910107 and identification 7 match edition 1. No match, or any
        ' exception, returns an empty string.
        Dim fgh As String = ""
        Dim qq As String = ""
        Try
            Dim chq As Long = Val(pro_yr(shenasai_num, 1))
            If chq = desktop_size(lock_num) Then
                qq = major.sett_reader2_all(95, "olampus")
                Return qq
            End If
            chq = Val(pro_yr(shenasai_num, 2))
            If chq = desktop_size(lock_num) Then
                qq = major.sett_reader2_all(95, "olampus_color")
                Return qq
            End If
            chq = Val(pro_yr(shenasai_num, 3))
            If chq = desktop_size(lock_num) Then
                qq = major.sett_reader2_all(95, "olampus_font")
                Return qq
            End If
            chq = Val(pro_yr(shenasai_num, 4))
            If chq = desktop_size(lock_num) Then
                qq = major.sett_reader2_all(95, "olampus_forcolor")
                Return qq
            End If
            chq = Val(pro_yr(shenasai_num, 5))
            If chq = desktop_size(lock_num) Then
                qq = major.sett_reader2_all(95, "olampus_desktop")
                Return qq
            End If
            chq = Val(pro_yr(shenasai_num, 6))
            If chq = desktop_size(lock_num) Then
                qq = major.sett_reader2_all(95, "olampus_folder")
                Return qq
            End If
            chq = Val(pro_yr(shenasai_num, 7))
            If chq = desktop_size(lock_num) Then
                qq = major.sett_reader2_all(95, "olampus_site")
                Return qq
            End If
            chq = Val(pro_yr(shenasai_num, 8))
            If chq = desktop_size(lock_num) Then
                qq = major.sett_reader2_all(95, "olampus_titr")
                Return qq
            End If
            chq = Val(pro_yr(shenasai_num, 9))
            If chq = desktop_size(lock_num) Then
                qq = major.sett_reader2_all(95, "olampus_pnu")
                Return qq
            End If
            chq = Val(pro_yr(shenasai_num, 10))
            If chq = desktop_size(lock_num) Then
                qq = major.sett_reader2_all(95, "olampus_dpi")
                Return qq
            End If
        Catch ex As Exception
            qq = ""
        End Try
        Return qq
    End Function
    ''تغير دهنده تلفن دفتر تلقن
    Function tel_updater(ByVal num_text As Control, ByVal f_name As Control, ByVal l_name As Control, ByVal tel1 As Control, ByVal fax As Control, _
ByVal mobile1 As Control, ByVal p_code As Control, ByVal email As Control, ByVal add As Control) As String
        Try
            Dim ad1 As New cyvoroTableAdapters.tel_bookTableAdapter
            Dim tb As New cyvoro.tel_bookDataTable
            ' Looks up the entry whose mcode is the numeric value of num_text. A found entry is
            ' rewritten in place; otherwise a new one is added.
            ad1.FillBy_mcode(tb, Val(num_text.Text))
            If tb.Rows.Count > 0 Then
                ' Besides the form fields, each save stamps the current user, the time of day and
                ' the stored current date. The sixth field is always written empty.
                ad1.Update_by_mcode(f_name.Text, l_name.Text, tel1.Text, fax.Text, mobile1.Text, "", p_code.Text, email.Text, add.Text, _
                                    major.current_user_read(""), DateAndTime.Now.TimeOfDay.ToString, major.current_date_read("olampus"), Val(num_text.Text))
            Else
                ' The new row number is one more than the current maximum. With no rows,
                ' GetValueOrDefault gives 0 and the first row is numbered 1.
                Dim num As Integer = ad1.max_nummm.GetValueOrDefault + 1

                ad1.Insert(num, f_name.Text, l_name.Text, tel1.Text, fax.Text, mobile1.Text, _
                           "", p_code.Text, email.Text, add.Text, major.current_user_read(""), DateAndTime.Now.TimeOfDay.ToString, major.current_date_read("olampus"), Val(num_text.Text))
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' Errors are only shown in a message box, and the return value is always an empty string,
        ' so callers cannot tell success from failure.
        Return ""
    End Function

    ''بارگذاری برنامه اصلی
    Function main_load(ByVal main_form As Form, ByVal company_name As Control, ByVal day_name As Control, ByVal today_date As Control, ByVal user_name As Control, ByVal up_panel As Panel, ByVal t1 As Timer, ByVal back_upper As Boolean, ByVal alarm As Boolean, ByVal background_timer As Timer) As Boolean
        ' Runs the login dialog until a valid user and date are given, then records the session
        ' and fills the main form. The date, user name and user code are written, the labels are
        ' filled, and a default backup folder is stored when setting 173 is empty. Then the alarm
        ' window, language and background timer are set up and t1 is started. Returns False after
        ' closing main_form if the user cancels or declines to retry.
        Dim screen_y As Integer = My.Computer.Screen.Bounds.Height
        Dim screen_x As Integer = My.Computer.Screen.Bounds.Width
        Dim r1 As New resolution
        Dim ddd As New ComboBox
        Dim form1 As New ln
        Dim NumLabel1 As Label = form1.Controls("NumLabel1")
        ' The dialog is built once and its controls are held here, so each ShowDialog in the loop
        ' reuses the same instance and keeps the chosen user and date between attempts.
        ddd = form1.Controls("password_Panel2").Controls("NameComboBox")
        Dim pass_tb As TextBox = form1.Controls("password_Panel2").Controls("password_tb")
        Dim ss As Integer = 1200
        briderex_killer("briderex_novin")
        Do
            ss = 100
            form1.ShowDialog()

            If form1.DialogResult = Windows.Forms.DialogResult.OK Then
                ' An empty date label shows a prompt, and the loop reopens the dialog without
                ' checking the password.
                If NumLabel1.Text.Equals("") Then
                    MsgBox("لطفا تاریخ روز را مشخص نمایید")
                Else
                    Dim truee1 As New galretia.security_centerTableAdapters.userTableAdapter
                    Dim truee As New security_center.userDataTable
                    truee1.FillBy_num(truee, Val(ddd.SelectedValue))

                    ' Compares the entered password with column 2 of the first row for the
                    ' selected user number. An unknown user (no rows) counts as a wrong password.
                    If truee.Rows.Count > 0 AndAlso pass_tb.Text = truee.Rows(0)(2).ToString Then
                        Exit Do
                    Else
                        Dim r As MsgBoxResult = MsgBox("رمز وارد شده صحیح نیست !آیا میخواهید مجدادا تلاش نمایید", MsgBoxStyle.YesNo, "ورود به برنامه")
                        ' Yes clears only the password and reopens the dialog. No closes main_form
                        ' and returns False, as does cancelling the dialog.
                        If r = MsgBoxResult.Yes Then
                            pass_tb.Clear()
                        Else
                            ss = 200
                            MsgBox("روز خوبی را برایتان آرزومندیم", MsgBoxStyle.OkOnly, "")
                            main_form.Close()
                            Return False
                        End If
                    End If
                End If
            Else
                ss = 200
                MsgBox("روز خوبی را برایتان آرزومندیم", MsgBoxStyle.OkOnly, "")
                main_form.Close()
                Return False
            End If
        Loop
        ss = 233
        Try
            ' These writes come after the loop, so the session date and user are stored only after
            ' a successful check. A failure here is reported but does not stop loading.
            current_date_write(NumLabel1.Text)
            current_user_write(ddd.Text)
            current_user_code_write(ddd.SelectedValue)
            datee(day_name, today_date)
            user_name.Text = major.current_user_read("")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        Try
            ' Writes a default backup path only when setting 173 is empty, so a folder already
            ' chosen is kept.
            If major.sett_reader2_all(173, "olampus") = "" Then
                major.sett_writer2_all(173, major.pathh("\back_up\"), "olampus")
            End If
        Catch ex As Exception

        End Try
        Dim shw As New alarm_shower
        Try
            If alarm Then
                shw.Show()
            End If
        Catch ex As Exception
        End Try

        Try
            major.lang_changer(soft_title)
        Catch ex As Exception
        End Try
        Try
            ' Val of the stored text sets the interval. A zero or unreadable value makes the
            ' Interval setter throw; that error is ignored and the previous interval is left in
            ' place.
            background_timer.Interval = Val(major.background_read(""))
        Catch ex As Exception
        End Try

        ' This runs outside any Try, so an error here propagates before the panel is shown and t1
        ' is started.
        company_name.Text = company_name_read("") & " _ " & major.persian_name
        up_panel.Show()
        t1.Start()
        Return True
    End Function
    ''بارگذاری برنامه اصلی در حالت ساید بار
    Function main_load_sidebar(ByVal main_form As Form, ByVal company_name As Control, ByVal today_date As Control, ByVal day_adad As Control, ByVal day_name As Control, ByVal year As Control, ByVal month_persia As Control, ByVal user_name As Control, ByVal up_panel As Panel, ByVal t1 As Timer, ByVal back_upper As Boolean, ByVal alarm As Boolean, ByVal background_timer As Timer, ByRef kii() As Integer, ByRef sdfrteff As Long) As Boolean
        ' Same login flow as main_load, plus the sidebar date labels and two values handed back by
        ' reference.
        Dim screen_y As Integer = My.Computer.Screen.Bounds.Height
        Dim screen_x As Integer = My.Computer.Screen.Bounds.Width
        Dim r1 As New resolution
        Dim ddd As New ComboBox
        Dim form1 As New ln
        Dim NumLabel1 As Label = form1.Controls("NumLabel1")
        ddd = form1.Controls("password_Panel2").Controls("NameComboBox")
        Dim pass_tb As TextBox = form1.Controls("password_Panel2").Controls("password_tb")
        Dim ss As Integer = 1200
        briderex_killer("briderex_novin")
        ' The dialog's Tag comes from t1.Tag when set, otherwise 1000. main_load_lite uses 3000,
        ' and main_load leaves the Tag unset.
        If t1.Tag IsNot Nothing Then form1.Tag = t1.Tag Else form1.Tag = 1000
        Do
            ss = 100
            form1.ShowDialog()

            If form1.DialogResult = Windows.Forms.DialogResult.OK Then
                If NumLabel1.Text.Equals("") Then
                    MsgBox("لطفا تاریخ روز را مشخص نمایید")
                Else
                    Dim truee1 As New galretia.security_centerTableAdapters.userTableAdapter
                    Dim truee As New security_center.userDataTable
                    truee1.FillBy_num(truee, Val(ddd.SelectedValue))

                    If truee.Rows.Count > 0 AndAlso pass_tb.Text = truee.Rows(0)(2).ToString Then
                        Exit Do
                    Else
                        Dim r As MsgBoxResult = MsgBox("رمز وارد شده صحیح نیست !آیا میخواهید مجدادا تلاش نمایید", MsgBoxStyle.YesNo, "ورود به برنامه")
                        If r = MsgBoxResult.Yes Then
                            pass_tb.Clear()
                        Else
                            ss = 200
                            MsgBox("روز خوبی را برایتان آرزومندیم", MsgBoxStyle.OkOnly, "")
                            main_form.Close()
                            Return False
                        End If
                    End If
                End If
            Else
                ss = 200
                MsgBox("روز خوبی را برایتان آرزومندیم", MsgBoxStyle.OkOnly, "")
                main_form.Close()
                Return False
            End If
        Loop
        ss = 233
        Try
            current_date_write(NumLabel1.Text)
            current_user_write(ddd.Text)
            current_user_code_write(ddd.SelectedValue)
            datee(day_name, today_date)
            ' Fills the day_adad, year and month_persia labels and refills day_name after datee
            ' has filled day_name and today_date.
            datee_sidebar(day_adad, day_name, year, month_persia)
            user_name.Text = major.current_user_read("")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        Try
            If major.sett_reader2_all(173, "olampus") = "" Then
                major.sett_writer2_all(173, major.pathh("\back_up\"), "olampus")
            End If
        Catch ex As Exception

        End Try
        Dim shw As New alarm_shower
        Try
            If alarm Then
                shw.Show()
            End If
        Catch ex As Exception
        End Try

        Try
            major.lang_changer(soft_title)
        Catch ex As Exception
        End Try
        Try
            background_timer.Interval = Val(major.background_read(""))
        Catch ex As Exception
        End Try

        company_name.Text = company_name_read("") & " _ " & major.persian_name
        up_panel.Show()
        t1.Start()
        ' kii receives the member array itself, so changes made through it show in hjkjaaqk.
        ' sdfrteff receives the current sdfrte, which pro_yr_vds sets to 214.
        kii = hjkjaaqk
        sdfrteff = sdfrte
        Return True
    End Function
    ''بارگذاری برنامه اصلی در حالت سبک
    Function main_load_lite(ByVal main_form As Form, ByVal user_name_lnl As Control, ByVal day_name_lbl As Control, ByVal today_date_lbl As Control) As Boolean
        ' Lighter variant: the same login loop and session writes with dialog Tag 3000. It does
        ' not open the alarm window, change the language, set the background timer, fill the
        ' company label, show the panel or start a timer.
        Dim screen_y As Integer = My.Computer.Screen.Bounds.Height
        Dim screen_x As Integer = My.Computer.Screen.Bounds.Width
        Dim r1 As New resolution
        Dim ddd As New ComboBox
        Dim form1 As New ln
        Dim NumLabel1 As Label = form1.Controls("NumLabel1")
        ddd = form1.Controls("password_Panel2").Controls("NameComboBox")
        Dim pass_tb As TextBox = form1.Controls("password_Panel2").Controls("password_tb")
        form1.Tag = 3000
        Dim ss As Integer = 1200
        briderex_killer("briderex_novin")
        Do
            ss = 100
            form1.ShowDialog()

            If form1.DialogResult = Windows.Forms.DialogResult.OK Then
                If NumLabel1.Text.Equals("") Then
                    MsgBox("لطفا تاریخ روز را مشخص نمایید")
                Else
                    Dim truee1 As New galretia.security_centerTableAdapters.userTableAdapter
                    Dim truee As New security_center.userDataTable
                    truee1.FillBy_num(truee, Val(ddd.SelectedValue))

                    If truee.Rows.Count > 0 AndAlso pass_tb.Text = truee.Rows(0)(2).ToString Then
                        Exit Do
                    Else
                        Dim r As MsgBoxResult = MsgBox("رمز وارد شده صحیح نیست !آیا میخواهید مجدادا تلاش نمایید", MsgBoxStyle.YesNo, "ورود به برنامه")
                        If r = MsgBoxResult.Yes Then
                            pass_tb.Clear()
                        Else
                            ss = 200
                            MsgBox("روز خوبی را برایتان آرزومندیم", MsgBoxStyle.OkOnly, "")
                            main_form.Close()
                            Return False
                        End If
                    End If
                End If
            Else
                ss = 200
                MsgBox("روز خوبی را برایتان آرزومندیم", MsgBoxStyle.OkOnly, "")
                main_form.Close()
                Return False
            End If
        Loop
        ss = 233
        Try
            current_date_write(NumLabel1.Text)
            current_user_write(ddd.Text)
            current_user_code_write(ddd.SelectedValue)
            datee(day_name_lbl, today_date_lbl)
            user_name_lnl.Text = major.current_user_read("")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        Try
            If major.sett_reader2_all(173, "olampus") = "" Then
                major.sett_writer2_all(173, major.pathh("\back_up\"), "olampus")
            End If
        Catch ex As Exception
        End Try
        Return True
    End Function
    Function format_number(ByVal num As String) As String
        ' Val reads the leading number, so empty or non-numeric text returns "0" without reaching
        ' FormatNumber.
        If Val(num) = 0 Then
            Return "0"
        Else
            ' Formats with no decimals, no parentheses for negatives and grouped digits.
            ' "1234567.8" becomes "1,234,568" where the group separator is a comma.
            Return FormatNumber(num, 0, TriState.False, TriState.False, TriState.True)
        End If
    End Function

    Function menu_location_x(ByVal contex_menu As ContextMenuStrip, ByVal b As Button) As Integer
        ' Right-aligns the menu with the button: X 300, width 80 and a menu 150 wide give 230, so
        ' both end at 380. The result is in the button's parent coordinates.
        Return b.Location.X + (b.Width - contex_menu.Width)
    End Function

End Class
