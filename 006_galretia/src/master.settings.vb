' Helpers on the master class for two jobs: turning date and clock strings into Persian (Solar
' Hijri) dates, weekday names and plain numbers, and reading or writing numbered application
' settings. datee_simple2 and datee_day_name_persian parse a Gregorian string with CDate and read
' the parts through PersianCalendar. date_to_addad_new, date_tester and the time functions instead
' read text that is already in Persian form, by character position. Most settings pairs pass a
' fixed slot number and the name "olampus" to public_objects.major.sett_reader2_all or
' sett_writer2_all, so two pairs sharing a slot number would overwrite each other. The footer and
' user quantity pairs use registry values under HKEY_LOCAL_MACHINE\SOFTWARE\offfice\ plus
' soft_name, and pro_name and pro_name2 keep a title in the first record of a file found through
' pathh.
Imports System.Globalization
Partial Public Class master

    ''' <summary>
    ''' 20 is the SystemParametersInfo action code for setting the desktop wallpaper.
    ''' </summary>
    Private Const SPI_SETDESKWALLPAPER As Integer = 20

#Region "NEW Code's"

    ''' <summary>
    ''' این تابع تاریخ های شمسی را با برچسب روز هفته و خط تیره ها
    ''' تبدیل می کند مانند : پنجشبه-1391/07/27
    ''' </summary>
    ''' <param name="input_date">تاریخ میلادی دریافتی</param>
    ''' <returns>="پنجشنبه-1391/07/27"</returns>
    ''' <remarks>تصویب شده</remarks>
    Function datee_simple2(ByVal input_date As String) As String
        ' pc turns the parsed DateTime into Persian year, month and day; n holds the day of the
        ' month.
        Dim pc As New PersianCalendar, n, y, m, d As Integer
        Dim p_date As DateTime
        Dim out_put_data As String

        Try
            ' CDate parses by the current culture's date rules. Text it cannot read ends the
            ' function with the fixed error text instead of raising an exception.
            p_date = CDate(input_date)
        Catch ex As Exception
            datee_simple2 = "غیر مجاز"
            Exit Function
        End Try
        Try
            ' Errors from the calendar calls are swallowed, so n, m and y keep 0 when they cannot
            ' be read.
            n = pc.GetDayOfMonth(p_date)
            m = pc.GetMonth(p_date)
            y = pc.GetYear(p_date)
        Catch ex As Exception
        End Try

        Dim wek_a As String = ""
        ' The weekday is taken from the DateTime and mapped to its Persian name. The same table is
        ' repeated in datee_day_name_persian, so a change to one spelling should be made in both.
        Select Case pc.GetDayOfWeek(p_date)
            Case DayOfWeek.Sunday
                wek_a = "یکشنبه"
            Case DayOfWeek.Monday
                wek_a = "دوشنبه"
            Case DayOfWeek.Tuesday
                wek_a = "سه شنبه"
            Case DayOfWeek.Wednesday
                wek_a = "چهار شنبه"
            Case DayOfWeek.Thursday
                wek_a = "پنجشنبه"
            Case DayOfWeek.Friday
                wek_a = "جمعه"
            Case DayOfWeek.Saturday
                wek_a = "شنبه"
        End Select
        Dim m_s As String = ""
        Dim d_s As String = ""
        ' Month and day are padded to two characters, so month 7 becomes "07" while month 11 stays
        ' "11"; the year is written unpadded.
        If m < 10 Then
            m_s = "0" & m.ToString
        Else
            m_s = m
        End If
        If n < 10 Then
            d_s = "0" & n.ToString
        Else
            d_s = n
        End If
        ' The result has the shape weekday-year/month/day. Persian year 1391, month 7, day 27
        ' gives the weekday name followed by -1391/07/27.
        out_put_data = wek_a & "-" & y.ToString & "/" & m_s & "/" & d_s
        datee_simple2 = out_put_data
    End Function
    ''' <summary>
    ''' این تابع نام روز هفته را بر می گرداند
    ''' </summary>
    ''' <param name="input_date">تاریخ دریافتی</param>
    ''' <returns>نام روز هفته</returns>
    ''' <remarks>تصویب شده</remarks>
    Function datee_day_name_persian(ByVal input_date As String) As String
        ' Uses the same parsing and weekday table as datee_simple2 but returns only the weekday
        ' name; the day, month and year values set here do not reach the result.
        Dim pc As New PersianCalendar, n, y, m, d As Integer
        Dim p_date As DateTime
        Dim out_put_data As String
        out_put_data = ""
        Dim otp As String
        otp = ""
        y = 0
        m = 0
        Try
            ' Text CDate cannot parse returns the same fixed error text as datee_simple2, not a
            ' weekday.
            p_date = CDate(input_date)
        Catch ex As Exception
            datee_day_name_persian = "غیر مجاز"
            Exit Function
        End Try
        Try
            n = pc.GetDayOfMonth(p_date)
        Catch ex As Exception
        End Try
        Dim wek_a As String = ""
        Select Case pc.GetDayOfWeek(p_date)
            Case DayOfWeek.Sunday
                wek_a = "یکشنبه"
            Case DayOfWeek.Monday
                wek_a = "دوشنبه"
            Case DayOfWeek.Tuesday
                wek_a = "سه شنبه"
            Case DayOfWeek.Wednesday
                wek_a = "چهار شنبه"
            Case DayOfWeek.Thursday
                wek_a = "پنجشنبه"
            Case DayOfWeek.Friday
                wek_a = "جمعه"
            Case DayOfWeek.Saturday
                wek_a = "شنبه"
        End Select
        datee_day_name_persian = wek_a
    End Function
    ''' <summary>
    ''' این تابع تاریخ ها را به عدد تبدیل میکند 
    ''' ورودی 1391-03-16
    ''' خروجی آدرس عددی به507793
    ''' </summary>
    ''' <param name="datee">تاریخ ورودی به فرمت شمسی عددی</param>
    ''' <returns>عدد بر اساس تاریخ</returns>
    ''' <remarks>تصویب شده</remarks>
    Function date_to_addad_new(ByVal datee As String) As Integer
        ' The input must be laid out as year in characters 1-4, month in 6-7 and day in the last
        ' two, with any single separator. CInt raises an exception if those characters are not
        ' digits.
        Dim yea, mon, dayee As Integer
        Dim out_put As Integer
        out_put = 0
        ' An empty string returns 0 instead of being parsed.
        If datee = "" Then
        Else
            yea = CInt(Microsoft.VisualBasic.Left(datee, 4))
            mon = CInt(Microsoft.VisualBasic.Mid(datee, 6, 2))
            dayee = CInt(Microsoft.VisualBasic.Right(datee, 2))
            ' Counts 365 days per year, plus 31 for each earlier month, less one for each earlier
            ' month from the seventh on, which fits Persian months 1-6 of 31 days and 7-11 of 30.
            ' Example 1391-03-16: 1391*365 = 507715, plus 2*31 = 62, less 0, plus 16 gives 507793.
            ' For month 12 the subtraction is 5, so 11*31-5 = 336. No leap days are added per
            ' year.
            out_put = (yea * (365)) + ((mon - 1) * 31) - (mon \ 8 + mon \ 9 + mon \ 10 + mon \ 11 + mon \ 12) + dayee
        End If
        date_to_addad_new = out_put
    End Function
    ''' <summary>
    ''' این تابع تاریخ ورودی را مورد بررسی قرار میدهد
    ''' اگر مشکلی نداشت ادامه اجرای برنامه داده می شود
    ''' در غیر این صورت ، متوقف می شود
    ''' </summary>
    ''' <param name="a">تاریخ ورودی</param>
    ''' <param name="msg">پیغام خطا عملیات</param>
    ''' <returns>وضعیت بولین</returns>
    ''' <remarks>در دست اصلاح و تصویب</remarks>
    Function date_tester(ByVal a As String, ByVal msg As String) As Boolean
        ' First the day (last two characters) is checked for 1 to 31, then the month (characters
        ' 6-7) for 1 to 12, then the day against the length of that month. The year (characters
        ' 1-4) is used only to tell whether month 12 has 30 days.
        Dim d As Integer = 0
        ' dd holds the day again for the combined month-and-day check, because d is reused for the
        ' month.
        Dim dd As Integer = 0
        Dim pc As New PersianCalendar
        Try
            ' The result is set to True before any check. It stays True when every check passes,
            ' and also when an exception is caught below.
            date_tester = True
            ' Val reads the leading digits and gives 0 for empty or non-numeric text, so such a
            ' day fails the "= 0" test. "1391/07/27" gives 27.
            d = Val(Microsoft.VisualBasic.Right(a, 2))
            If d > 31 Or d = 0 Then
                ' msg is put into the warning text so the user can tell which date field was
                ' rejected. The same message is shown for every kind of failure.
                MsgBox("تاریخ " & msg & " اشتباه وارد شده است", MsgBoxStyle.Information, "هشدار")
                date_tester = False
                Exit Function
            End If
            ' d now holds the month from characters 6-7, so "07" gives 7. Only 1 to 12 pass.
            d = Val(Mid(a, 6, 2))
            If d > 12 Or d = 0 Then
                MsgBox("تاریخ " & msg & " اشتباه وارد شده است", MsgBoxStyle.Information, "هشدار")
                date_tester = False
                Exit Function
            End If
            dd = Val(Microsoft.VisualBasic.Right(a, 2))
            ' Months 7 to 12 have no day 31, and month 12 has day 30 only in a Persian leap year,
            ' which is tested on characters 1-4 with PersianCalendar.IsLeapYear. Example
            ' "1392/07/31": the day and month checks pass, then month 7 with day 31 is rejected.
            ' Months 1 to 6 accept day 31.
            If (d >= 7 AndAlso dd = 31) OrElse (d = 12 AndAlso dd = 30 AndAlso Not pc.IsLeapYear(CInt(Val(Microsoft.VisualBasic.Left(a, 4))))) Then
                MsgBox("تاریخ " & msg & " اشتباه وارد شده است", MsgBoxStyle.Information, "هشدار")
                date_tester = False
                Exit Function
            End If
        Catch ex As Exception
        End Try

    End Function
    ''' <summary>
    ''' این تابع دقتیقه ها را از رشته را جدا و عدد تبدیل می کند
    ''' </summary>
    ''' <param name="a">رشته ورودی</param>
    ''' <returns>عدد دقیقه</returns>
    ''' <remarks>تصویب شده</remarks>
    Function time_minute_to_num(ByVal a As String) As Integer
        Dim b As String
        ' Takes the last two characters, so "23:37" gives 37 and "9:05" gives 5. Non-digits give 0
        ' through Val.
        b = Microsoft.VisualBasic.Right(a, 2)
        time_minute_to_num = Val(b)
    End Function
    ''' <summary>
    ''' این تابع عدد ساعتها را از رشته جدا و به عدد تبدیل میکند
    ''' </summary>
    ''' <param name="a">رشته زمان ورودی</param>
    ''' <returns>عدد ساعت ها</returns>
    ''' <remarks>تصویب شده</remarks>
    Function time_hour_to_num(ByVal a As String) As Integer
        Dim b As String
        ' The width of the hour is judged from the total length: 4 characters such as "9:05" give
        ' 9, and 5 such as "23:37" give 23. Any other length matches no case and returns Integer's
        ' default of 0.
        Select Case a.Length
            Case 4
                b = Microsoft.VisualBasic.Left(a, 1)
                time_hour_to_num = Val(b)
            Case 5
                b = Microsoft.VisualBasic.Left(a, 2)
                time_hour_to_num = Val(b)
        End Select
    End Function
    ''' <summary>
    ''' تبدیل زمان رشته ای به عدد دقیقه
    ''' </summary>
    ''' <param name="timee">زمان ورودی 23:37</param>
    ''' <returns>عدد جمع شده بر اساس دقیقه 1417</returns>
    ''' <remarks>تصویب شده</remarks>
    Function time_to_num_calc(ByVal timee As String) As Integer
        Dim min, hour, oout As Integer
        ' The minute and hour parsers are used together, so the input must be H:MM or HH:MM for
        ' both to read it.
        min = time_minute_to_num(timee)
        hour = time_hour_to_num(timee)
        ' Returns minutes since midnight: "23:37" gives 23*60+37 = 1417. With input of any other
        ' length only the minutes count, because the hour comes back as 0.
        oout = hour * 60 + min
        time_to_num_calc = oout
    End Function


#End Region


#Region "Select Code"


    ''' <summary>
    ''' این تابع یک فایل بیت مپ را به بایت تبدیل می کند
    ''' </summary>
    ''' <returns> مقدار بایتی عکس</returns>
    Function BmpToBytes_MemStream(ByVal bmp As Bitmap) As Byte()
        Dim out As Byte()
        Dim ms As New System.IO.MemoryStream()
        ' The bitmap is encoded in BMP format into the memory stream, and the stream's contents
        ' become the returned byte array.
        bmp.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
        ' ToArray returns only the ms.Length bytes of the saved image.
        out = ms.ToArray()
        ' The bitmap passed in is disposed here, so callers must not use it after this call.
        bmp.Dispose()
        ms.Close()
        BmpToBytes_MemStream = out
    End Function

    ''' <summary>
    ''' Each read/write pair from here on forwards to public_objects.major's sett_reader2_all or
    ''' sett_writer2_all with a fixed slot number and "olampus"; slot 2 holds the current user. The
    ''' soft_name argument is not passed on.
    ''' </summary>
    Function current_user_read(ByVal soft_name As String) As String
        Dim user As String
        user = public_objects.major.sett_reader2_all(2, "olampus")
        current_user_read = user
    End Function

    Function current_user_write(ByVal user_data As String) As String
        public_objects.major.sett_writer2_all(2, user_data, "olampus")
        ' The writer returns an empty string whatever the write did, so callers get no success
        ' value from it.
        current_user_write = ""
    End Function

    ''' <summary>
    ''' Slot 3 holds the current user's code.
    ''' </summary>
    Function current_user_code_read(ByVal soft_name As String) As String
        Dim user As String
        user = public_objects.major.sett_reader2_all(3, "olampus")
        current_user_code_read = user
    End Function

    Function current_user_code_write(ByVal user_data As String) As String
        public_objects.major.sett_writer2_all(3, user_data, "olampus")
        current_user_code_write = ""
    End Function
    ''' <summary>
    ''' Slot 4 holds the value read and written as the current date.
    ''' </summary>
    Function current_date_read(ByVal soft_name As String) As String
        Dim user As String
        user = public_objects.major.sett_reader2_all(4, "olampus")
        current_date_read = user
    End Function

    Function current_date_write(ByVal user_data As String) As String
        public_objects.major.sett_writer2_all(4, user_data, "olampus")
        current_date_write = ""
    End Function

    ''' <summary>
    ''' Slot 5 is read by pro_type_read and written by pro_type_write.
    ''' </summary>
    Function pro_type_read(ByVal soft_name As String) As String
        Dim protype As String
        protype = public_objects.major.sett_reader2_all(5, "olampus")
        pro_type_read = protype
    End Function

    Function pro_type_write(ByVal user_data As String) As String
        public_objects.major.sett_writer2_all(5, user_data, "olampus")
        pro_type_write = ""
    End Function


    ''' <summary>
    ''' Slot 6 holds the database path. db_path_write takes a soft_name argument but does not use
    ''' it.
    ''' </summary>
    Function db_path_read(ByVal soft_name As String) As String
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(6, "olampus")
        db_path_read = db_path
    End Function

    Function db_path_write(ByVal data_base_path As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(6, data_base_path, "olampus")
        db_path_write = ""
    End Function

    ''' <summary>
    ''' Slot 7 holds the company name.
    ''' </summary>
    Function company_name_read(ByVal soft_name As String) As String
        Dim com_name As String
        com_name = public_objects.major.sett_reader2_all(7, "olampus")
        company_name_read = com_name
    End Function

    Function company_name_write(ByVal user_data As String) As String
        public_objects.major.sett_writer2_all(7, user_data, "olampus")
        company_name_write = ""
    End Function


    ''' <summary>
    ''' Slot 8 is read by background_read and written by background_write.
    ''' </summary>
    Function background_read(ByVal soft_name As String) As String
        Dim current_user As String
        current_user = public_objects.major.sett_reader2_all(8, "olampus")
        background_read = current_user
    End Function

    Function background_write(ByVal current_user As String, ByVal soft_name As String) As String
        ' Nothing is replaced by an empty string before the write, so the writer is never handed a
        ' null value.
        If current_user Is Nothing Then
            current_user = ""
        End If
        public_objects.major.sett_writer2_all(8, current_user, "olampus")
        background_write = ""
    End Function

    ''' <summary>
    ''' Slots 9 to 15 follow in order for company_manager, company_tel, manager_mobile, company_fax,
    ''' company_tabliqat, company_faaliat and company_add. Each pair uses one slot.
    ''' </summary>
    Function company_manager_read(ByVal soft_name As String) As String
        Dim com_name As String
        com_name = public_objects.major.sett_reader2_all(9, "olampus")
        company_manager_read = com_name
    End Function

    Function company_manager_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(9, user_data, "olampus")
        company_manager_write = ""
    End Function
    Function company_tel_read(ByVal soft_name As String) As String
        Dim com_name As String
        com_name = public_objects.major.sett_reader2_all(10, "olampus")
        company_tel_read = com_name
    End Function

    Function company_tel_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(10, user_data, "olampus")
        company_tel_write = ""
    End Function
    Function manager_mobile_read(ByVal soft_name As String) As String
        Dim com_name As String
        com_name = public_objects.major.sett_reader2_all(11, "olampus")
        manager_mobile_read = com_name
    End Function

    Function manager_mobile_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(11, user_data, "olampus")
        manager_mobile_write = ""
    End Function
    Function company_fax_read(ByVal soft_name As String) As String
        Dim com_name As String
        com_name = public_objects.major.sett_reader2_all(12, "olampus")
        company_fax_read = com_name
    End Function

    Function company_fax_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(12, user_data, "olampus")
        company_fax_write = ""
    End Function

    Function company_tabliqat_read(ByVal soft_name As String) As String
        Dim com_name As String
        com_name = public_objects.major.sett_reader2_all(13, "olampus")
        company_tabliqat_read = com_name
    End Function

    Function company_tabliqat_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(13, user_data, "olampus")
        company_tabliqat_write = ""
    End Function

    Function company_faaliat_read(ByVal soft_name As String) As String
        Dim com_name As String
        com_name = public_objects.major.sett_reader2_all(14, "olampus")
        company_faaliat_read = com_name
    End Function

    Function company_faaliat_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(14, user_data, "olampus")
        company_faaliat_write = ""
    End Function

    Function company_add_read(ByVal soft_name As String) As String
        Dim com_name As String
        com_name = public_objects.major.sett_reader2_all(15, "olampus")
        company_add_read = com_name
    End Function

    Function company_add_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(15, user_data, "olampus")
        company_add_write = ""
    End Function

    ''' <summary>
    ''' Slot 17 is read by skin_or_not_read and written by skin_or_not_write.
    ''' </summary>
    Function skin_or_not_read(ByVal soft_name As String) As String
        Dim com_name As String
        com_name = public_objects.major.sett_reader2_all(17, "olampus")
        skin_or_not_read = com_name
    End Function

    Function skin_or_not_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(17, user_data, "olampus")
        skin_or_not_write = ""
    End Function

    Function user_quantity_read(ByVal soft_name As String) As String
        Dim com_name As String
        ' Reads value "d" under HKEY_LOCAL_MACHINE\SOFTWARE\offfice\ plus soft_name. GetValue
        ' returns "1" when the value is missing and Nothing when the key does not exist.
        com_name = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\offfice\" & soft_name, "d", "1")
        user_quantity_read = com_name
    End Function

    Function user_quantity_write(ByVal user_quantity As String, ByVal soft_name As String) As Boolean
        ' SetValue creates the key if needed. Without write access to HKEY_LOCAL_MACHINE it raises
        ' an exception, so the True result is only reached after a successful write.
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\offfice\" & soft_name, "d", user_quantity)
        user_quantity_write = True
    End Function

    Function pro_af_read(ByVal numm As String) As String
        Dim pro_af As String = ""
        ' Only an empty numm is handled, reading slot 60. Every other numm returns an empty
        ' string.
        Select Case numm
            Case ""
                pro_af = public_objects.major.sett_reader2_all(60, "olampus")
        End Select
        pro_af_read = pro_af
    End Function

    Function pro_af_write(ByVal pro_af As String, ByVal numm As String) As Boolean
        ' pro_af must be numeric for CLng. What gets stored is the value desktop_size returns for
        ' that number, not the raw input.
        pro_af = desktop_size(CLng(pro_af))
        ' numm chooses the slot: "" writes slot 60, and "1" to "10" write slots 61 to 70, so "4"
        ' writes slot 64. Any other value writes nothing, but the function still returns True.
        Select Case numm
            Case ""
                public_objects.major.sett_writer2_all(60, pro_af, "olampus")
            Case "1"
                public_objects.major.sett_writer2_all(61, pro_af, "olampus")
            Case "2"
                public_objects.major.sett_writer2_all(62, pro_af, "olampus")
            Case "3"
                public_objects.major.sett_writer2_all(63, pro_af, "olampus")
            Case "4"
                public_objects.major.sett_writer2_all(64, pro_af, "olampus")
            Case "5"
                public_objects.major.sett_writer2_all(65, pro_af, "olampus")
            Case "6"
                public_objects.major.sett_writer2_all(66, pro_af, "olampus")
            Case "7"
                public_objects.major.sett_writer2_all(67, pro_af, "olampus")
            Case "8"
                public_objects.major.sett_writer2_all(68, pro_af, "olampus")
            Case "9"
                public_objects.major.sett_writer2_all(69, pro_af, "olampus")
            Case "10"
                public_objects.major.sett_writer2_all(70, pro_af, "olampus")
        End Select
        pro_af_write = True
    End Function

    ''' <summary>
    ''' Slot 20 is read by hdd_num_read and written by hdd_num_write.
    ''' </summary>
    Function hdd_num_read(ByVal soft_name As String) As String
        Dim com_name As String
        com_name = public_objects.major.sett_reader2_all(20, "olampus")
        hdd_num_read = com_name
    End Function

    Function hdd_num_write(ByVal user_data As String, ByVal soft_name As String) As Boolean
        public_objects.major.sett_writer2_all(20, user_data, "olampus")
        hdd_num_write = True
    End Function

    ''' <summary>
    ''' Slot 21 is read by lock_type_read and written by lock_type_write.
    ''' </summary>
    Function lock_type_read(ByVal soft_name As String) As String
        Dim pro_tab As String
        pro_tab = public_objects.major.sett_reader2_all(21, "olampus")
        lock_type_read = pro_tab
    End Function

    Function lock_type_write(ByVal user_data As String, ByVal soft_name As String) As String
        sett_writer2_all(21, user_data, "olampus")
        lock_type_write = ""
    End Function

    Function factor_footer_read(ByVal soft_name As String) As String
        Dim pish_factor_footer As String
        ' The factor footer is kept in the registry as value factor_footer under
        ' HKEY_LOCAL_MACHINE\SOFTWARE\offfice\ plus soft_name. It reads as "1001" when the value
        ' is missing.
        pish_factor_footer = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\offfice\" & soft_name, "factor_footer", "1001")
        factor_footer_read = pish_factor_footer
    End Function

    Function factor_footer_write(ByVal pish_factor_footer As String, ByVal soft_name As String) As String
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\offfice\" & soft_name, "factor_footer", pish_factor_footer)
        factor_footer_write = ""
    End Function


    Function sel_factor_footer_read(ByVal soft_name As String) As String
        Dim pish_factor_footer As String
        ' Same registry pattern with value name sel_factor_footer. The khadamat, pish, buy and
        ' bar_sel footer pairs below differ only in value name and share the "1001" default.
        pish_factor_footer = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\offfice\" & soft_name, "sel_factor_footer", "1001")
        sel_factor_footer_read = pish_factor_footer
    End Function

    Function sel_factor_footer_write(ByVal pish_factor_footer As String, ByVal soft_name As String) As String
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\offfice\" & soft_name, "sel_factor_footer", pish_factor_footer)
        sel_factor_footer_write = ""
    End Function

    Function khadamat_factor_footer_read(ByVal soft_name As String) As String
        Dim pish_factor_footer As String
        pish_factor_footer = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\offfice\" & soft_name, "khadamat_factor_footer", "1001")
        khadamat_factor_footer_read = pish_factor_footer
    End Function

    Function khadamat_factor_footer_write(ByVal pish_factor_footer As String, ByVal soft_name As String) As String
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\offfice\" & soft_name, "khadamat_factor_footer", pish_factor_footer)
        khadamat_factor_footer_write = ""
    End Function

    Function pish_factor_footer_read(ByVal soft_name As String) As String
        Dim pish_factor_footer As String
        pish_factor_footer = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\offfice\" & soft_name, "pish_factor_footer", "1001")
        pish_factor_footer_read = pish_factor_footer
    End Function


    Function pish_factor_footer_write(ByVal pish_factor_footer As String, ByVal soft_name As String) As String
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\offfice\" & soft_name, "pish_factor_footer", pish_factor_footer)
        pish_factor_footer_write = ""
    End Function

    Function buy_factor_footer_read(ByVal soft_name As String) As String
        Dim pish_factor_footer As String
        pish_factor_footer = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\offfice\" & soft_name, "buy_factor_footer", "1001")
        buy_factor_footer_read = pish_factor_footer
    End Function

    Function buy_factor_footer_write(ByVal pish_factor_footer As String, ByVal soft_name As String) As String
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\offfice\" & soft_name, "buy_factor_footer", pish_factor_footer)
        buy_factor_footer_write = ""
    End Function
    Function bar_sel_factor_footer_read(ByVal soft_name As String) As String
        Dim pish_factor_footer As String
        pish_factor_footer = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\offfice\" & soft_name, "bar_sel_factor_footer", "1001")
        bar_sel_factor_footer_read = pish_factor_footer
    End Function

    Function bar_sel_factor_footer_write(ByVal pish_factor_footer As String, ByVal soft_name As String) As String
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\offfice\" & soft_name, "bar_sel_factor_footer", pish_factor_footer)
        bar_sel_factor_footer_write = ""
    End Function


    ''' <summary>
    ''' Slot 22 is read by input_language_read. This is a different slot from inputlanguage_read's
    ''' slot 27.
    ''' </summary>
    Function input_language_read(ByVal soft_name As String) As String
        Dim name As String
        name = public_objects.major.sett_reader2_all(22, "olampus")
        input_language_read = name
    End Function

    Function input_language_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(22, user_data, "olampus")
        input_language_write = ""
    End Function

    ''' <summary>
    ''' Slot 23 is read by temp_int_read and written by temp_int_write; soft_title is not used.
    ''' </summary>
    Function temp_int_read(ByVal soft_title As String) As String
        Dim temp_int As String
        temp_int = public_objects.major.sett_reader2_all(23, "olampus")
        temp_int_read = temp_int
    End Function

    Function temp_int_write(ByVal user_data As String, ByVal soft_title As String) As String
        public_objects.major.sett_writer2_all(23, user_data, "olampus")
        temp_int_write = ""
    End Function

    Function sandoq_info(ByVal s_name As Control, ByVal s_code As Control, ByVal f As Form) As String
        ' Fills two controls: s_code from slot 24 through sandoq_num_read, and s_name from slot
        ' 25. The call for the code can open form f modally before the name is filled.
        s_code.Text = public_objects.major.sandoq_num_read(f)
        s_name.Text = public_objects.major.sandoq_name_read(public_objects.soft_title)
        sandoq_info = ""
    End Function

    Function sandoq_num_read(ByVal current_sandoq_f As Form) As String
        Dim temp_int As String
nnnn:
        ' This line is a retry point. While Val of slot 24 is 0 (empty, "0" or non-numeric), the
        ' user is warned and f is shown modally, then slot 24 is read again. The loop ends only
        ' when something run from f has stored a non-zero number, for example through
        ' sandoq_num_write.
        temp_int = public_objects.major.sett_reader2_all(24, "olampus")
        If Val(temp_int) = 0 Then
            MsgBox("کاربر گرامی :در حال حاضر صندوق پیش فرض شما تعیین نشده است لطفا آنرا تعیین نمایید", MsgBoxStyle.Information, "اخطار")
            current_sandoq_f.ShowDialog()
            GoTo nnnn
        End If
        sandoq_num_read = temp_int
    End Function

    Function sandoq_num_write(ByVal user_data As String, ByVal soft_name As String) As String
        ' Nothing is replaced by an empty string, which sandoq_num_read then treats as unset
        ' because its Val is 0.
        If user_data Is Nothing Then
            user_data = ""
        End If
        public_objects.major.sett_writer2_all(24, user_data, "olampus")
        sandoq_num_write = ""
    End Function

    ''' <summary>
    ''' Slot 25 holds the name that goes with the number in slot 24.
    ''' </summary>
    Function sandoq_name_read(ByVal soft_name As String) As String
        Dim temp_int As String
        temp_int = public_objects.major.sett_reader2_all(25, "olampus")
        sandoq_name_read = temp_int
    End Function

    Function sandoq_name_write(ByVal user_data As String, ByVal soft_name As String) As String
        If user_data Is Nothing Then
            user_data = ""
        End If
        public_objects.major.sett_writer2_all(25, user_data, "olampus")
        sandoq_name_write = ""
    End Function

    ''' <summary>
    ''' Slot 26 is read by selected_object_read and written by selected_object_write.
    ''' </summary>
    Function selected_object_read(ByVal soft_name As String) As String
        Dim temp_int As String
        temp_int = public_objects.major.sett_reader2_all(26, "olampus")
        selected_object_read = temp_int
    End Function

    Function selected_object_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(26, user_data, "olampus")
        selected_object_write = ""
    End Function

    Function inputlanguage_read(ByVal soft_name As String) As String
        Dim temp_int As String
        temp_int = public_objects.major.sett_reader2_all(27, "olampus")
        inputlanguage_read = temp_int
    End Function

    ''' <summary>
    ''' Only the second argument is stored in slot 27; current_user is ignored.
    ''' </summary>
    Function inputlanguage_write(ByVal current_user As String, ByVal user_data As String) As String
        public_objects.major.sett_writer2_all(27, user_data, "olampus")
        inputlanguage_write = ""
    End Function

    ''' <summary>
    ''' Slot 28 holds the company email, and slot 29, handled next, holds the company site.
    ''' </summary>
    Function company_email_read(ByVal soft_name As String) As String
        Dim com_name As String
        com_name = public_objects.major.sett_reader2_all(28, "olampus")
        company_email_read = com_name
    End Function

    Function company_email_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(28, user_data, "olampus")
        company_email_write = ""
    End Function


    Function company_site_read(ByVal soft_name As String) As String
        Dim com_name As String
        com_name = public_objects.major.sett_reader2_all(29, "olampus")
        company_site_read = com_name
    End Function

    Function company_site_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(29, user_data, "olampus")
        company_site_write = ""
    End Function


    Function temp_integer2_read(ByVal soft_name As String) As Integer
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(30, "olampus")
        ' Val turns the stored text into a number, so an empty slot reads as 0. The same holds for
        ' slots 31 and 32 below.
        temp_integer2_read = Val(db_path)
    End Function

    Function temp_integer2_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(30, user_data, "olampus")
        temp_integer2_write = ""
    End Function

    Function temp_integer1_read(ByVal soft_name As String) As Integer
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(31, "olampus")
        temp_integer1_read = Val(db_path)
    End Function

    Function temp_integer1_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(31, user_data, "olampus")
        temp_integer1_write = ""
    End Function


    Function temp_integer_read(ByVal soft_name As String) As Integer
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(32, "olampus")
        temp_integer_read = Val(db_path)
    End Function

    Function temp_integer_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(32, user_data, "olampus")
        temp_integer_write = ""
    End Function

    ''' <summary>
    ''' Slots 33, 34 and 35 hold temp_string2, temp_string1 and temp_string, returned as text
    ''' without conversion.
    ''' </summary>
    Function temp_string2_read(ByVal soft_name As String) As String
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(33, "olampus")
        temp_string2_read = db_path
    End Function

    Function temp_string2_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(33, user_data, "olampus")
        temp_string2_write = ""
    End Function

    Function temp_string1_read(ByVal soft_name As String) As String
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(34, "olampus")
        temp_string1_read = db_path
    End Function

    Function temp_string1_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(34, user_data, "olampus")
        temp_string1_write = ""
    End Function


    Function temp_string_read(ByVal soft_name As String) As String
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(35, "olampus")
        temp_string_read = db_path
    End Function

    Function temp_string_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(35, user_data, "olampus")
        temp_string_write = ""
    End Function

    ''' <summary>
    ''' Slot 36 holds the alarm day count as text, and slot 37 below is read by show_alarm_read and
    ''' written by show_alarm_write.
    ''' </summary>
    Function alarm_day_count_read(ByVal soft_name As String) As String
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(36, "olampus")
        alarm_day_count_read = db_path
    End Function

    Function alarm_day_count_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(36, user_data, "olampus")
        alarm_day_count_write = ""
    End Function

    Function show_alarm_read(ByVal soft_name As String) As String
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(37, "olampus")
        show_alarm_read = db_path
    End Function

    Function show_alarm_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(37, user_data, "olampus")
        show_alarm_write = ""
    End Function


    ' Card View Doc
    Function card_print1_read(ByVal soft_name As String) As String
        ' The eight card print pairs map card_print1 to card_print8 onto slots 38 to 45 in order.
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(38, "olampus")
        card_print1_read = db_path
    End Function

    Function card_print1_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(38, user_data, "olampus")
        card_print1_write = ""
    End Function


    Function card_print2_read(ByVal soft_name As String) As String
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(39, "olampus")
        card_print2_read = db_path
    End Function

    Function card_print2_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(39, user_data, "olampus")
        card_print2_write = ""
    End Function

    Function card_print3_read(ByVal soft_name As String) As String
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(40, "olampus")
        card_print3_read = db_path
    End Function

    Function card_print3_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(40, user_data, "olampus")
        card_print3_write = ""
    End Function
    Function card_print4_read(ByVal soft_name As String) As String
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(41, "olampus")
        card_print4_read = db_path
    End Function

    Function card_print4_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(41, user_data, "olampus")
        card_print4_write = ""
    End Function
    Function card_print5_read(ByVal soft_name As String) As String
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(42, "olampus")
        card_print5_read = db_path
    End Function

    Function card_print5_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(42, user_data, "olampus")
        card_print5_write = ""
    End Function
    Function card_print6_read(ByVal soft_name As String) As String
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(43, "olampus")
        card_print6_read = db_path
    End Function

    Function card_print6_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(43, user_data, "olampus")
        card_print6_write = ""
    End Function
    Function card_print7_read(ByVal soft_name As String) As String
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(44, "olampus")
        card_print7_read = db_path
    End Function

    Function card_print7_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(44, user_data, "olampus")
        card_print7_write = ""
    End Function
    Function card_print8_read(ByVal soft_name As String) As String
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(45, "olampus")
        card_print8_read = db_path
    End Function

    Function card_print8_write(ByVal user_data As String, ByVal soft_name As String) As String
        public_objects.major.sett_writer2_all(45, user_data, "olampus")
        card_print8_write = ""
    End Function
    ' Card View Doc

    Function default_path_read(ByVal soft_name As String) As String
        ' Slots 46, 47 and 48 hold the default path, the backup path and the last backup time, and
        ' their writers take no soft_name.
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(46, "olampus")
        default_path_read = db_path
    End Function

    Function default_path_write(ByVal user_data As String) As String
        public_objects.major.sett_writer2_all(46, user_data, "olampus")
        default_path_write = ""
    End Function

    Function backup_path_read(ByVal soft_name As String) As String
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(47, "olampus")
        backup_path_read = db_path
    End Function

    Function backup_path_write(ByVal user_data As String) As String
        public_objects.major.sett_writer2_all(47, user_data, "olampus")
        backup_path_write = ""
    End Function

    Function last_bak_time_read(ByVal soft_name As String) As String
        Dim db_path As String
        db_path = public_objects.major.sett_reader2_all(48, "olampus")
        last_bak_time_read = db_path
    End Function

    Function last_bak_time_write(ByVal user_data As String) As String
        public_objects.major.sett_writer2_all(48, user_data, "olampus")
        last_bak_time_write = ""
    End Function


    Function pro_name(ByVal s_title As String) As String
        Dim temp_str As String = ""
        ' FreeFile gives an unused VB file number, which is released by FileClose before the
        ' function returns.
        Dim n As Integer = FreeFile()
        Dim mppath As String
        mppath = public_objects.major.pathh("\venus.dll")
        ' The file is opened for random access with 200-byte records, and record 1 holds the
        ' title.
        FileOpen(n, mppath, OpenMode.Random, OpenAccess.Default, OpenShare.Default, 200)
        FileGet(n, temp_str, 1, False)
        ' If record 1 is empty, s_title is written there and returned, so the first caller's title
        ' stays until pro_name2 replaces it.
        If (temp_str = "") Then
            temp_str = s_title
            FilePut(n, temp_str, 1, False)
        End If
        FileClose(n)
        pro_name = temp_str
    End Function

    Function pro_name2(ByVal s_title As String) As String
        Dim temp_str As String = ""
        Dim n As Integer = FreeFile()
        Dim mppath As String
        mppath = public_objects.major.pathh("\venus.dll")
        FileOpen(n, mppath, OpenMode.Random, OpenAccess.Default, OpenShare.Default, 200)
        ' Unlike pro_name, this writes s_title into record 1 unconditionally and returns it.
        temp_str = s_title
        FilePut(n, temp_str, 1, False)
        FileClose(n)
        pro_name2 = temp_str
    End Function

    Function persian_name() As String
        Dim lan_num As String
        Dim name As String
        Dim temp_p As Double
        ' Slot 93 is read from "olampus", and its text is passed as the second argument when
        ' reading slot 111, the name.
        lan_num = public_objects.major.sett_reader2_all(93, "olampus")
        temp_p = Val(lan_num)
        If temp_p >= 1 AndAlso temp_p <= 10 Then
            name = public_objects.major.sett_reader2_all(111, lan_num)
        Else
            name = public_objects.major.sett_reader2_all(111, lan_num)
        End If
        ' An empty name is replaced by a fixed Persian text, so the caller always gets a non-empty
        ' string.
        If name = "" Then
            name = "نام نرم افزار مشخص نیست"
        End If
        persian_name = name
    End Function
    Function soft_version() As String
        Dim lan_num As String
        Dim name As String
        Dim temp_p As Double
        ' Reads the version from slot 112 in the same way persian_name reads slot 111, with slot
        ' 93 giving the second argument.
        lan_num = public_objects.major.sett_reader2_all(93, "olampus")
        temp_p = Val(lan_num)
        If temp_p >= 1 AndAlso temp_p <= 10 Then
            name = public_objects.major.sett_reader2_all(112, lan_num)
        Else
            name = public_objects.major.sett_reader2_all(112, lan_num)
        End If
        ' An empty version is replaced by a fixed Persian text, so callers never receive an empty
        ' string.
        If name = "" Then
            name = "نسخه-نامعلوم"
        End If
        soft_version = name
    End Function


#End Region

End Class
