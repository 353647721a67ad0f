Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite
Imports Xunit

''' <summary>The nine dictionaries' jobs, each from the form that its command-line argument selects.</summary>
Public Class DictionaryTests
    ''' <summary>
    ''' The dictionary forms are created by name from this assembly.
    ''' </summary>
    Private Shared ReadOnly dictionaries As Assembly = GetType(dics_ns.dics_ds).Assembly
    Private ReadOnly store As New galretia.master

    ''' <summary>
    ''' Runs before every test. It writes the slots under the program name "olampus", where the
    ''' dictionaries read them.
    ''' </summary>
    Public Sub New()
        ' The session slots that the suite's login writes (user, user code, date) and the card group (7, 8).
        store.sett_writer2_all(2, "مدیر", "olampus")
        store.sett_writer2_all(3, "1", "olampus")
        store.sett_writer2_all(4, "1405/09/24", "olampus")
        store.sett_writer2_all(7, "1", "olampus")
        store.sett_writer2_all(8, "لغات", "olampus")
    End Sub

    ''' <summary>
    ''' Counts rows in table s0 of dics.db. This checks that adding or removing a card changes the
    ''' stored table and not only the grid.
    ''' </summary>
    Private Shared Function Cards() As Long
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(Application.StartupPath, "data", "base", "dics.db"))
            cn.Open()
            Return CLng(New SqliteCommand("SELECT COUNT(*) FROM s0", cn).ExecuteScalar())
        End Using
    End Function

    ''' <summary>
    ''' OnKeyDown is protected, so it is called through reflection as if the key had been pressed on
    ''' the form. F2 adds a card, F6 speaks and F9 stops.
    ''' </summary>
    Private Shared Sub Press(ByVal f As Form, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {New KeyEventArgs(key)})
    End Sub

    <Theory>
    <InlineData("dic_fa_ar", "كت", "تا", "كتاب", "کتاب", 1)>
    <InlineData("dic_fa_en", "boo", "ook", "book", "کتاب", 2)>
    <InlineData("dic_fa_en_complete", "boo", "ook", "book", "کتاب", 2)>
    <InlineData("dic_fa_fin", "kirj", "irj", "kirja", "کتاب", 2)>
    <InlineData("dic_fa_fr", "liv", "ivr", "livre", "کتاب", 1)>
    <InlineData("dic_fa_ger", "Buch", "uch", "Buch", "کتاب", 2)>
    <InlineData("dic_fa_ita", "libr", "ibr", "libreria", "کتاب فروشی", 2)>
    <InlineData("dic_fa_spa", "libr", "ibr", "librería", "کتاب فروشی", 2)>
    <InlineData("dic_fa_swe", "bok", "ok", "bok", "کتاب", 2)>
    Public Sub Dictionary_searches_both_ways_and_keeps_the_word_as_a_Leitner_card(ByVal form_name As String, ByVal prefix As String, ByVal inside As String, ByVal front As String, ByVal back As String, ByVal prefix_rows As Integer)
        Dim f = CType(Activator.CreateInstance(dictionaries.GetType("dics_ns." & form_name)), Form)
        f.Show()
        Dim results = Find(Of DataGridView)(f, "DataGridViewX2")
        Find(Of TextBox)(f, "TextBox1").Text = prefix
        Assert.Equal(prefix_rows, results.Rows.Count)
        ' The card fields follow the current row.
        Assert.Equal(front, Find(Of TextBox)(f, "TextBox5").Text)
        Assert.Equal(back, Find(Of TextBox)(f, "TextBox2").Text)
        ' The text occurs inside the word but not at its start, so a search that matches only the
        ' start of the word finds no rows.
        Find(Of TextBox)(f, "TextBox1").Text = inside
        Assert.Equal(0, results.Rows.Count)
        Find(Of CheckBox)(f, "CheckBox1").Checked = True
        ' The text is changed twice so the second change raises TextChanged with a new value. The
        ' search then reruns with the checkbox now checked.
        Find(Of TextBox)(f, "TextBox1").Text = inside & " "
        Find(Of TextBox)(f, "TextBox1").Text = inside
        Assert.Equal(prefix_rows, results.Rows.Count)

        Dim before As Long = Cards()
        Press(f, Keys.F2)
        Dim added = Find(Of DataGridView)(f, "DataGridViewX3")
        Assert.Equal(1, added.Rows.Count)
        Assert.Equal(front, CStr(added.Rows(0).Cells(0).Value))
        Assert.Equal(before + 1, Cards())
        ' A click on column 2 of row 0 adds that result as a card. The grid now has two rows and
        ' the table two more cards than before.
        Run(f, "DataGridViewX2_CellContentClick", results, New DataGridViewCellEventArgs(2, 0))
        Assert.Equal(2, added.Rows.Count)
        Assert.Equal(before + 2, Cards())

        Dim tabs = Find(Of DevComponents.DotNetBar.TabControl)(f, "TabControl2")
        ' Switches to whichever tab is not current, so a tab change always happens.
        tabs.SelectedTabIndex = If(tabs.SelectedTabIndex = 0, 1, 0)
        Assert.True(Find(Of DataGridView)(f, "DataGridViewX4").Rows.Count >= 2)

        ' A click on column 3 of the first card row removes that card.
        Run(f, "DataGridViewX3_CellContentClick", added, New DataGridViewCellEventArgs(3, 0))
        Assert.Equal(1, added.Rows.Count)
        Assert.Equal(before + 1, Cards())

        ' The second tab searches the other way: typing the back word finds the front word.
        Find(Of TabControl)(f, "TabControl1").SelectedIndex = 1
        Find(Of CheckBox)(f, "CheckBox2").Checked = False
        Find(Of TextBox)(f, "TextBox4").Text = back
        Assert.Equal(back, Find(Of TextBox)(f, "TextBox6").Text)
        Assert.Equal(front, Find(Of TextBox)(f, "TextBox3").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Cards_start_at_one_on_an_empty_card_table()
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(Application.StartupPath, "data", "base", "dics.db"))
            cn.Open()
            ' Empties the card table. Each dictionary's first card must then be number 1, and
            ' removing it afterwards leaves the table empty again for the next dictionary.
            Call New SqliteCommand("DELETE FROM s0", cn).ExecuteNonQuery()
        End Using
        For Each word In {"dic_fa_en_complete:bo", "dic_fa_fin:k", "dic_fa_spa:l", "dic_fa_swe:b"}
            Dim f = CType(Activator.CreateInstance(dictionaries.GetType("dics_ns." & word.Split(":"c)(0))), Form)
            f.Show()
            Find(Of TextBox)(f, "TextBox1").Text = word.Split(":"c)(1)
            Run(f, "f21NetButton1_Click", f, EventArgs.Empty)
            Assert.True(1 = Find(Of DataGridView)(f, "DataGridViewX3").Rows.Count, word)
            Assert.Equal(1, CInt(Find(Of DataGridView)(f, "DataGridViewX3").Rows(0).Cells(2).Value))
            Run(f, "DataGridViewX3_CellContentClick", Find(Of DataGridView)(f, "DataGridViewX3"), New DataGridViewCellEventArgs(3, 0))
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub Arabic_dictionary_clears_its_own_results_on_a_tab_change()
        Dim f As New dics_ns.dic_fa_ar
        f.Show()
        Find(Of TextBox)(f, "TextBox1").Text = "كت"
        Assert.Equal(1, Find(Of DataGridView)(f, "DataGridViewX2").Rows.Count)
        Find(Of TabControl)(f, "TabControl1").SelectedIndex = 1
        Assert.Equal(0, Member(Of dics_ns.dics_ds)(f, "Dics_ds").dic_ar2far.Rows.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub Speaks_the_front_with_the_saved_voice_settings_and_stops()
        ' The shared speech engine is read from the field tts through reflection.
        Dim tts = CType(dictionaries.GetType("dics_ns.master").GetField("tts").GetValue(Nothing), TTSObj.TTSEngine)
        Dim s As New dics_ns.speech_setting
        s.Show()
        Assert.True(Find(Of ComboBox)(s, "voice_ComboBox1").Items.Count > 0)
        Find(Of TrackBar)(s, "speed_TrackBar1").Value = 3
        Find(Of ComboBox)(s, "voice_ComboBox1").SelectedIndex = 0
        Dim said = Answering(Sub() Click(s, "Button2"))
        Assert.Contains("ذخیره شد", said.Single)
        Assert.Equal("3", store.sett_reader2_all(21, "olampus"))
        s.Close()

        Dim wav As String = Path.Combine(Path.GetTempPath, "front.wav")
        File.Delete(wav)
        ' Speech goes to a file so its size can be checked. Finally clears the file setting even
        ' if an assertion fails.
        tts.WavFile = wav
        Try
            Dim f As New dics_ns.dic_fa_en
            f.Show()
            Find(Of TextBox)(f, "TextBox1").Text = "water"
            Press(f, Keys.F6)
            Dim until As Date = Now.AddSeconds(10)
            While (Not File.Exists(wav) OrElse New FileInfo(wav).Length < 1000) AndAlso Now < until
                Pump(100)
            End While
            Assert.True(New FileInfo(wav).Length > 1000)
            Assert.Equal(3, tts.Rate)
            Press(f, Keys.F9)
            f.Close()
        Finally
            tts.WavFile = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub An_unknown_argument_shows_the_programs_message()
        ' True lets Activator use a non-public constructor. SelectMainForm chooses the form from
        ' the command-line argument.
        Dim app = Activator.CreateInstance(dictionaries.GetType("dics_ns.My.MyApplication"), True)
        ' The test runner's own argument is not a dictionary's name.
        Dim said = Answering(Sub() Run(app, "SelectMainForm"))
        Assert.Contains("قادر به اجرای لغت نامه", said.Single)
    End Sub
End Class
