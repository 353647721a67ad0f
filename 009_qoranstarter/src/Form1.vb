' Form1 is a sidebar pinned to the right edge of the screen that shows today's Persian-calendar
' date and times read from labels, and pops up an alert form at three of those times. On load it
' sizes and docks itself, fills the labels through monasebatt and di, converts three time labels
' into minutes of the day (az1-az3), then starts azan_timer. Each tick turns the clock into a
' minute value and passes it to BackgroundWorker1. The worker clears the once-per-time flags
' (settings 5-7) outside those minutes, while the tick shows af when a flag is 0 and then sets it
' to 1. Settings dialogs that change the times must be followed by monasebatt and then a recompute
' of az1-az3, in that order.
Imports public_objects
Imports Softgroup.NetButton


Public Class Form1

    ''' <summary>
    ''' Shared helper used for the city name and for splitting time text into hour and minute in
    ''' azan; monasebatt uses its own separate instance for the times.
    ''' </summary>
    Public oq As New belvivel.master

    ''' <summary>
    ''' A single alert form reused for all three times, so a second alert brings the same window
    ''' forward instead of opening another.
    ''' </summary>
    Dim af As New belvivel.azan_form
    ''' <summary>
    ''' Last clock text and its minute value from azan_timer_Tick, kept between ticks.
    ''' </summary>
    Dim aaa As String
    Dim iii As Integer
    ''' <summary>
    ''' Minutes since midnight for the three labelled times, e.g. 05:12 becomes 312; they are valid
    ''' only after monasebatt has filled the labels they are read from.
    ''' </summary>
    Dim az1, az2, az3 As Integer
    Private Sub f11NetButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton3.Click
        ' Static keeps one Quran window per form; it is rebuilt only after the user closes it,
        ' because a closed form is disposed and cannot be shown again.
        Static fq As belvivel.qoran_form
        If fq Is Nothing OrElse fq.IsDisposed Then fq = New belvivel.qoran_form
        If fq.Visible Then
            fq.BringToFront()
        Else
            fq.Show()
        End If
    End Sub

    Private Sub f12NetButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton4.Click
        Static dd As belvivel.doas
        If dd Is Nothing OrElse dd.IsDisposed Then dd = New belvivel.doas
        If dd.Visible Then
            dd.BringToFront()
        Else
            dd.Show()
        End If
    End Sub

    ''' <summary>
    ''' Passes today's Persian day and month plus the four time labels to master.monasebat;
    ''' Form1_Load and the settings handlers read those labels back right after this call.
    ''' </summary>
    Sub monasebatt()
        Dim om As New belvivel.master
        Dim dd As New System.Globalization.PersianCalendar

        ofoq_Label26.Text = "اوقات شرعی به افق " & oq.city_name_local()
        om.monasebat(dd.GetDayOfMonth(Now.Date), dd.GetMonth(Now.Date), monasebat, azan_sobh_Label3, toloo_Label4, zohr_azan_Label8, maqreb_azanLabel24)
    End Sub


    Private Sub Form1_ClientSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ClientSizeChanged

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only OK lets the close go ahead; any other answer sets e.Cancel. The Escape key and the
        ' exit menu call Me.Close, so they also pass through this prompt.
        If MsgBox("کاربر گرامی : آیا میخواهیداز برنامه خارج شوید؟", MsgBoxStyle.OkCancel, "خروج از برنامه") = MsgBoxResult.Ok Then
            Exit Sub
        End If
        e.Cancel = True

    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Keys are ignored while an MDI child is active, so that child's own handling of F11,
            ' F12 and Escape is not overridden.
            If Not IsNothing(Me.ActiveMdiChild) Then
                Exit Sub
            End If

            Select Case e.KeyCode
                Case Keys.F11
                    ' F11 and F12 reuse the button handlers, so a window opened by key or by click
                    ' is the same single instance.
                    f11NetButton3_Click(sender, e)

                Case Keys.F12
                    f12NetButton4_Click(sender, e)

                Case Keys.Escape
                    If MsgBox("آیا مطمئن هستید می خواهید از برنامه خارج شوید؟", MsgBoxStyle.OkCancel, "خروج از برنامه") = MsgBoxResult.Ok Then
                        Me.Close()
                    End If

            End Select


        Catch ex As Exception

        End Try
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Any failure while setting the button library licence is ignored so the form still
            ' loads.
            License.LicenseKey = "YOUR-NETBUTTON-LICENSE-KEY"
            License.LicenseName = "ExampleLicensee"
            License.LicenseUser = "licensee@company.example"
        Catch ex As Exception

        End Try

        sizer()
        monasebatt()
        ' PC is a throwaway control: it receives the full yyyy/MM/dd text from datee, which
        ' therefore never appears on screen.
        Dim PC As New Control
        di(PC, day_adad, day_persiaLabel15, year_adad, month_persia)

        ' Must come after monasebatt, because each value is parsed from the text that call left in
        ' the label.
        az1 = azan(azan_sobh_Label3.Text)
        az2 = azan(zohr_azan_Label8.Text)
        az3 = azan(maqreb_azanLabel24.Text)


        ' Fixes the width at 203; the sizer call below keeps that width and stretches the height
        ' to the screen's working area.
        Me.Size = New Size(203, 738)

        sizer()
        azan_timer.Start()
        ' Asks every window titled briderex_novin to close. CloseMainWindow only sends a close
        ' request, which that program may refuse.
        briderex_killer("briderex_novin")
    End Sub

    ''' <summary>
    ''' Keeps the current width, takes the working-area height and puts the form at the top right.
    ''' For a 1366x728 working area and width 203, the size becomes 203x728 at (1163, 0).
    ''' </summary>
    Public Sub sizer()
        Dim w, h As Integer
        w = Me.Size.Width : h = My.Computer.Screen.WorkingArea.Height

        Me.Size = New Size(w, h)
        Me.Location = New Point(My.Computer.Screen.WorkingArea.Width - Me.Width, 0)
    End Sub

    Sub di(ByVal today_date As Control, ByVal day_adad As Control, ByVal day_name As Control, ByVal year As Control, ByVal month_persia As Control)
        datee(day_name, today_date)
        datee_sidebar(day_adad, day_name, year, month_persia)
    End Sub
    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Dim cs As New belvivel.cal_setting
        cs.ShowDialog()
        monasebatt()
        az1 = azan(azan_sobh_Label3.Text)
        az2 = azan(zohr_azan_Label8.Text)
        az3 = azan(maqreb_azanLabel24.Text)

    End Sub
    ''' <summary>
    ''' Writes the weekday name to day_name and "year/month/day" with a two-digit month and day to
    ''' today_date, e.g. 1402/07/05; the return value is always empty. The variable named year holds
    ''' the month number.
    ''' </summary>
    Function datee(ByVal day_name As Control, ByVal today_date As Control) As String
        Dim eventdd, eventmm As String
        Dim d, year As Integer
        Dim dayname As String

        Dim myCal As New Globalization.PersianCalendar
        d = myCal.GetDayOfMonth(Date.Today)
        year = myCal.GetMonth(Date.Today)

        Dim yearr As Integer = myCal.GetYear(Date.Today)

        ' Cases follow DayOfWeek, 0 for Sunday through 6 for Saturday, so each number gets the
        ' matching Persian weekday name.
        Select Case myCal.GetDayOfWeek(Date.Today)

            Case 0
                dayname = "یکشنبه"
                day_name.Text = dayname
            Case 1
                dayname = "دوشنبه"
                day_name.Text = dayname
            Case 2
                dayname = "سه شنبه"
                day_name.Text = dayname
            Case 3
                dayname = "چهار شنبه"
                day_name.Text = dayname
            Case 4
                dayname = "پنجشنبه"
                day_name.Text = dayname
            Case 5
                dayname = "جمعه"
                day_name.Text = dayname
            Case 6
                dayname = "شنبه"
                day_name.Text = dayname
        End Select

        eventmm = ""
        eventdd = ""

        If year < 10 Then
            eventmm = "0" + year.ToString
        Else
            ' Option Strict is off here, so the Integer is converted to text implicitly; the same
            ' happens with d below.
            eventmm = year
        End If


        If d < 10 Then
            eventdd = "0" + d.ToString
        Else
            eventdd = d
        End If
        today_date.Text = yearr.ToString & "/" & eventmm & "/" & eventdd
        Return ""
    End Function
    ''' <summary>
    ''' Fills the sidebar controls: weekday name, the year, the month name and the day number
    ''' without padding. The month number is first padded to two digits because the name lookup
    ''' matches text such as "07", not 7.
    ''' </summary>
    Function datee_sidebar(ByVal day_adad As Control, ByVal day_name As Control, ByVal yearr As Control, ByVal month_persia As Control) As String
        Dim eventdd, eventmm As String
        Dim d, year As Integer
        Dim dayname As String

        Dim myCal As New Globalization.PersianCalendar
        d = myCal.GetDayOfMonth(Date.Today)
        year = myCal.GetMonth(Date.Today)

        Dim year_pp As Integer = myCal.GetYear(Date.Today)

        Select Case myCal.GetDayOfWeek(Date.Today)

            Case 0
                dayname = "یکشنبه"
                day_name.Text = dayname
            Case 1
                dayname = "دوشنبه"
                day_name.Text = dayname
            Case 2
                dayname = "سه شنبه"
                day_name.Text = dayname
            Case 3
                dayname = "چهار شنبه"
                day_name.Text = dayname
            Case 4
                dayname = "پنجشنبه"
                day_name.Text = dayname
            Case 5
                dayname = "جمعه"
                day_name.Text = dayname
            Case 6
                dayname = "شنبه"
                day_name.Text = dayname
        End Select
        eventdd = ""

        If year < 10 Then
            eventdd = "0" + year.ToString
        Else
            eventdd = year
        End If

        Select Case eventdd
            Case "01"
                eventdd = "فروردین"
            Case "02"
                eventdd = "اردیبهشت"
            Case "03"
                eventdd = "خرداد"
            Case "04"
                eventdd = "تیر"
            Case "05"
                eventdd = "مرداد"
            Case "06"
                eventdd = "شهریور"
            Case "07"
                eventdd = "مهر"
            Case "08"
                eventdd = "آبان"
            Case "09"
                eventdd = "آذر"
            Case "10"
                eventdd = "دی"
            Case "11"
                eventdd = "بهمن"
            Case "12"
                eventdd = "اسفند"


        End Select

        eventmm = ""
        If d < 10 Then
            eventmm = "0" + d.ToString
        Else
            eventmm = d
        End If

        yearr.Text = year_pp.ToString
        month_persia.Text = eventdd
        day_adad.Text = d.ToString
        Return ""
    End Function
    ''' <summary>
    ''' Returns "weekday-yyyy/MM/dd" for today. If reading the date parts failed, they would stay 0
    ''' and show as "00".
    ''' </summary>
    Function datee_simple() As String
        Dim eventdd, eventmm As String
        Dim d, year As Integer
        Dim dayname As String

        Dim myCal As New Globalization.PersianCalendar

        Dim year_pp As Integer

        Try
            d = myCal.GetDayOfMonth(Date.Today)
            year = myCal.GetMonth(Date.Today)
            year_pp = myCal.GetYear(Date.Today)
        Catch ex As Exception

        End Try


        dayname = ""
        Select Case myCal.GetDayOfWeek(Date.Today)

            Case 0
                dayname = "یکشنبه"
            Case 1
                dayname = "دوشنبه"
            Case 2
                dayname = "سه شنبه"
            Case 3
                dayname = "چهار شنبه"
            Case 4
                dayname = "پنجشنبه"
            Case 5
                dayname = "جمعه"
            Case 6
                dayname = "شنبه"
        End Select
        eventmm = ""
        eventdd = ""

        If year < 10 Then
            eventmm = "0" + year.ToString
        Else
            eventmm = year
        End If


        If d < 10 Then
            eventdd = "0" + d.ToString
        Else
            eventdd = d
        End If
        Dim cccc As String
        cccc = dayname.ToString & "-" & year_pp.ToString & "/" & eventmm.ToString & "/" & eventdd.ToString
        Return cccc
    End Function
    ''' <summary>
    ''' Same text as datee_simple, but for a date given as a string. The string is converted to a
    ''' Date with the current culture's rules; if that fails, a fixed Persian error text is returned
    ''' through the skip label.
    ''' </summary>
    Function datee_simple2(ByVal input_date As String) As String
        Dim eventdd, eventmm As String
        Dim d, year As Integer
        Dim dayname As String
        Dim kk As Date
        Dim cccc As String
        Dim year_pp As Integer

        Dim myCal As New Globalization.PersianCalendar
        Try
            kk = input_date
        Catch f As Exception
            cccc = "غیر مجاز"
            GoTo skip
        End Try

        Try
            d = myCal.GetDayOfMonth(kk)
            year = myCal.GetMonth(kk)
            year_pp = myCal.GetYear(kk)
        Catch f As Exception

        End Try


        dayname = ""
        Select Case myCal.GetDayOfWeek(kk)

            Case 0
                dayname = "یکشنبه"
            Case 1
                dayname = "دوشنبه"
            Case 2
                dayname = "سه شنبه"
            Case 3
                dayname = "چهار شنبه"
            Case 4
                dayname = "پنجشنبه"
            Case 5
                dayname = "جمعه"
            Case 6
                dayname = "شنبه"
        End Select

        eventmm = ""
        eventdd = ""

        If year < 10 Then
            eventmm = "0" + year.ToString
        Else
            eventmm = year
        End If


        If d < 10 Then
            eventdd = "0" + d.ToString
        Else
            eventdd = d
        End If

        cccc = dayname & "-" & year_pp.ToString & "/" & eventmm & "/" & eventdd
skip:
        Return cccc
    End Function
    ''' <summary>
    ''' Turns a "yyyy/MM/dd" string into a single day count, reading fixed positions: characters
    ''' 1-4, 6-7 and the last two. An empty string gives 0; non-digits make CInt throw.
    ''' </summary>
    Function day_of_year(ByVal datee As String) As Integer
        If datee = "" Then Return 0
        Dim strd As Integer
        Dim ddd, mmm As Integer

        strd = 0
        ddd = CInt(Strings.Left(datee, 4))
        mmm = CInt(Mid(datee, 6, 2))
        strd = CInt(Strings.Right(datee, 2))


        ' Months 1-6 count 31 days and 7-12 count 30: the integer divisions add one for each of 8
        ' to 12 that is not above the month, i.e. month minus 7. For 1402/08/10: 1402*365 =
        ' 511730, plus 7*31-1 = 216, plus 10 gives 511956. Years count as 365 days each.
        Return ddd * 365 + (mmm - 1) * 31 - (mmm \ 8 + mmm \ 9 + mmm \ 10 + mmm \ 11 + mmm \ 12) + strd
    End Function

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' Val gives 0 for missing or non-numeric text, so the help form appears only when
            ' setting 25 reads exactly 1; the form is hidden even if reading fails.
            Dim gg As Integer = Val(sett_reader2_all(25, "briderex_qoran"))
            If gg = 1 Then helpp.Show()

        Catch ex As Exception

        End Try
        Me.Hide()

        Exit Sub

    End Sub

    Private Sub نمایشنوارابزارToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles نمایشنوارابزارToolStripMenuItem.Click
        ' Re-docks before showing, in case the working area changed while hidden.
        sizer()
        Me.Show()
    End Sub

    Private Sub خروجازبرنامهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles خروجازبرنامهToolStripMenuItem.Click
        If MsgBox("آیا مطمئن هستید می خواهید از برنامه خارج شوید؟", MsgBoxStyle.OkCancel, "خروج از برنامه") = MsgBoxResult.Ok Then
            Me.Close()
        End If
    End Sub
    
    
    Private Sub مخفینمودننوارابزارToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles مخفینمودننوارابزارToolStripMenuItem.Click

        Try
            Dim gg As Integer = Val(sett_reader2_all(25, "briderex_qoran"))
            If gg = 1 Then helpp.Show()

        Catch ex As Exception

        End Try
        Me.Hide()
        Exit Sub
    End Sub


    ''' <summary>
    ''' Converts time text to minutes since midnight, e.g. 12:30 gives 750. If parsing throws, az
    ''' stays 0, the same value as 00:00.
    ''' </summary>
    Function azan(ByVal timee As String) As Integer
        Dim saat_az, daqiqe_azaan, az As Integer
        Try
            daqiqe_azaan = oq.oqat_shari_minutee(timee)
            saat_az = oq.oqat_shari_hour(timee)
            az = saat_az * 60 + daqiqe_azaan
        Catch ex As Exception
        End Try
        Return az
    End Function


    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            ' Compared as minutes of the day with az1-az3, e.g. 19:05 is 1145. The tick passes
            ' the same minute it checks, so both see one value.
            Dim cur As Integer = CInt(e.Argument)

            ' During a matching minute the flags are left alone, so the tick's check sees the flag
            ' it set and does not show the alert again in that minute.
            If az1 = cur Or az2 = cur Or az3 = cur Then

            Else
                ' Outside every alert minute all three flags go back to 0, so each alert can fire
                ' again the next time its minute comes round.
                sett_writer2_all(5, "0", "briderex_qoran")
                sett_writer2_all(6, "0", "briderex_qoran")
                sett_writer2_all(7, "0", "briderex_qoran")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub azan_timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles azan_timer.Tick

        Dim bb As Integer

        Try
            ' Setting 3 of sybevex switches alerts: 0 ends the tick here. If the read throws, the
            ' timer is stopped but this tick still goes on to the check below.
            bb = Val(sett_reader2_all(3, "sybevex"))
            If bb = 0 Then Exit Sub

        Catch ex As Exception
            azan_timer.Stop()
        End Try

        ' A tick is skipped while the previous worker run is still going, since RunWorkerAsync
        ' throws on a busy worker.
        If BackgroundWorker1.IsBusy <> True Then
            aaa = Format(Now(), "HH:mm")
            iii = azan(aaa)
            BackgroundWorker1.RunWorkerAsync(iii)
            Try


                ' iii is set just above and passed to the worker, so this Select and the worker
                ' check the same minute. With a 45 s interval at least
                ' one tick falls in each minute.
                Select Case iii
                    ' Case values are checked in order, so if two times share a minute only the
                    ' first matching flag and branch are used. Flags 5, 6 and 7 belong to az1, az2
                    ' and az3.
                    Case az1
                        If Val(sett_reader2_all(5, "briderex_qoran")) = 0 Then
                            af.Show()
                            af.BringToFront()
                            sett_writer2_all(5, "1", "briderex_qoran")

                        End If
                    Case az2
                        If Val(sett_reader2_all(6, "briderex_qoran")) = 0 Then

                            af.Show()
                            af.BringToFront()
                            sett_writer2_all(6, "1", "briderex_qoran")
                        End If

                    Case az3
                        If Val(sett_reader2_all(7, "briderex_qoran")) = 0 Then

                            af.Show()
                            af.BringToFront()
                            sett_writer2_all(7, "1", "briderex_qoran")
                        End If
                End Select
            Catch ex As Exception
                ' Any failure while reading settings or showing the alert stops the timer, and no
                ' further alerts fire this session.
                azan_timer.Stop()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the date labels and monasebatt after the dialog but leaves az1-az3 as they were;
    ''' ButtonItem4 and ButtonItem2 recompute them.
    ''' </summary>
    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        Dim cs As New belvivel.cal_sett
        cs.ShowDialog()
        Dim PC As New Control
        di(PC, day_adad, day_persiaLabel15, year_adad, month_persia)
        monasebatt()
    End Sub

    Private Sub ButtonItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem19.Click
        Try
            ' The path is relative to the program's folder; Process.Start throws when the file is
            ' missing, which is reported instead.
            System.Diagnostics.Process.Start(Application.StartupPath & "\data\good_note.htm")
        Catch ex As Exception
            MsgBox("فایل مورد نظر نصب نشده است")
        End Try

    End Sub

 
    Private Sub ButtonItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem26.Click
        ' A new About form is shown without a modal dialog on each click.
        Call New galretia.about_us().Show()
    End Sub
    ''' <summary>
    ''' Titles must match exactly. Any exception during the loop shows a general message and then
    ''' the exception text; the return value is always empty.
    ''' </summary>
    Function briderex_killer(ByVal f As String) As String

        Dim PlistOrig As Process() = Process.GetProcesses
        Try
            For Each seperateprocess In PlistOrig
                If seperateprocess.MainWindowTitle = f Then
                    seperateprocess.CloseMainWindow()
                End If

            Next
        Catch ex As Exception
            MsgBox("کاربر گرامی : بعلت نقص در ویندوز شما قادر به اجرای برنامه نیستم.لطفا مجدادا تلاش نمایید")
            MsgBox(ex.Message)
        End Try

        Return ""
    End Function
    Private Sub ButtonItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem37.Click
        Try
            ' Starts the dictionary program with the dll name as its command-line argument.
            System.Diagnostics.Process.Start(Application.StartupPath & "\dic_fa_en.exe", "dic_en_2_farsi2.dll")
        Catch ex As Exception
            MsgBox("فایل مورد نظر نصب نشده است")
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as ButtonItem4: dialog, monasebatt, then the three minute values read from the
    ''' refreshed labels.
    ''' </summary>
    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        Dim cs As New belvivel.cal_setting
        cs.ShowDialog()
        monasebatt()
        az1 = azan(azan_sobh_Label3.Text)
        az2 = azan(zohr_azan_Label8.Text)
        az3 = azan(maqreb_azanLabel24.Text)

    End Sub

    ''' <summary>
    ''' Only shows the dialog; unlike ButtonItem1 it does not refresh the date labels afterwards.
    ''' </summary>
    Private Sub ButtonItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem20.Click
        Dim cs As New belvivel.cal_sett
        cs.ShowDialog()
        Exit Sub

    End Sub

    Private Sub ButtonItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem25.Click
        Try
            System.Diagnostics.Process.Start(Application.StartupPath & "\hafez_fall.exe")
        Catch ex As Exception
            MsgBox("فایل مورد نظر نصب نشده است")
        End Try
    End Sub
End Class
