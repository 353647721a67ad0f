Imports System.IO
Imports Xunit

''' <summary>The Quran reader's jobs, from belvivel's forms as the program opens them.</summary>
Public Class BelvivelTests
    Private ReadOnly major As New belvivel.master

    ''' <summary>
    ''' xUnit creates a new instance for each test, so this constructor runs before every test. It
    ''' overwrites sybevex.stt in the startup folder with the copy under data. This undoes any
    ''' settings slot an earlier test wrote, such as slot 10 set to "0" or slot 13 set to "Regular".
    ''' </summary>
    Public Sub New()
        ' Each test starts from the default settings, as the settings form's reset leaves them.
        File.Copy(Path.Combine(Application.StartupPath, "data", "sybevex.stt"), Path.Combine(Application.StartupPath, "sybevex.stt"), True)
    End Sub

    ''' <summary>
    ''' Reads 1.htm, the page the reader writes when a surah is chosen. Each call reads the file
    ''' again, so call it after the selection or checkbox change whose output is being checked.
    ''' </summary>
    Private Shared Function Page() As String
        Return File.ReadAllText(Path.Combine(Application.StartupPath, "1.htm"))
    End Function

    ''' <summary>
    ''' The form is shown before it is returned so that its Load handler has run and the lists are
    ''' filled before a test sets a selection.
    ''' </summary>
    Private Shared Function Reader() As belvivel.qoran_form
        Dim f As New belvivel.qoran_form
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub Reader_lists_the_surahs_and_writes_a_chosen_surahs_page_with_the_chosen_translation()
        Dim f = Reader()
        Dim surahs = Find(Of ListBox)(f, "ListBox1")
        Assert.Equal(114, surahs.Items.Count)
        ' The translation is chosen before the surah so the page is written with that translation.
        ' The page then contains its text and not the other translation's.
        Find(Of ComboBox)(f, "ComboBox1").SelectedIndex = 1
        ' The index is zero-based, so 111 selects surah 112. Its verse count label shows 4, and
        ' its page carries anchors up to a4.
        surahs.SelectedIndex = 111
        Assert.Equal("4", Find(Of Label)(f, "ayah_count").Text)
        Dim html As String = Page()
        Assert.Contains("قُلْ هُوَ اللَّهُ أَحَدٌ", html)
        Assert.Contains("بگو او خدای یکتاست", html)
        Assert.DoesNotContain("بگو خداوند یگانه است", html)
        Assert.Contains("id=""a4""", html)

        ' Unchecking the box rewrites the page with the verses only and stores "0" in settings
        ' slot 10.
        Find(Of CheckBox)(f, "CheckBox1").Checked = False
        html = Page()
        Assert.Contains("قُلْ هُوَ اللَّهُ أَحَدٌ", html)
        Assert.DoesNotContain("بگو او خدای یکتاست", html)
        Assert.Equal("0", major.sett_reader2(10))
        f.Close()
    End Sub

    <Fact>
    Public Sub Verses_are_bold_by_the_verse_font_style_with_or_without_translation()
        ' Slot 10 "0" turns the translation off, so the page holds only verses and any bolding can
        ' come only from the verse style in slot 13. The form is opened again after each write
        ' because it reads the settings when shown.
        major.sett_writer2(13, "Regular")
        major.sett_writer2(16, "Bold")
        major.sett_writer2(10, "0")
        Dim f = Reader()
        Find(Of ListBox)(f, "ListBox1").SelectedIndex = 107
        Assert.DoesNotContain("<b>", Page())
        f.Close()
        ' Slot 13 is the only slot that changes between the two openings, so the <b> that now
        ' wraps the verse comes from it.
        major.sett_writer2(13, "Bold")
        f = Reader()
        Find(Of ListBox)(f, "ListBox1").SelectedIndex = 107
        Assert.Contains("<b>إِنَّا أَعْطَيْنَاكَ الْكَوْثَرَ</b>", Page())
        f.Close()
    End Sub

    <Fact>
    Public Sub Verse_playlist_fills_in_order_and_advances_and_repeats_each_verse_as_chosen()
        Dim f = Reader()
        ' Index 112 is surah 113, which has five verses. The playlist has six entries: 001000.mp3
        ' first, then 113001 to 113005 in order.
        Find(Of ListBox)(f, "ListBox1").SelectedIndex = 112
        Dim playlist = Find(Of ListBox)(f, "ListBox2")
        Assert.Equal(6, playlist.Items.Count)
        Assert.EndsWith("001000.mp3", CStr(playlist.Items(0)))
        ' Only file names are compared, so the folder the playlist uses does not matter. Range(1,
        ' 5) formatted with "000" gives 113001.mp3 through 113005.mp3.
        Assert.Equal(Enumerable.Range(1, 5).Select(Function(a) "113" & a.ToString("000") & ".mp3"), playlist.Items.Cast(Of String).Skip(1).Select(Function(p) Path.GetFileName(p)))

        Dim repeat = Find(Of ComboBox)(f, "ComboBox3")
        ' Tag holds the repeat counter. Setting it to 5 before choosing index 1 shows that a new
        ' choice resets it to 0.
        repeat.Tag = 5
        repeat.SelectedIndex = 1
        Assert.Equal(0, CInt(repeat.Tag))
        Dim played As New List(Of String)
        Dim player = Find(Of AxWMPLib.AxWindowsMediaPlayer)(f, "AxWindowsMediaPlayer1")
        ' Adds each file as it reaches the Playing state, so a verse played twice appears twice in
        ' the list.
        AddHandler player.PlayStateChange, Sub(s, e) If e.newState = WMPLib.WMPPlayState.wmppsPlaying Then played.Add(Path.GetFileName(player.URL))
        playlist.SelectedIndex = 1
        ' The loop is bounded by a deadline. Pump(50) lets the player's events run while waiting,
        ' and if time runs out the list of played files becomes the failure message.
        Dim until As Date = Now.AddSeconds(10)
        While playlist.SelectedIndex < 3 AndAlso Now < until
            Pump(50)
        End While
        Assert.True(playlist.SelectedIndex >= 3, String.Join(" ", played))
        ' Two plays ("2 بار") of each verse before the next.
        Assert.True(played.Where(Function(p) p = "113001.mp3").Count >= 2, String.Join(" ", played))
        ' Every play of 113001 comes before the first play of 113002, so a verse's repeats finish
        ' before the next verse starts.
        Assert.True(played.IndexOf("113002.mp3") > played.LastIndexOf("113001.mp3"))
        ' It plays on to the last verse; when that ends the reader stays open.
        until = Now.AddSeconds(20)
        While Not (playlist.SelectedIndex = playlist.Items.Count - 1 AndAlso player.playState = WMPLib.WMPPlayState.wmppsStopped) AndAlso Now < until
            Pump(50)
        End While
        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, player.playState)
        ' Gives any handler that runs after the stop time to act before the form's visibility is
        ' checked.
        Pump(300)
        Assert.True(f.Visible AndAlso Not f.IsDisposed)
        f.Close()
    End Sub

    <Fact>
    Public Sub Search_finds_a_word_anywhere_or_at_the_start_and_jumps_to_the_found_verse()
        Dim f = Reader()
        Dim tabs = Find(Of DevComponents.DotNetBar.TabControl)(f, "TabControl2")
        tabs.SelectedTabIndex = 2
        Dim exact = Find(Of CheckBox)(f, "exact_CheckBox3")
        ' When this box is checked, the search finds the word anywhere (at least 3 hits). When it
        ' is cleared, the word must begin the verse (1 hit).
        exact.Checked = True
        Find(Of TextBox)(f, "TextBox2").Text = "الله"
        Click(f, "Button1")
        Dim anywhere As Integer = CInt(Find(Of Label)(f, "Label8").Text)
        Assert.True(anywhere >= 3)
        ' Down in the search box steps through the hits.
        Find(Of TextBox)(f, "TextBox2").Focus()
        ' Calls the form's KeyDown handler directly with Down. The search binding source moves
        ' from position 0 to 1.
        Run(f, "qoran_form_KeyDown", f, New KeyEventArgs(Keys.Down))
        Assert.Equal(1, Member(Of BindingSource)(f, "QuransesearchBindingSource").Position)
        ' Clearing "exact" searches again at once: now the word must begin the verse.
        exact.Checked = False
        ' No click is needed: changing the box reruns the search.
        Assert.Equal("1", Find(Of Label)(f, "Label8").Text)

        Assert.Equal("112", Find(Of Label)(f, "soorah_numLabel9").Text)
        Assert.Equal("2", Find(Of Label)(f, "ayah_numLabel").Text)
        ' Button3 jumps to the found verse: tab 0, list index 111 (surah 112) and verse position
        ' 1, which is verse 2 counted from zero.
        Click(f, "Button3")
        Assert.Equal(0, tabs.SelectedTabIndex)
        Assert.Equal(111, Find(Of ListBox)(f, "ListBox1").SelectedIndex)
        ' The binding source is read through reflection because it is a non-public property.
        Dim verses = CType(f.GetType.GetProperty("QuranseBindingSource", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), BindingSource)
        Assert.Equal(1, verses.Position)
        f.Close()
    End Sub

    <Fact>
    Public Sub Settings_form_saves_the_colours_and_restores_the_defaults()
        Dim s As New belvivel.qoran_setting
        s.Show()
        ' NetButton1 saves the colour. Slot 20 stores it as the text of its ARGB integer.
        Find(Of DevComponents.DotNetBar.ColorPickerButton)(s, "ColorPickerButton1").SelectedColor = Color.Green
        Click(s, "NetButton1")
        Assert.Equal(Color.Green.ToArgb.ToString, major.sett_reader2(20))

        s = New belvivel.qoran_setting
        s.Show()
        ' NetButton6 resets the settings and reports this in a message box. Slot 20 and the
        ' freshly loaded picker both return to -16777088.
        Dim said = Answering(Sub() Click(s, "NetButton6"))
        Assert.Contains(said, Function(m) m.Contains("حالت اولیه برگشت"))
        Assert.Equal("-16777088", major.sett_reader2(20))
        Assert.Equal(Color.FromArgb(-16777088), Find(Of DevComponents.DotNetBar.ColorPickerButton)(s, "ColorPickerButton1").SelectedColor)
        s.Close()
    End Sub

    <Fact>
    Public Sub Calendar_settings_list_the_cities_and_save_city_azan_switch_and_voice()
        Dim c As New belvivel.cal_setting
        c.Show()
        ' Checks that the checkbox and panel lie inside the client area, which means they are laid
        ' out where they can be seen.
        For Each shown In {"CheckBox1", "Panel1"}
            Assert.True(c.ClientRectangle.Contains(Find(Of Control)(c, shown).Bounds), shown)
        Next
        Dim cities = Find(Of ComboBox)(c, "ComboBox2")
        Assert.Equal(6, cities.Items.Count)
        ' 11 is the city stored in the reset default settings.
        Assert.Equal(11, CInt(cities.SelectedValue))
        ' Each change is saved at once with no save button: the city goes to slot 2, the azan
        ' switch to slot 3, and the voice index to slot 4.
        cities.SelectedValue = 3
        Assert.Equal("3", major.sett_reader2(2))
        Find(Of CheckBox)(c, "CheckBox1").Checked = True
        Assert.Equal("1", major.sett_reader2(3))
        Find(Of ComboBox)(c, "ComboBox1").SelectedIndex = 1
        Assert.Equal("1", major.sett_reader2(4))
        ' Voice index 1 plays azan\2.wma, so the file number is one more than the index.
        Assert.EndsWith("azan\2.wma", Find(Of AxWMPLib.AxWindowsMediaPlayer)(c, "AxWindowsMediaPlayer1").URL)
        ' The city name follows the value 3 just written to slot 2.
        Assert.Equal("شیراز", major.city_name_local())
        c.Close()
    End Sub

    <Fact>
    Public Sub Prayers_form_plays_the_chosen_prayer()
        Dim d As New belvivel.doas
        d.Show()
        Find(Of ListBox)(d, "ListBox1").SelectedIndex = 1
        Assert.Equal("زیارت عشورا", Find(Of Control)(d, "selected_doa").Text)
        Dim player = Find(Of AxWMPLib.AxWindowsMediaPlayer)(d, "AxWindowsMediaPlayer1")
        Assert.EndsWith("doas\1.wma", player.URL)
        Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)
        d.Close()
    End Sub

    <Fact>
    Public Sub Test_form_opens_the_reader_prayers_phone_list_and_shows_the_occasion_and_times_of_1_1()
        Dim f As New belvivel.Form1
        f.Show()
        ' Button1, Button3 and Button5 open the reader, the prayers form and the phone list.
        ' Button4 fills the occasion and time labels.
        Click(f, "Button1")
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(x) TypeOf x Is belvivel.qoran_form)
        Click(f, "Button3")
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(x) TypeOf x Is belvivel.doas)
        Click(f, "Button4")
        Assert.Equal("آغاز نوروز", Find(Of Label)(f, "Label1").Text)
        Assert.Matches("^\d\d:\d\d$", Find(Of Label)(f, "Label2").Text)
        Click(f, "Button5")
        Dim phones = Application.OpenForms.Cast(Of Form).OfType(Of belvivel.tell_list_form).Single
        Assert.Equal(4, Find(Of DataGridView)(phones, "DataGridView1").Rows.Count)
        ' ToList copies the open forms first, because closing a form changes OpenForms while it is
        ' being enumerated.
        For Each x In Application.OpenForms.Cast(Of Form).ToList
            x.Close()
        Next
    End Sub

    <Fact>
    Public Sub Prayer_times_move_by_the_citys_offset()
        Dim sobh As New Label, toloo As New Label, zohr As New Label, maqreb As New Label, occasion As New Label
        ' City 11 gives the reference times. The same date (24, 9) is then computed for city 1.
        major.sett_writer2(2, "11")
        major.monasebat(24, 9, occasion, sobh, toloo, zohr, maqreb)
        Assert.Equal("روز کتاب خوانی", occasion.Text)
        Dim tehran As String = zohr.Text
        major.sett_writer2(2, "1")
        major.monasebat(24, 9, occasion, sobh, toloo, zohr, maqreb)
        ' City 1's noon comes 23 minutes before city 11's.
        Assert.Equal(TimeSpan.Parse(tehran).Add(TimeSpan.FromMinutes(-23)), TimeSpan.Parse(zohr.Text))
        ' Adds minutes to an H:mm time and returns zero-padded HH:mm: 4:54 plus 15 gives 05:09.
        Assert.Equal("05:09", major.oqat_shari_diff_calc("4:54", 15))
    End Sub

    <Fact>
    Public Sub Azan_window_plays_the_chosen_voice_and_hides_when_closed()
        major.sett_writer2(4, "1")
        Dim a As New belvivel.azan_form
        a.Show()
        Assert.EndsWith("azan\2.wma", Find(Of AxWMPLib.AxWindowsMediaPlayer)(a, "AxWindowsMediaPlayer1").URL)
        ' Close only hides the form, so the same instance can be shown again. Dispose ends it.
        a.Close()
        Assert.False(a.IsDisposed)
        Assert.False(a.Visible)
        a.Show()
        Assert.True(a.Visible)
        a.Dispose()
    End Sub
End Class
