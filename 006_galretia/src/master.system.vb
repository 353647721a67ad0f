' Shared helpers for the master class, covering Persian-calendar arithmetic and checks on
' "yyyy/MM/dd" strings, focus, form placement and grid scrolling, local or network path selection
' from the application config file, a fixed-record info.dat settings file, bitmap cropping and
' loading, OS shutdown, working-set limits and connectivity probes. Every date helper reads the
' year from characters 1-4, the month from 6-7 and the day from the last two, so each expects a
' zero-padded ten-character string. net_select chains net_view and then net_path or pathh, and
' both of the first two read the same config text. Record 1 of info.dat is written by
' update_writer and read back by update_tester, while record 2 supplies soft_version_loader.
Imports System.IO
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports System.Globalization
Imports C1.C1Zip

Partial Public Class master

#Region "date_lib"

    ''' <summary>
    ''' Converts the Persian date to a DateTime through PersianCalendar, adds dur days in that
    ''' calendar and rebuilds the string, so month lengths and leap years are handled by the
    ''' calendar; e.g. "1400/01/30" plus 2 gives "1400/02/01", since the first month has 31 days.
    ''' </summary>
    Public Function date_add(datee As String, dur As Integer) As String
        Dim year, month, day As Integer
        Dim dat As Date
        Dim c As New System.Globalization.PersianCalendar
        ' Assigning the substrings to Integer variables relies on implicit string-to-integer
        ' conversion, so a non-numeric part throws here.
        year = Left(datee, 4)
        month = Mid(datee, 6, 2)
        day = Right(datee, 2)

        dat = New Date(year, month, day, c)
        dat = c.AddDays(dat, dur)
        year = c.GetYear(dat)
        month = c.GetMonth(dat)
        day = c.GetDayOfMonth(dat)
        ' Month and day are re-padded to two digits through major.zero_adder so the output keeps
        ' the same fixed layout that the parsing above expects.
        datee = year.ToString + "/" + public_objects.major.zero_adder(CInt(month.ToString)) + "/" + public_objects.major.zero_adder(CInt(day.ToString))

        Return datee
    End Function

    ''' <summary>
    ''' Checks only that the day is 1-31 and the month is 1-12; the year is never checked, and the
    ''' day is not checked against the length of its month. Val of a blank or non-numeric part
    ''' yields 0, which fails the check.
    ''' </summary>
    Public Function date_mask_is_full(a As String) As Boolean
        Dim cc As Integer = 0
        Dim bb As Boolean
        Try
            ' bb starts as True inside the Try, so an exception in either check still returns True
            ' unless a check has already failed.
            bb = True
            cc = Val(Microsoft.VisualBasic.Right(a, 2))
            If cc > 31 Or cc = 0 Then
                bb = False
                GoTo 100
            End If
            cc = Val(Mid(a, 6, 2))
            If cc > 12 Or cc = 0 Then
                bb = False
                GoTo 100
            End If
        Catch ex As Exception

        End Try
100:
        Return bb
    End Function
    ''' <summary>
    ''' Returns d2 minus d1 as numbers produced by major.date_to_addad_new, so the result is
    ''' positive when that number is larger for d2.
    ''' </summary>
    Public Function date_diff(d1 As String, d2 As String) As Integer
        Dim new_d1 As Integer = public_objects.major.date_to_addad_new(d1)
        Dim new_d2 As Integer = public_objects.major.date_to_addad_new(d2)
        Dim result As Integer = new_d2 - new_d1

        Return result
    End Function
    ''' <summary>
    ''' Adds years, then months, then days, in that order. PersianCalendar clamps the day when a
    ''' month is shorter, e.g. "1400/06/31" plus one month gives "1400/07/30", so a different order
    ''' can give a different date.
    ''' </summary>
    Public Function date_adder_persian(input_date As String, year_add_count As Integer, month_add_count As Integer, day_add_count As Integer) As String
        Dim persian As New System.Globalization.PersianCalendar
        Dim new_d As DateTime
        Dim new_M, new_Y, new_day, new_d_out As String
        Try
            new_Y = Left(input_date, 4)
            new_M = Mid(input_date, 6, 2)
            new_day = Right(input_date, 2)
            ' Val turns a malformed part into 0, and ToDateTime then throws, which sends control
            ' to the handler below.
            new_d = persian.ToDateTime(Val(new_Y), Val(new_M), Val(new_day), 0, 0, 0, 0)
            new_d = persian.AddYears(new_d, year_add_count)
            new_d = persian.AddMonths(new_d, month_add_count)
            new_d = persian.AddDays(new_d, day_add_count)
            new_d_out = persian.GetYear(new_d).ToString + "/" + zero_adder(persian.GetMonth(new_d)) + "/" + zero_adder(persian.GetDayOfMonth(new_d))
        Catch ex As Exception
            MsgBox("بروز خطا هنگام محاسبه تاریخ _ " & ex.ToString)
            ' On any failure the caller gets a fixed non-date string rather than an exception, so
            ' callers that parse the result must allow for it.
            new_d_out = "نامشخص"
        End Try
        Return new_d_out
    End Function
    ''' <summary>
    ''' Returns the whole days from d1 to d2, negative when d2 is earlier; e.g. "1400/01/01" to
    ''' "1400/02/01" gives 31. The value -1000000 is returned both for bad length and for a
    ''' conversion failure, so callers can test for that one sentinel.
    ''' </summary>
    Public Function date_diff_persian(d1 As String, d2 As String) As Integer
        Dim persian As New System.Globalization.PersianCalendar
        Dim day_diff As String

        ' Only the length is checked here; separators and digits are not, so "1400-1-011" passes
        ' and then depends on the conversion below.
        If d1.Length <> 10 Or d2.Length <> 10 Then
            MsgBox("فرمت تاریخ صحیح نیست", 64, "")
            Return -1000000
        End If

        Dim fdat1 As DateTime
        Dim fdat2 As DateTime
        Dim new_M, new_day As String
        Try
            Dim new_Y As String
            new_Y = Left(d1, 4)
            new_M = Mid(d1, 6, 2)
            new_day = Right(d1, 2)
            fdat1 = persian.ToDateTime(Val(new_Y), Val(new_M), Val(new_day), 0, 0, 0, 0)
            new_Y = Left(d2, 4)
            new_M = Mid(d2, 6, 2)
            new_day = Right(d2, 2)
            fdat2 = persian.ToDateTime(Val(new_Y), Val(new_M), Val(new_day), 0, 0, 0, 0)

            ' Both values are midnight DateTimes, so the DateDiff day count is the exact
            ' calendar-day difference, and the week arguments do not affect it.
            day_diff = DateDiff(DateInterval.Day, fdat1, fdat2, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        Catch ex As Exception
            MsgBox("بروز خطا هنگام محاسبه تاریخ _ " & ex.ToString)
            day_diff = -1000000
        End Try

        Return CInt(day_diff)
    End Function

#End Region

    ''' <summary>
    ''' Fills the four labels from the current-user and current-date readers and the clock in
    ''' 24-hour form. It returns Nothing because callers use it only for its side effects.
    ''' </summary>
    Public Function user_info4(user_name As Label, user_code As Label, today_date As Label, current_time As Label)
        user_name.Text = current_user_read("")
        user_code.Text = current_user_code_read("")
        today_date.Text = current_date_read("")
        current_time.Text = Format(Now, "HH:mm:ss")
        Return Nothing
    End Function


    ''' <summary>
    ''' On Enter (key code 13), resets the back colour of every tab-stop control directly inside
    ''' main_panel to c1, then moves focus forward from active_cont with wrap-around. Nested
    ''' controls are not recoloured, and other keys do nothing.
    ''' </summary>
    Public Function foco(k As System.Windows.Forms.KeyEventArgs, main_panel As Control, active_cont As Control, c1 As Color, c2 As Color)
        If k.KeyCode = 13 Then
            For Each c As Control In main_panel.Controls
                If c.TabStop = True Then

                    If c.BackColor <> c1 Then
                        c.BackColor = c1
                    End If
                End If
            Next
            ' Arguments: forward, tab-stop controls only, not into nested children, wrap past the
            ' last control to the first.
            main_panel.SelectNextControl(active_cont, True, True, False, True)
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Pads 1-9 to two digits; every other value is converted as is, e.g. 12 gives "12", 0 gives
    ''' "0" and -3 gives "-3".
    ''' </summary>
    Public Function zero_adder(i As Integer) As String
        Dim result As String = ""
        Select Case i
            Case 1
                result = "01"
            Case 2
                result = "02"
            Case 3
                result = "03"
            Case 4
                result = "04"
            Case 5
                result = "05"
            Case 6
                result = "06"
            Case 7
                result = "07"
            Case 8
                result = "08"
            Case 9
                result = "09"
            Case Else
                result = i
        End Select

        Return result
    End Function

    ''' <summary>
    ''' Reports False when the config text contains "|DataDirectory|" past its first character and
    ''' True otherwise; net_select takes True to mean that the path should come from net_path.
    ''' </summary>
    Public Function net_view() As Boolean
        Dim a As String = System.IO.File.ReadAllText(public_objects.major.pathh("\briderex_pro.exe.config"))
        Dim b As Integer = a.IndexOf("|DataDirectory|")

        If b > 0 Then
            Return False
        Else

            Return True
        End If
    End Function

    ''' <summary>
    ''' When the config lacks "|DataDirectory|", cuts out the text between "Data Source=" (12
    ''' characters, skipped by the +12) and "\data\base\main.mdf". For example, "Data
    ''' Source=\\srv\share\data\base\main.mdf" yields "\\srv\share". Otherwise it returns an empty
    ''' string.
    ''' </summary>
    Public Function net_path() As String
        Dim network_path As String = ""
        Dim local As Boolean
        Dim txt As String = System.IO.File.ReadAllText(public_objects.major.pathh("\briderex_pro.exe.config"))
        If txt.Contains("|DataDirectory|") = True Then
            local = False
        Else
            local = True
            Dim st_ind As Integer = txt.IndexOf("Data Source=") + 12
            Dim en_ind As Integer = txt.IndexOf("\data\base\main.mdf")
            ' If either marker is absent the length can come out negative and Substring throws, so
            ' the config must contain both when "|DataDirectory|" is missing.
            Dim len As Integer = en_ind - st_ind
            network_path = txt.Substring(st_ind, len)
        End If

        Return network_path
    End Function

    ''' <summary>
    ''' Maps 1-72 to the matching vch_2014 resource image; any other number, including 0 and
    ''' negatives, falls through to vch_2014_422.
    ''' </summary>
    Public Function version_image(tag_real_num As Integer) As Bitmap
        Select Case tag_real_num
            Case 1

                Return My.Resources.vch_2014_1

            Case 2

                Return My.Resources.vch_2014_2
            Case 3

                Return My.Resources.vch_2014_3
            Case 4

                Return My.Resources.vch_2014_4
            Case 5

                Return My.Resources.vch_2014_5
            Case 6

                Return My.Resources.vch_2014_6
            Case 7

                Return My.Resources.vch_2014_7
            Case 8

                Return My.Resources.vch_2014_8
            Case 9

                Return My.Resources.vch_2014_9
            Case 10

                Return My.Resources.vch_2014_10
            Case 11

                Return My.Resources.vch_2014_11
            Case 12

                Return My.Resources.vch_2014_12
            Case 13

                Return My.Resources.vch_2014_13
            Case 14

                Return My.Resources.vch_2014_14
            Case 15

                Return My.Resources.vch_2014_15
            Case 16

                Return My.Resources.vch_2014_16
            Case 17

                Return My.Resources.vch_2014_17
            Case 18

                Return My.Resources.vch_2014_18
            Case 19

                Return My.Resources.vch_2014_19
            Case 20

                Return My.Resources.vch_2014_20
            Case 21

                Return My.Resources.vch_2014_21
            Case 22

                Return My.Resources.vch_2014_22
            Case 23

                Return My.Resources.vch_2014_23
            Case 24

                Return My.Resources.vch_2014_24
            Case 25

                Return My.Resources.vch_2014_25
            Case 26

                Return My.Resources.vch_2014_26
            Case 27

                Return My.Resources.vch_2014_27
            Case 28

                Return My.Resources.vch_2014_28
            Case 29

                Return My.Resources.vch_2014_29
            Case 30

                Return My.Resources.vch_2014_30
            Case 31

                Return My.Resources.vch_2014_31
            Case 32

                Return My.Resources.vch_2014_32
            Case 33

                Return My.Resources.vch_2014_33
            Case 34

                Return My.Resources.vch_2014_34
            Case 35

                Return My.Resources.vch_2014_35
            Case 36

                Return My.Resources.vch_2014_36
            Case 37

                Return My.Resources.vch_2014_37
            Case 38

                Return My.Resources.vch_2014_38
            Case 39

                Return My.Resources.vch_2014_39
            Case 40

                Return My.Resources.vch_2014_40

            Case 41

                Return My.Resources.vch_2014_41
            Case 42

                Return My.Resources.vch_2014_42
            Case 43

                Return My.Resources.vch_2014_43
            Case 44

                Return My.Resources.vch_2014_44
            Case 45

                Return My.Resources.vch_2014_45
            Case 46

                Return My.Resources.vch_2014_46
            Case 47

                Return My.Resources.vch_2014_47
            Case 48

                Return My.Resources.vch_2014_48
            Case 49

                Return My.Resources.vch_2014_49
            Case 50

                Return My.Resources.vch_2014_50
            Case 51

                Return My.Resources.vch_2014_51
            Case 52

                Return My.Resources.vch_2014_52
            Case 53

                Return My.Resources.vch_2014_53
            Case 54

                Return My.Resources.vch_2014_54
            Case 55

                Return My.Resources.vch_2014_55
            Case 56

                Return My.Resources.vch_2014_56
            Case 57

                Return My.Resources.vch_2014_57
            Case 58

                Return My.Resources.vch_2014_58
            Case 59

                Return My.Resources.vch_2014_59
            Case 60

                Return My.Resources.vch_2014_60
            Case 61

                Return My.Resources.vch_2014_61
            Case 62

                Return My.Resources.vch_2014_62
            Case 63

                Return My.Resources.vch_2014_63
            Case 64

                Return My.Resources.vch_2014_64
            Case 65

                Return My.Resources.vch_2014_65
            Case 66

                Return My.Resources.vch_2014_66
            Case 67

                Return My.Resources.vch_2014_67
            Case 68

                Return My.Resources.vch_2014_68
            Case 69

                Return My.Resources.vch_2014_69
            Case 70

                Return My.Resources.vch_2014_70
            Case 71

                Return My.Resources.vch_2014_71
            Case 72

                Return My.Resources.vch_2014_72
            Case Else

                Return My.Resources.vch_2014_422
        End Select

    End Function

    ''' <summary>
    ''' Returns pathh(p) when net_view is False and net_path() + p otherwise, so p should begin with
    ''' a backslash to join correctly onto the network root.
    ''' </summary>
    Public Function net_select(p As String) As String
        Dim inb As Boolean = net_view()
        Dim result As String = ""
        If inb = False Then
            result = public_objects.major.pathh(p)
        ElseIf inb = True Then
            result = net_path() + p
        End If

        Return result
    End Function

    ''' <summary>
    ''' Switches the application input language to the first installed layout that matches lang.
    ''' "EN" matches layout names starting with E or U, "FA" matches names starting with F or P, and
    ''' the two numeric codes match the layout handle as a decimal string. It returns the handle of
    ''' the layout the loop stopped on.
    ''' </summary>
    Public Function lang_changer_selectable(lang As String) As Int64

        Dim t As String
        Dim int As System.Windows.Forms.InputLanguageCollection
        Dim lan As System.Windows.Forms.InputLanguage
        Try
            int = System.Windows.Forms.InputLanguage.InstalledInputLanguages
            For Each lan In int

                t = Microsoft.VisualBasic.Left(lan.LayoutName, 1)
                Select Case lang
                    Case "EN"
                        ' Only the first letter of LayoutName is compared, in either case, so the
                        ' first installed layout whose name starts with one of these letters is
                        ' chosen.
                        If t <> "E" And t <> "e" And t <> "u" And t <> "U" Then Continue For
                        Application.CurrentInputLanguage = lan
                        GoTo 10
                    Case "FA"
                        If t <> "F" And t <> "f" And t <> "P" And t <> "p" Then Continue For
                        Application.CurrentInputLanguage = lan
                        GoTo 10
                    Case "67699721"
                        If lan.Handle.ToString <> lang Then Continue For
                        Application.CurrentInputLanguage = lan
                        GoTo 10
                    Case "69796905"
                        If lan.Handle.ToString = lang Then
                            Application.CurrentInputLanguage = lan
                            GoTo 10
                        End If
                End Select
            Next
10:
            FileClose(1)
        Catch ex As Exception

        End Try
        ' Exceptions inside the Try are swallowed, so the return value is taken from whatever
        ' layout variable the loop left behind.
        Return lan.Handle.ToInt64
    End Function

    ''' <summary>
    ''' Opens info.dat as a random-access file with 100-byte records and reads record 1. It returns
    ''' True only when that record holds exactly "true"; any other content, including empty, gives
    ''' False.
    ''' </summary>
    Public Function update_tester() As Boolean
        Dim info_path As String
        Dim result As Boolean = False
        Dim aa As String = ""
        info_path = public_objects.major.pathh("\data\info.dat")
        Dim one As Integer = FreeFile()
        FileOpen(one, info_path, OpenMode.Random, , , 100)
        FileGet(one, aa, 1, False)
        If aa = "" Then
            result = False
        End If
        If aa = "true" Then
            result = True
        End If
        FileClose(one)
        Return result
    End Function


    ''' <summary>
    ''' Reads record 2 of info.dat and returns it, or falls back to major.soft_version() when the
    ''' record is empty.
    ''' </summary>
    Public Function soft_version_loader() As String
        Dim info_path As String
        ' The Boolean False is implicitly converted to a String here, but every path below
        ' overwrites it before it is returned.
        Dim result As String = False
        Dim aa As String = ""
        info_path = public_objects.major.pathh("\data\info.dat")
        Dim one As Integer = FreeFile()
        FileOpen(one, info_path, OpenMode.Random, , , 100)
        FileGet(one, aa, 2, False)
        If aa = "" Then
            result = public_objects.major.soft_version()
        Else
            result = aa
        End If
        FileClose(one)
        Return result
    End Function


    ''' <summary>
    ''' Writes vall into record 1 of info.dat, the record update_tester reads back. Record length is
    ''' 100, so longer values do not fit one record.
    ''' </summary>
    Public Function update_writer(vall As String) As String
        Dim info_path As String
        Dim result As Boolean = False
        Dim aa As String
        info_path = public_objects.major.pathh("\data\info.dat")
        Dim one As Integer = FreeFile()
        FileOpen(one, info_path, OpenMode.Random, , , 100)
        aa = vall
        FilePut(one, aa, 1, False)
        FileClose(one)

        Return ""
    End Function


#Region "Shutdown Sources"
    ''' <summary>
    ''' "-s -t 00" shuts the machine down with no delay; the call returns as soon as the shutdown
    ''' process starts.
    ''' </summary>
    Public Sub shutdown_os()
        System.Diagnostics.Process.Start("shutdown", "-s -t 00")
    End Sub
    ''' <summary>
    ''' "-r -t 00" restarts with no delay.
    ''' </summary>
    Public Sub restart_os()
        System.Diagnostics.Process.Start("shutdown", "-r -t 00")
    End Sub
    ''' <summary>
    ''' "-l" logs off the current user.
    ''' </summary>
    Public Sub logOff_os()
        System.Diagnostics.Process.Start("shutdown", "-l")
    End Sub
#End Region

#Region "Memory Reduce And Garbage Collected"
    ''' <summary>
    ''' Sets this process's maximum and then minimum working-set size in bytes. Any exception, such
    ''' as a minimum above the maximum or missing rights, is ignored, and the limits are left as
    ''' they were.
    ''' </summary>
    Public Sub SetWorkingSet(ByVal lnMaxSize As Integer, ByVal lnMinSize As Integer)
        Try
            Dim loProcess As Process = Process.GetCurrentProcess()
            loProcess.MaxWorkingSet = New IntPtr(lnMaxSize)
            loProcess.MinWorkingSet = New IntPtr(lnMinSize)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Calls SetWorkingSet with a 750000-byte maximum and a 300000-byte minimum.
    ''' </summary>
    Public Sub memory_reducer()
        SetWorkingSet(750000, 300000)
    End Sub
#End Region


#Region "Wallpaper Background"
    ''' <summary>
    ''' Passes the image path to SystemParametersInfo with SPI_SETDESKWALLPAPER and a last argument
    ''' of 1. It returns False only if the call throws; a call that fails without throwing still
    ''' returns True.
    ''' </summary>
    Public Function SetWallpaper(ByVal image_path As String) As Boolean
        Dim ret As Boolean = True
        Try
            SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, image_path, 1)
        Catch ex As Exception
            ret = False
        End Try
        Return ret
    End Function
#End Region

#Region "Images Operation"
    ' Draw a portion of a bitmap
    Function CropImage(ByVal SrcBmp As Bitmap, ByVal NewSize As Size, ByVal StartPoint As Point) As Bitmap

        ' Despite the names, dstRect is used as the source region in DrawImage (its overload takes
        ' the destination first), so the copy starts at StartPoint in SrcBmp. For example,
        ' StartPoint (10,20) with size 100x50 copies pixels x 10-109 and y 20-69.
        Dim dstRect As New Rectangle(StartPoint.X, StartPoint.Y, NewSize.Width, NewSize.Height)
        Dim srcRect As New Rectangle(0, 0, NewSize.Width, NewSize.Height)

        Dim RetBmp As New Bitmap(NewSize.Width, NewSize.Height, Imaging.PixelFormat.Format32bppArgb)
        ' Draw the desired portion of the image
        Dim g As Graphics = Graphics.FromImage(RetBmp)

        ' Destination srcRect sits at the origin with the same size as the source region, so
        ' pixels are copied 1:1 without scaling.
        g.DrawImage(SrcBmp, srcRect, dstRect, GraphicsUnit.Pixel)
        g.Dispose()
        Return RetBmp
    End Function


    Function sizerImage(ByVal SrcBmp As Bitmap, ByVal NewSize As Size, ByVal StartPoint As Point) As Bitmap

        ' The source region starts at StartPoint and spans the whole width and height of SrcBmp,
        ' and it is drawn into a bitmap of NewSize, so the image is scaled. For example, a 200x100
        ' bitmap with StartPoint (0,0) and NewSize 100x50 is halved.
        Dim dstRect As New Rectangle(StartPoint.X, StartPoint.Y, SrcBmp.Width, SrcBmp.Height)
        Dim srcRect As New Rectangle(0, 0, NewSize.Width, NewSize.Height)

        Dim RetBmp As New Bitmap(NewSize.Width, NewSize.Height, Imaging.PixelFormat.Format32bppArgb)
        ' Draw the desired portion of the image
        Dim g As Graphics = Graphics.FromImage(RetBmp)

        g.DrawImage(SrcBmp, srcRect, dstRect, GraphicsUnit.Pixel)
        g.Dispose()
        ' Return the resized bitmap
        Return RetBmp
    End Function
    ' Given the complete path, load the picture
    Public Function pic_loader(ByVal fn As String, ByVal msg_show As Boolean) As Bitmap
        ' Starts from the "no" resource image, which is returned whenever the file is missing or
        ' loading fails.
        Dim mypic As Bitmap = My.Resources.no
        Try
            If File.Exists(fn) Then
                Using lfs As New FileStream(fn, FileMode.Open, FileAccess.Read)
                    Using img As Image = System.Drawing.Bitmap.FromStream(lfs)
                        ' Copying into a new Bitmap detaches it from the stream; GDI+ needs the
                        ' stream of a FromStream image to stay open, and both Using blocks close
                        ' it here.
                        mypic = New Bitmap(img)
                    End Using
                End Using
            Else
                If msg_show Then MsgBox("کاربر گرامی: فایل تصویر انتخاب شده موجود نیست", 64, "")
                Return My.Resources.no
            End If
            If Not mypic Is Nothing Then
                Return mypic
            Else
                Return My.Resources.no
            End If
        Catch ex As Exception
            ' Load errors such as a non-image file are shown through major.msg and not rethrown,
            ' and the caller gets the default image.
            public_objects.major.msg(ex.ToString)
        End Try
        Return mypic
    End Function

#End Region

    ''' <summary>
    ''' Picks a random record number and returns column 2 of the first matching salamat_info row. It
    ''' returns a fixed message when that column is null, and an empty string when no row is found
    ''' (the index error is swallowed).
    ''' </summary>
    Public Function hafez_fall() As String
        Dim out As String = ""
        Dim ba As New cyvoroTableAdapters.salamat_infoTableAdapter()
        Dim dt As New cyvoro.salamat_infoDataTable()
        Dim ran As Integer
        Try
            Randomize()
            ' Rnd is in [0,1), so 495*Rnd()+525 lies in [525,1020) and Int gives 525 through 1019.
            ran = Int((495 * Rnd()) + 525)
        Catch ex As Exception
            ran = 629
        End Try
        out = ""
        Try
            ba.FillBy_num(dt, ran)
            If dt.Rows(0)(2) IsNot DBNull.Value Then
                out = dt.Rows(0)(2)
                Return out
            End If
            out = "قادر به گرفتن فال نیستم"
        Catch ex As Exception

        End Try
        Return out
    End Function



    ''' <summary>
    ''' Centres form f in the part of the screen's working area below up_cont and within the width
    ''' minus side_cont. For example, height 1000 with up_cont 100 and form 400 gives
    ''' (1000-100-400)\2+100 = 350, and width 1600 with side 200 and form 800 gives 300.
    ''' </summary>
    Public Sub form_locator(ByVal f As Form, ByVal up_cont As Control, ByVal side_cont As Control)
        Dim screen_height As Integer
        Dim screen_width As Integer
        screen_height = My.Computer.Screen.WorkingArea.Height
        screen_width = My.Computer.Screen.WorkingArea.Width

        Dim vert, hori As Integer

        vert = (screen_height - up_cont.Height - f.Height) \ 2 + up_cont.Height
        hori = (screen_width - side_cont.Width - f.Width) \ 2

        ' Manual start position is needed, or Windows overrides the Location set below when the
        ' form is shown.
        f.StartPosition = FormStartPosition.Manual
        ' When the form is taller than the space left below up_cont, vert falls to or under
        ' up_cont's height, so it is pinned 5 pixels below up_cont instead.
        If vert <= up_cont.Height Then
            vert = up_cont.Height + 5
        End If

        f.Location = New Point(hori, vert)
    End Sub

    ''' <summary>
    ''' Scrolls so row row_count-4 is the first visible row, keeping about four rows above the
    ''' target in view; e.g. 10 gives first row 6, and values under 4 scroll to the top.
    ''' Out-of-range indexes throw and are ignored, and the function always returns an empty string.
    ''' </summary>
    Public Function grid_scroll_mass(dg As DataGridView, row_count As Integer) As String
        Dim scroll_result As String

        scroll_result = ""
        Try
            If row_count >= 4 Then
                dg.FirstDisplayedScrollingRowIndex = row_count - 4
            Else
                dg.FirstDisplayedScrollingRowIndex = 0
            End If
        Catch ex As Exception

        End Try

        Return scroll_result

    End Function

    Public Function IsConnectionAvailable(time_out As Integer, Optional test_url As String = "http://www.sms135.com/") As Boolean
        ' Uses a HttpWebRequest To determine If a page Is available. 
        ' The page should be a Next To nothing
        Dim uri As System.Uri = New System.Uri(test_url)
        Dim WebReq As System.Net.WebRequest  ' Note: this must be System.Net.WebRequest not HttpWebRequest, so to avoid conflict with System.Web.HttpWebRequest 
        Dim WebResp As System.Net.WebResponse
        ' Create a request For the URL. 
        WebReq = System.Net.WebRequest.Create(uri)
        Try
            ' Get the response 
            Application.DoEvents()
            ' Timeout is in milliseconds.
            WebReq.Timeout = time_out
            ' GetResponse also throws on HTTP error statuses, so a reachable server that returns
            ' an error page still counts as unavailable.
            WebResp = WebReq.GetResponse()
            ' If we got a response, close it And Return True 
            WebResp.Close()
            WebReq = Nothing
            Return True
        Catch ex As Exception
            ' If an exception occurred, we Return false.
            ' If you want to differentiate access failures due to network connectivity from
            ' those due to a bad URL, check the exception e to see If it is a WebException, 
            ' And if it Is, check to the WebException's Status property.

            WebReq = Nothing
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Pings test_url with time_out milliseconds through My.Computer.Network.Ping. Any exception,
    ''' such as an unresolvable host, counts as unavailable.
    ''' </summary>
    Public Function IsConnectionAvailable_new(time_out As Integer, test_url As String) As Boolean
        Dim f As Boolean
        Try
            f = My.Computer.Network.Ping(test_url, time_out)
        Catch ex As Exception
            f = False
        End Try
        Return f
    End Function


#Region "Int hint to show the version and upgrade version"
    ''' <summary>
    ''' Sets p as the media player's URL and shows the player form modally. Finally disposes the
    ''' form whether playback succeeds or throws.
    ''' </summary>
    Public Sub movie_player(p As String)
        Dim m As New movie_show
        Try
            m.AxWindowsMediaPlayer1.URL = p
            m.ShowDialog()
        Catch ex As Exception
            msg(ex.ToString)
        Finally
            m.Dispose()
        End Try
    End Sub
#End Region


End Class
