Imports System.IO
Imports Xunit

''' <summary>The prayer-time sidebar's jobs, from its Form1 as the program starts it.</summary>
Public Class QoranStarterTests
    Private ReadOnly belvivel_settings As New belvivel.master
    Private ReadOnly store As New galretia.master

    ''' <summary>
    ''' xUnit builds a new instance of this class for every test, so this copy runs before each one;
    ''' the True overwrite puts back the file from the data folder, whatever an earlier test wrote
    ''' to the copy in the startup folder.
    ''' </summary>
    Public Sub New()
        File.Copy(Path.Combine(Application.StartupPath, "data", "sybevex.stt"), Path.Combine(Application.StartupPath, "sybevex.stt"), True)
    End Sub

    ''' <summary>
    ''' Show raises the form's Load, so its start-up work has run before any assertion.
    ''' </summary>
    Private Shared Function Sidebar() As qoran_starter.Form1
        Dim f As New qoran_starter.Form1
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Closing the sidebar asks for confirmation, and Answering answers that with OK; every
    ''' still-open form is then disposed so nothing opened here carries into the next test.
    ''' </summary>
    Private Shared Sub Quit(ByVal f As Form)
        Answering(Sub() f.Close())
        ' ToList takes a snapshot, since disposing forms changes Application.OpenForms while it is
        ' being walked.
        For Each x In Application.OpenForms.Cast(Of Form).ToList
            x.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub On_load_it_docks_right_and_shows_the_city_date_occasion_and_todays_prayer_times()
        Dim f = Sidebar()
        Assert.Equal(Screen.PrimaryScreen.WorkingArea.Width, f.Right)
        Assert.Equal("اوقات شرعی به افق تهران", Find(Of Label)(f, "ofoq_Label26").Text)
        Dim pc As New Globalization.PersianCalendar
        Assert.Equal(pc.GetDayOfMonth(Now).ToString, Find(Of Label)(f, "day_adad").Text)
        Dim sobh As New Label, toloo As New Label, zohr As New Label, maqreb As New Label, occasion As New Label
        ' The expected times and occasion come from the same monasebat call the sidebar uses for
        ' today's Persian day and month, rather than from fixed values.
        belvivel_settings.monasebat(pc.GetDayOfMonth(Now), pc.GetMonth(Now), occasion, sobh, toloo, zohr, maqreb)
        ' Without this check, two empty texts would make the next comparison pass trivially.
        Assert.NotEqual("", zohr.Text)
        Assert.Equal(zohr.Text, Find(Of Label)(f, "zohr_azan_Label8").Text)
        Assert.Equal(sobh.Text, Find(Of Label)(f, "azan_sobh_Label3").Text)
        Assert.Equal(occasion.Text, Find(Of Label)(f, "monasebat").Text)
        Quit(f)
    End Sub

    ''' <summary>Three ticks of the azan timer in the current minute, made a prayer minute.</summary>
    Private Shared Function ShownAtPrayerMinute(ByVal f As qoran_starter.Form1) As Integer
        Dim shown As Integer = 0
        Dim af = Member(Of Form)(f, "af")
        ' Counts each time af turns visible, across all three ticks.
        AddHandler af.VisibleChanged, Sub() If af.Visible Then shown += 1
        ' Minutes since midnight: at 13:05 this stores 13*60+5 = 785, so the current minute
        ' matches.
        f.GetType.GetField("az1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(f, Now.Hour * 60 + Now.Minute)
        For i = 1 To 3
            Run(f, "azan_timer_Tick", f, EventArgs.Empty)
            ' Pumping messages while the worker is busy lets its completion run on the UI thread
            ' before the next tick.
            While Member(Of System.ComponentModel.BackgroundWorker)(f, "BackgroundWorker1").IsBusy
                Pump(20)
            End While
            ' Hiding after each tick means a repeated showing would raise VisibleChanged again and
            ' be counted.
            af.Hide()
        Next
        Return shown
    End Function

    <Fact>
    Public Sub Azan_shows_once_at_a_prayer_minute_when_cal_setting_turned_it_on()
        Dim f = Sidebar()
        ' Stops the real timer so that only the three ticks driven by ShownAtPrayerMinute run.
        Member(Of Timer)(f, "azan_timer").Stop()
        store.sett_writer2_all(5, "0", "briderex_qoran")
        belvivel_settings.sett_writer2(3, "0")
        Assert.Equal(0, ShownAtPrayerMinute(f))
        ' cal_setting writes the switch through belvivel's settings, which the sidebar reads.
        belvivel_settings.sett_writer2(3, "1")
        ' Three ticks in one minute with the switch on must show exactly once, not three times.
        Assert.Equal(1, ShownAtPrayerMinute(f))
        Quit(f)
    End Sub

    <Fact>
    Public Sub Menus_open_the_calendar_settings_clock_about_reader_and_prayers()
        Dim f = Sidebar()
        ' The click opens a modal dialog, and Answering closes it with OK so that RaiseClick
        ' returns.
        Dim said = Answering(Sub() Member(Of DevComponents.DotNetBar.ButtonItem)(f, "ButtonItem2").RaiseClick())
        Assert.Contains(said, Function(s) s.StartsWith("cal_setting:"))
        said = Answering(Sub() Member(Of DevComponents.DotNetBar.ButtonItem)(f, "ButtonItem20").RaiseClick())
        Assert.Contains(said, Function(s) s.StartsWith("cal_sett:"))
        ' The about form is not modal, so this click is not wrapped in Answering.
        Member(Of DevComponents.DotNetBar.ButtonItem)(f, "ButtonItem26").RaiseClick()
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(x) TypeOf x Is galretia.about_us)
        f.Focus()
        Run(f, "Form1_KeyDown", f, New KeyEventArgs(Keys.F11))
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(x) TypeOf x Is belvivel.qoran_form)
        Run(f, "Form1_KeyDown", f, New KeyEventArgs(Keys.F12))
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(x) TypeOf x Is belvivel.doas)
        ' A second press brings the open reader and prayers to the front.
        Run(f, "Form1_KeyDown", f, New KeyEventArgs(Keys.F11))
        Run(f, "Form1_KeyDown", f, New KeyEventArgs(Keys.F12))
        ' Assert.Single proves the second key presses did not open a new reader or prayers form.
        Assert.Single(Application.OpenForms.Cast(Of Form), Function(x) TypeOf x Is belvivel.qoran_form)
        Assert.Single(Application.OpenForms.Cast(Of Form), Function(x) TypeOf x Is belvivel.doas)
        Quit(f)
    End Sub

    <Fact>
    Public Sub Dictionary_item_starts_the_English_Persian_dictionary()
        Dim f = Sidebar()
        Dim said = Answering(Sub() Member(Of DevComponents.DotNetBar.ButtonItem)(f, "ButtonItem37").RaiseClick())
        ' Starting the dictionary must open no dialog in this process.
        Assert.Empty(said)
        ' Gives the external process time to start before the process list is searched.
        Threading.Thread.Sleep(3000)
        ' The dictionary runs as its own process (under Mono: mono dic_fa_en.exe <argument>); with its argument it
        ' opens a main form and keeps running.
        Dim running = Process.GetProcesses.Where(Function(p) Command_line(p).Contains("dic_fa_en.exe" & vbNullChar & "dic_en_2_farsi2.dll")).ToList
        Try
            Assert.Single(running)
            Assert.False(running(0).HasExited)
        Finally
            ' Killing in Finally stops the dictionary from outliving the test even when an
            ' assertion fails.
            running.ForEach(Sub(p) p.Kill())
        End Try
        Quit(f)
    End Sub

    ''' <summary>
    ''' Returns an empty string when the file cannot be read, for example after the process has
    ''' exited, so such processes never match.
    ''' </summary>
    Private Shared Function Command_line(ByVal p As Process) As String
        Try
            Return File.ReadAllText("/proc/" & p.Id & "/cmdline")
        Catch ex As Exception
            Return ""
        End Try
    End Function

    <Fact>
    Public Sub Hides_to_the_tray_with_its_hint_and_shows_again()
        Dim f = Sidebar()
        store.sett_writer2_all(25, "1", "briderex_qoran")
        Click(f, "Button3")
        Assert.False(f.Visible)
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(x) x.Name = "helpp" AndAlso x.Visible)
        Member(Of ToolStripMenuItem)(f, "نمایشنوارابزارToolStripMenuItem").PerformClick()
        Assert.True(f.Visible)
        Quit(f)
    End Sub

    <Fact>
    Public Sub Exit_asks_first_and_stays_on_cancel()
        Dim f = Sidebar()
        ' Cancel must keep the form, and Single checks that exactly one confirmation was asked.
        Dim said = Answering(Sub() f.Close(), DialogResult.Cancel)
        Assert.Contains("خارج شوید", said.Single)
        Assert.False(f.IsDisposed)
        Assert.True(f.Visible)
        ' After OK the form is disposed, so no Quit call follows.
        said = Answering(Sub() f.Close(), DialogResult.OK)
        Assert.True(f.IsDisposed)
    End Sub
End Class
