Imports System.IO
Imports Mono.Data.Sqlite
Imports Xunit

''' <summary>galretia's forms and data helpers as the suite's programs use them (forms opened as form_opener opens them).</summary>
Public Class GalretiaJobsTests
    ''' <summary>
    ''' xUnit builds a new instance of this class for each fact, so the constructor below rewrites
    ''' the session slots before every test.
    ''' </summary>
    Private ReadOnly major As New galretia.master

    Public Sub New()
        ' The session of the suite's login: user 1 on 1405/09/24; the settings suffix of the menu files (slot 17).
        major.sett_writer2_all(2, "کاربر", "olampus")
        major.sett_writer2_all(3, "1", "olampus")
        major.sett_writer2_all(4, "1405/09/24", "olampus")
        major.sett_writer2_all(30, "1", "olampus")
        major.sett_writer2_all(17, "1", "caltevex")
    End Sub

    ''' <summary>
    ''' Returns the first column of the first row, as ExecuteScalar does.
    ''' </summary>
    Private Shared Function Scalar(ByVal query As String) As Object
        Return Sql(query, True)
    End Function

    ''' <summary>
    ''' Each call opens its own connection to data\base\main.db under the start folder and closes it
    ''' on return, so no connection is kept between tests. Non-scalar calls return ExecuteNonQuery's
    ''' count of affected rows.
    ''' </summary>
    Private Shared Function Sql(ByVal text As String, Optional ByVal scalar As Boolean = False) As Object
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(Application.StartupPath, "data", "base", "main.db"))
            cn.Open()
            If scalar Then Return New SqliteCommand(text, cn).ExecuteScalar()
            Return New SqliteCommand(text, cn).ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>The login dialog, filled as a user would: the user at index, and the password.</summary>
    Private Shared Function Login(ByVal index As Integer, ByVal password As String) As Func(Of Form, String, DialogResult)
        ' The returned function answers every dialog the action raises. Forms other than ln get
        ' No. The ln form gets its user combo and password box filled, then OK, so unrelated
        ' prompts pass through.
        Return Function(f, m)
                   If f.Name <> "ln" Then Return DialogResult.No
                   Find(Of ComboBox)(f, "NameComboBox").SelectedIndex = index
                   Find(Of TextBox)(f, "password_tb").Text = password
                   Return DialogResult.OK
               End Function
    End Function

    <Fact>
    Public Sub Login_checks_the_password_against_the_user_table_and_writes_the_session()
        Dim main As New Form, user As New Label, day As New Label, today As New Label
        Dim ok As Boolean
        ' With combo index 1 and the right password, main_load_lite succeeds. It stores the user's
        ' name and code, which the readers return as the name and "2", and puts the name into the
        ' user label. The collected messages become the failure text if it returns False.
        Dim said = Answering(Sub() ok = major.main_load_lite(main, user, day, today), Login(1, "5678"))
        Assert.True(ok, String.Join(vbLf, said))
        Assert.Equal("کاربر", major.current_user_read(""))
        Assert.Equal("2", major.current_user_code_read(""))
        Assert.Equal("کاربر", user.Text)

        ' The main window is shown before the failing login. A wrong password must return False,
        ' show the message asserted below and dispose this form.
        main = New Form
        main.Show()
        said = Answering(Sub() ok = major.main_load_lite(main, user, day, today), Login(1, "1111"))
        Assert.False(ok)
        Assert.Contains(said, Function(s) s.Contains("رمز وارد شده صحیح نیست"))
        Assert.True(main.IsDisposed)

        ' The password is compared as text: a right password with more typed after it is wrong.
        said = Answering(Sub() ok = major.main_load_lite(New Form, user, day, today), Login(0, "1234x"))
        Assert.False(ok)
    End Sub

    <Fact>
    Public Sub Phone_book_entry_is_added_then_updated_by_its_code()
        ' The row with code 777 is deleted first so the test starts with no row, whatever a
        ' previous run left.
        Sql("DELETE FROM tel_book WHERE m_code = 777")
        Dim code As New TextBox With {.Text = "777"}, first As New TextBox With {.Text = "سارا"}, last As New TextBox With {.Text = "نوری"}
        Dim tel As New TextBox With {.Text = "0211111"}, blank As New TextBox
        ' The first call inserts the 777 row. The second call, with a changed number, must update
        ' it in place, leaving one row with the new number. One blank box fills all five unused
        ' fields.
        major.tel_updater(code, first, last, tel, blank, blank, blank, blank, blank)
        Assert.Equal("0211111", CStr(Scalar("SELECT tel FROM tel_book WHERE m_code = 777")))
        tel.Text = "0212222"
        major.tel_updater(code, first, last, tel, blank, blank, blank, blank, blank)
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM tel_book WHERE m_code = 777")))
        Assert.Equal("0212222", CStr(Scalar("SELECT tel FROM tel_book WHERE m_code = 777")))
    End Sub

    <Fact>
    Public Sub Hafez_fall_draws_a_poem_from_its_range()
        ' Only the fixed prefix is checked, not which poem was drawn.
        Assert.StartsWith("متن غزل شماره", major.hafez_fall())
    End Sub

    <Fact>
    Public Sub Validator_lists_the_empty_required_fields()
        ' This file lists the required fields for form t_form under a section named after table
        ' t_card with _alarm appended. The title and count columns are set True. The note column
        ' is absent, so its empty value is never reported.
        File.WriteAllText(major.pathh("\data\base\grid_layout\t_form_alarm.stt"), "[t_card_alarm]" & vbLf & "col_title=True" & vbLf & "col_count=True" & vbLf)
        Dim dt As New DataTable("t_card")
        ' Captions are what the validator lists, so the first listed entry must contain the
        ' title's caption.
        dt.Columns.Add("title", GetType(String)).Caption = "عنوان"
        dt.Columns.Add("count", GetType(Integer)).Caption = "تعداد"
        dt.Columns.Add("note", GetType(String))
        ' One row, with an empty title, a null count and an empty note, gives the bound boxes
        ' their starting values.
        dt.Rows.Add("", DBNull.Value, "")
        Dim form As New Form, panel As New Panel
        form.Controls.Add(panel)
        form.Show()
        ' Boxes are bound in this order, so panel.Controls(0) is title and Controls(1) is count.
        For Each c As String In {"title", "count", "note"}
            Dim tb As New TextBox
            panel.Controls.Add(tb)
            tb.DataBindings.Add("Text", dt, c)
        Next
        ' A number field holding no number (Mono's IsNumeric takes "" for a number, see README).
        panel.Controls(1).Text = "x"
        ' The validator's dialog is answered by copying its ListBox1 items, so the listed fields
        ' can be checked after it closes.
        Dim listed As New List(Of String)
        Dim ok As Boolean
        Answering(Sub() ok = major.validator(panel, dt, "t_form"),
                  Function(f, m)
                      listed.AddRange(Find(Of ListBox)(f, "ListBox1").Items.Cast(Of String))
                      Return DialogResult.OK
                  End Function)
        Assert.False(ok)
        ' Two entries are expected: the empty title first, then the count that holds no number.
        Assert.True(listed.Count = 2, String.Join(" | ", listed))
        Assert.Contains("عنوان", listed(0))
        ' With both required fields holding valid text, the validator returns True.
        panel.Controls(0).Text = "x"
        panel.Controls(1).Text = "3"
        Assert.True(major.validator(panel, dt, "t_form"))
    End Sub

    <Fact>
    Public Sub Sms_queue_adds_messages_and_marks_them_sent()
        ' Rows with this test mobile are deleted first, so the status update below finds only the
        ' row this test adds.
        Sql("DELETE FROM send_sms WHERE mobile = '09120000000'")
        Dim before As Long = CLng(Scalar("SELECT COUNT(*) FROM send_sms"))
        ' send_updater takes 25 arguments in a fixed order. The count check only proves that one
        ' row was added.
        galretia_public_objects("send_updater", "نوری", "سارا", 5, "1405/09/24", 98, "09120000000", True, False, "سلام", "در انتظار ارسال", "", "", "کاربر", "1405/09/24", "10:00", "g", "", 1, "ارسال گروهی", 0, "", "", "", 1, "دوستان")
        Assert.Equal(before + 1, CLng(Scalar("SELECT COUNT(*) FROM send_sms")))
        ' Given the same mobile and the same g and 1 values used in the insert, status_update must
        ' report 1 changed row, and the stored status becomes the new text.
        Dim updated = galretia_public_objects("status_update", "ارسال شد", "09120000000", "", "g", 1)
        Assert.Equal(1, CInt(updated))
        Assert.Equal("ارسال شد", CStr(Scalar("SELECT status FROM send_sms WHERE mobile = '09120000000'")))
    End Sub

    <Fact>
    Public Sub Sms_length_counts_the_parts_and_caps_the_box_at_what_they_hold()
        ' Persian messages: at most 5 parts of 70, each after the first 3 fewer, at 100 a part.
        major.sett_writer2_all(1, "5", "sms_v2010")
        major.sett_writer2_all(2, "70", "sms_v2010")
        major.sett_writer2_all(37, "3", "sms_v2010")
        major.sett_writer2_all(15, "100", "sms_v2010")
        ' 338 characters fill 70 + 67 + 67 + 67 + 67 = 338, exactly five parts. So the count shows
        ' 5 parts, the price is 5 × 100 = 500, and MaxLength is capped at the 338 that five parts
        ' hold.
        Dim box As New TextBox With {.Text = New String("س"c, 338)}
        Dim count As New Label, price As New Label
        galretia_public_objects("len_calc", box, count, New Label, New ProgressBar, New RadioButton With {.Checked = True}, price)
        Assert.Equal("5 پیامک", count.Text)
        Assert.Equal("500", price.Text)
        Assert.Equal(338, box.MaxLength)
    End Sub

    ''' <summary>galretia's module public_objects is Friend: its helpers are called as the suite's code calls them.</summary>
    Private Shared Function galretia_public_objects(ByVal name As String, ByVal ParamArray args() As Object) As Object
        ' Reflection finds the Friend module by its full name in galretia's assembly and invokes
        ' the named public Shared method with no instance. An unknown name leaves GetMethod
        ' returning Nothing, so Invoke throws NullReferenceException. A wrong argument count
        ' throws TargetParameterCountException.
        Return GetType(galretia.master).Assembly.GetType("galretia.public_objects").GetMethod(name).Invoke(Nothing, args)
    End Function

    <Fact>
    Public Sub Log_writer_writes_a_row_for_each_change()
        ' The row states drive log_writer. AcceptChanges makes row 41 Unchanged, the edit makes it
        ' Modified, and row 42 is Added, so two log rows are expected: one edit and one add.
        Dim dt As New DataTable("tel_book")
        dt.Columns.Add("num", GetType(Integer))
        dt.Columns.Add("f_name", GetType(String))
        dt.Rows.Add(41, "الف")
        dt.AcceptChanges()
        dt.Rows(0)("f_name") = "ب"
        dt.Rows.Add(42, "پ")
        ' Old log rows for keys 41 and 42 are removed so the LIKE counts below see only this run's
        ' entries.
        Sql("DELETE FROM log_list WHERE descc LIKE '%شماره: 41%' OR descc LIKE '%شماره: 42%'")
        Dim before As Long = CLng(Scalar("SELECT COUNT(*) FROM log_list"))
        major.log_writer(dt, "num", "شماره", "", "دفتر تلفن")
        Assert.Equal(before + 2, CLng(Scalar("SELECT COUNT(*) FROM log_list")))
        ' The edit's description holds the key caption, the key value and then the new value, in
        ' the order the LIKE pattern requires.
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM log_list WHERE action_type = 'اصلاح' AND descc LIKE '%شماره: 41%به: ب%'")))
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM log_list WHERE action_type = 'افزودن' AND descc LIKE '%شماره: 42%'")))
    End Sub

    <Fact>
    Public Sub Letter_and_movie_reach_the_report_and_player_stand_ins()
        ' Printing a letter must raise no recorded message at all.
        Assert.Empty(Answering(Sub() major.print_letter_sub("علی", "تهران", "021", "متن نامه")))
        Dim url As String = ""
        ' The answer function reads the player control's URL before returning OK. As with
        ' print_select below, the recorded entry starts with the dialog form's name.
        Dim said = Answering(Sub() major.movie_player(major.pathh("\data\help\movie\intro.wmv")),
                             Function(f, m)
                                 url = Find(Of AxWMPLib.AxWindowsMediaPlayer)(f, "AxWindowsMediaPlayer1").URL
                                 Return DialogResult.OK
                             End Function)
        Assert.StartsWith("movie_show:", said.Single)
        Assert.EndsWith("intro.wmv", url)
    End Sub

    <Fact>
    Public Sub Alarm_book_shows_todays_and_all_appointments_keeps_a_new_one_and_prints()
        ' Appointment 1099 is removed so the lists start from the seeded rows only.
        Sql("DELETE FROM alarm_book WHERE num = 1099")
        Dim f As New galretia.alarm_book
        f.Show()
        Dim grid = Find(Of DataGridView)(f, "DataGridView1")
        ' The date label shows the session date written by the constructor. The grid opens with
        ' two rows, and Button4 widens it to three.
        Assert.Equal("1405/09/24", Find(Of Label)(f, "Label1").Text)
        Assert.Equal(2, grid.Rows.Count)
        Click(f, "Button4")
        Assert.Equal(3, grid.Rows.Count)

        ' With no dongle the licence check keeps "new" from adding a row, as the code says.
        Run(f, "f2ToolStripButton4_Click", f, EventArgs.Empty)
        Assert.Equal(3, grid.Rows.Count)
        ' Behind the check: newbutt's new current row and its key; then New's own steps put today's date and the
        ' user in, the user types the time and subject, and Save writes them all into a row of its own.
        Dim bs = Member(Of BindingSource)(f, "Alarm_bookBindingSource")
        bs.AllowNew = True
        ' IndexOf of the added row gives its position, so setting Position makes it the row the
        ' bound boxes edit.
        bs.Position = bs.IndexOf(bs.AddNew())
        Find(Of TextBox)(f, "NumTextBox").Text = "1099"
        Run(f, "f2ToolStripButton4_Click", f, EventArgs.Empty)
        Find(Of MaskedTextBox)(f, "MaskedTextBox14").Text = "16:00"
        Find(Of TextBox)(f, "SubjectTextBox").Text = "آزمون"
        Dim saved = Answering(Sub() Run(f, "f5ToolStripButton2_Click", f, EventArgs.Empty))
        ' One concatenated query reads subject, time, date and user code together, so a single
        ' assert checks the whole saved row. The save's messages explain any mismatch.
        Assert.True("آزمون 16:00 1405/09/24 1" = CStr(Scalar("SELECT subject || ' ' || [time] || ' ' || [date] || ' ' || user_code FROM alarm_book WHERE num = 1099")), String.Join(" | ", saved))
        ' Seeded row 1001 keeps its subject, so the save did not write over another row.
        Assert.Equal("جلسه با مشتری", Scalar("SELECT subject FROM alarm_book WHERE num = 1001"))
        ' After Button1 the list holds three rows: the two it opened with plus the saved one. The
        ' report data below confirms this.
        Click(f, "Button1")
        Assert.Equal(3, grid.Rows.Count)

        ' Print (F7): print_select shows the list's rows and lays them out on the list report under the list's title.
        Dim dialog As Form = Nothing, shown As Integer
        ' The first print_select dialog is kept, its grid rows are counted, and a click on its
        ' Button1 is queued with BeginInvoke. The click then runs once the dialog is processing
        ' messages, not before it is shown.
        Dim said = Answering(Sub() Run(f, "f7ToolStripDropDownButton1_Click", f, EventArgs.Empty),
                             Function(d, m)
                                 If d.Name <> "print_select" Then Return DialogResult.OK
                                 If dialog Is Nothing Then
                                     dialog = d
                                     shown = Find(Of DataGridView)(d, "DataGridView1").Rows.Count
                                     d.BeginInvoke(Sub() Find(Of Button)(d, "Button1").PerformClick())
                                 End If
                                 Return d.DialogResult
                             End Function)
        ' Distinct merges repeated recordings of the same dialog, so only its name and title are
        ' compared.
        Assert.Equal({"print_select: چاپ گزارش"}, said.Distinct)
        Assert.Equal(3, shown)
        Dim report = Member(Of Stimulsoft.Report.StiReport)(dialog, "StiReport1")
        ' The report's alarm_book data source holds the list's rows in list order. The title, the
        ' data band and the first cell are then checked by component name.
        Dim data As DataTable = report.DataSources.Find(Function(x) x.Name = "alarm_book").Table
        Assert.Equal({"جلسه با مشتری", "تماس با بانک", "آزمون"}, data.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("subject"))))
        Assert.Equal("لیست قرار ها", CType(report.GetComponentByName("title"), Stimulsoft.Report.Components.StiText).Text.ToString)
        Assert.Equal("alarm_book", CType(report.GetComponentByName("dbb"), Stimulsoft.Report.Components.StiDataBand).DataSourceName)
        Assert.Equal("{alarm_book.num}", CType(report.GetComponentByName("cell1"), Stimulsoft.Report.Components.StiText).Text.ToString)
        ' The date mask must keep a fully typed value unchanged.
        Dim mask = Find(Of MaskedTextBox)(f, "MaskedTextBox1")
        mask.Text = "1405/09/25"
        Assert.Equal("1405/09/25", mask.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Reminder_lists_todays_appointments_of_the_logged_in_user_only()
        ' The row saved by the alarm book test is deleted. The reminder must then list only the
        ' two seeded appointments, with cell 0 the time and cell 1 the subject.
        Sql("DELETE FROM alarm_book WHERE num = 1099")
        Dim f As New galretia.alarm_shower
        f.Show()
        Dim rows = Find(Of DataGridView)(f, "DataGridView1").Rows.Cast(Of DataGridViewRow)
        Assert.Equal({"09:30 جلسه با مشتری", "14:00 تماس با بانک"}, rows.Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value))
        f.Close()
    End Sub

    <Fact>
    Public Sub Action_log_searches_a_date_range_and_action_and_keeps_its_grid_layout()
        Dim f As New galretia.log_list_rep
        f.Show()
        Dim grid = Find(Of DataGridView)(f, "DataGridView2")
        ' The typed range takes effect only on Button1. Three logged actions fall inside it, and
        ' the row-count label shows the same number.
        Find(Of MaskedTextBox)(f, "from_date").Text = "1405/09/20"
        Find(Of MaskedTextBox)(f, "to_date").Text = "1405/09/22"
        Assert.Equal("1405/09/20", Find(Of MaskedTextBox)(f, "from_date").Text)
        Click(f, "Button1")
        Assert.Equal(3, grid.Rows.Count)
        Assert.Equal("تعداد ردیف: 3", Find(Of Label)(f, "row_countt").Text)
        ' Action index 3 narrows the same range to one row.
        Find(Of ComboBox)(f, "ComboBox1").SelectedIndex = 3
        Click(f, "Button1")
        Assert.Equal(1, grid.Rows.Count)
        ' With CheckBox1 checked and action index 0, at least three rows appear, so the count is
        ' only bounded from below.
        Find(Of CheckBox)(f, "CheckBox1").Checked = True
        Find(Of ComboBox)(f, "ComboBox1").SelectedIndex = 0
        Click(f, "Button1")
        Assert.True(grid.Rows.Count >= 3)
        ' Print (F8): the report's lines are the search's dates.
        Dim dialog As Form = Nothing
        Dim said = Answering(Sub() Click(f, "Button2"),
                             Function(d, m)
                                 If d.Name <> "print_select" Then Return DialogResult.OK
                                 If dialog Is Nothing Then
                                     dialog = d
                                     d.BeginInvoke(Sub() Find(Of Button)(d, "Button1").PerformClick())
                                 End If
                                 Return d.DialogResult
                             End Function)
        Assert.Equal({"print_select: چاپ گزارش"}, said.Distinct)
        Dim start_line = Member(Of Stimulsoft.Report.StiReport)(dialog, "StiReport1").GetComponentByName("start_date")
        ' The report's start_date text is a fixed caption followed by the from-date mask's text.
        Assert.Equal("از تاریخ: " & Find(Of MaskedTextBox)(f, "from_date").Text, CType(start_line, Stimulsoft.Report.Components.StiText).Text.ToString)
        ' The date column is widened by 30 pixels. Closing saves the layout, and a new instance
        ' must open with that width.
        Dim width As Integer = grid.Columns("log_date").Width + 30
        grid.Columns("log_date").Width = width
        Answering(Sub() f.Close())

        Dim again As New galretia.log_list_rep
        again.Show()
        Assert.Equal(width, Find(Of DataGridView)(again, "DataGridView2").Columns("log_date").Width)
        Answering(Sub() again.Close())
    End Sub

    <Fact>
    Public Sub Closing_the_action_log_keeps_its_column_order_with_no_message()
        ' The layout file is reset to a column count of zero, so the saved order can only come
        ' from this form's close.
        File.WriteAllText(major.pathh("\data\base\grid_layout\gl_log_list_rep.xml"), "[log_list_rep_stt]" & vbLf & "col_count=0" & vbLf)
        Dim f As New galretia.log_list_rep
        f.Show()
        Find(Of CheckBox)(f, "CheckBox1").Checked = True
        Click(f, "Button1")
        Dim grid = Find(Of DataGridView)(f, "DataGridView2")
        ' Moving c_time to display index 1 changes the order. The assert shows c_time is no longer
        ' at position 8.
        grid.Columns("c_time").DisplayIndex = 1
        Dim shown As String() = grid.Columns.Cast(Of DataGridViewColumn).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.Name).ToArray
        Assert.NotEqual(8, Array.IndexOf(shown, "c_time"))
        ' Closing must show no message and write each column's name under col_index_<position> in
        ' display order. These are read back here for positions 0 up to the column count minus
        ' one.
        Assert.Empty(Answering(Sub() f.Close()))
        Dim ini As New galretia.ini_reader.IniReader(major.pathh("\data\base\grid_layout\gl_log_list_rep.xml"))
        Assert.Equal(shown, Enumerable.Range(0, shown.Length).Select(Function(i) ini.ReadString("log_list_rep_stt", "col_index_" & i)).ToArray)

        ' A new instance must restore the same display order from that file.
        Dim again As New galretia.log_list_rep
        again.Show()
        Assert.Equal(shown, Find(Of DataGridView)(again, "DataGridView2").Columns.Cast(Of DataGridViewColumn).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.Name).ToArray)
        Answering(Sub() again.Close())
    End Sub

    <Fact>
    Public Sub Backup_restore_extracts_into_the_program_folder_and_refuses_entries_that_leave_it()
        ' The temp folder is deleted and recreated so files from earlier runs cannot affect the
        ' result.
        Dim dir As String = Path.Combine(Path.GetTempPath, "t_backup")
        If Directory.Exists(dir) Then Directory.Delete(dir, True)
        Directory.CreateDirectory(dir)
        Dim good As String = Path.Combine(dir, "good.bak")
        Using z As New Ionic.Zip.ZipFile
            z.Password = "422422"
            ' The entry path is relative to the program folder, and the restore must write it to
            ' data\t_restored.txt there.
            z.AddEntry("data/t_restored.txt", "بازگردانی شد")
            z.Save(good)
        End Using
        Dim f As New galretia.bak_upper_return
        f.Show()
        Find(Of TextBox)(f, "TextBox2").Text = good
        ' A backup is a zip with the extension of forms_stt.mdf (.bak): read as a zip, it gets its name back when done.
        Dim done = Answering(Sub()
                                 Click(f, "start_butt")
                                 ' The restore completes asynchronously. The loop pumps messages
                                 ' for up to 10 seconds until the backup is back under its .bak
                                 ' name, then 300 ms more so the final message is recorded.
                                 Dim until As Date = Now.AddSeconds(10)
                                 While Not File.Exists(good) AndAlso Now < until
                                     Pump(50)
                                 End While
                                 Pump(300)
                             End Sub)
        Assert.Equal("بازگردانی شد", File.ReadAllText(major.pathh("\data\t_restored.txt")))
        Assert.True(File.Exists(good), String.Join(vbLf, done))
        Assert.Contains(done, Function(s) s.Contains("با موفقیت"))
        f.Close()

        Dim bad As String = Path.Combine(dir, "bad.bak")
        Using z As New Ionic.Zip.ZipFile
            z.Password = "422422"
            ' This entry would resolve beside the program folder. The restore must refuse it, keep
            ' the backup's name and write nothing outside.
            z.AddEntry("../t_escaped.txt", "x")
            z.Save(bad)
        End Using
        f = New galretia.bak_upper_return
        f.Show()
        Find(Of TextBox)(f, "TextBox2").Text = bad
        Dim said = Answering(Sub() Click(f, "start_butt"))
        Assert.Contains(said, Function(s) s.Contains("outside the program folder"))
        Assert.True(File.Exists(bad), "the refused backup keeps its name")
        ' The parent of the start folder is where the ../ entry would have landed.
        Assert.False(File.Exists(Path.Combine(Path.GetDirectoryName(Application.StartupPath), "t_escaped.txt")))
        f.Close()
    End Sub

    <Fact>
    Public Sub Permission_tree_is_built_from_the_menu_file_cascades_and_saves_the_p_keys()
        Dim perm As String = major.pathh("\data\base\fontlist_1.dll")
        ' p_2=False leaves the second top node unchecked when the tree is built.
        File.WriteAllText(perm, "[menu_user_permission_1]" & vbLf & "p_2=False" & vbLf)
        Dim f As New galretia.user_options_all_v2010
        f.Show()
        Dim tree = Find(Of TreeView)(f, "TreeView1")
        ' Keys are p_ followed by the node positions from 1, joined by _. So Nodes(0).Nodes(1) is
        ' p_1_2, and Nodes(2) is p_3.
        Assert.Equal(3, tree.Nodes.Count)
        Assert.Equal("دفتر قرار", tree.Nodes(0).Nodes(1).Text)
        Assert.Equal("چاپ گزارش", tree.Nodes(1).Nodes(0).Nodes(0).Text)
        Assert.False(tree.Nodes(1).Checked)
        ' Unchecking a parent unchecks its children at once.
        tree.Nodes(0).Checked = False
        Assert.False(tree.Nodes(0).Nodes(1).Checked)
        ' Button3 expands the tree, and Button1 saves each node's state under its p_ key.
        Click(f, "Button3")
        Assert.True(tree.Nodes(1).IsExpanded)
        Click(f, "Button1")
        Dim saved As New galretia.ini_reader.IniReader(perm)
        Assert.False(saved.ReadBoolean("menu_user_permission_1", "p_1_2", True))
        Assert.True(saved.ReadBoolean("menu_user_permission_1", "p_3", False))
    End Sub

    <Fact>
    Public Sub About_shows_the_product_name_and_version_from_the_settings()
        ' Slot 93 of olampus names the store t_product, and slots 111 and 112 of that store give
        ' the name and edition labels. The version label must read 1.0.0 followed by a number.
        major.sett_writer2_all(93, "t_product", "olampus")
        major.sett_writer2_all(111, "دفتر کار", "t_product")
        major.sett_writer2_all(112, "نسخه طلا", "t_product")
        Dim f As New galretia.about_us
        f.Show()
        Assert.Equal("دفتر کار", Find(Of Label)(f, "poduct_name").Text)
        Assert.Equal("نسخه طلا", Find(Of Label)(f, "edit_Label7").Text)
        Assert.Matches("^1\.0\.0\.\d+$", Find(Of Label)(f, "product_version").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Computer_code_form_finds_no_disk_serial_and_refuses_a_wrong_unlock_number()
        Dim f As New galretia.pc
        ' With no disk serial the code is the one of an empty serial and the form asks to restart the computer:
        ' Cancel answers every prompt, so that prompt is never confirmed.
        Dim said = Answering(Sub() f.Show(), DialogResult.Cancel)
        Assert.Contains(said, Function(s) s.Contains("ری استارت"))
        Assert.Equal("422", Find(Of TextBox)(f, "shnasaiTextBox2").Text)
        ' A five-digit unlock number must be refused with a single message, answered by Cancel.
        Find(Of TextBox)(f, "lockTextBox1").Text = "12345"
        said = Answering(Sub() Click(f, "Button1"), DialogResult.Cancel)
        Assert.Contains("مجاز نیست", said.Single)
        f.Dispose()
    End Sub
End Class
