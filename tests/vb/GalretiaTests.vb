Imports System.IO
Imports Xunit

''' <summary>galretia's master helpers as 005, 007, 009 and 010 and galretia's forms call them.</summary>
Public Class GalretiaTests
    Private ReadOnly major As New galretia.master

    <Fact>
    Public Sub Settings_store_keeps_Persian_text_in_its_slot()
        ' The store file is deleted first, so slot 9, never written, must read back as an empty
        ' string. Writing slot 8 must also leave slot 7 unchanged.
        File.Delete(Path.Combine(Application.StartupPath, "t_store.stt"))
        major.sett_writer2_all(7, "سلام دوست", "t_store")
        major.sett_writer2_all(8, "second", "t_store")
        Assert.Equal("سلام دوست", major.sett_reader2_all(7, "t_store"))
        Assert.Equal("second", major.sett_reader2_all(8, "t_store"))
        Assert.Equal("", major.sett_reader2_all(9, "t_store"))
    End Sub

    <Fact>
    Public Sub Ini_stores_read_back_what_was_written()
        File.Delete(major.pathh("\data\base\t_forms.mdf"))
        ' A missing file or key returns the default passed as the third argument.
        Assert.Equal("none", major.form_stt_reader("owner_info", "owner_fname", "none", "t_forms.mdf"))
        major.form_stt_saver("owner_info", "owner_fname", "مریم", "t_forms.mdf")
        major.form_stt_saver("owner_info", "owner_lname", "احمدی", "t_forms.mdf")
        Assert.Equal("مریم", major.form_stt_reader("owner_info", "owner_fname", "", "t_forms.mdf"))
        Assert.Equal("احمدی", major.form_stt_reader("owner_info", "owner_lname", "", "t_forms.mdf"))

        Dim box As New CheckBox
        ' updater sets the alarm column of row 4 in t_status and reports one changed row.
        ' status_read then sets the box from the stored value and returns it, and for row 5 both
        ' are False.
        Assert.Equal(1, major.updater("t_status", "alarm", "True", 4))
        Assert.True(major.status_read("t_status", 4, "alarm", box))
        Assert.True(box.Checked)
        Assert.False(major.status_read("t_status", 5, "alarm", box))
        Assert.False(box.Checked)

        ' IniReader opens the same file. Write returns True, integers keep their sign, and missing
        ' keys return the given default.
        Dim ini As New galretia.ini_reader.IniReader(major.pathh("\data\base\t_forms.mdf"))
        Assert.True(ini.Write("grid", "header_color", -334649))
        Assert.Equal(-334649, ini.ReadInteger("grid", "header_color", 0))
        Assert.Equal(7, ini.ReadInteger("grid", "missing", 7))
        Assert.True(ini.ReadBoolean("grid", "missing", True))
        Assert.True(ini.Write("grid", "visible", False))
        Assert.False(ini.ReadBoolean("grid", "visible", True))
    End Sub

    <Fact>
    Public Sub Date_and_number_words_put_a_space_after_each_and()
        ' The DoesNotContain checks catch a space followed by و that is joined to the next letter,
        ' that is, a و with no space after it.
        Dim words As String = major.date2text("1402/07/15")
        Assert.Contains("مهر", words)
        Assert.Contains("صد و دو", words)
        Assert.DoesNotContain(" ود", words)
        ' Zero is spelled out as a word, and 123 must also have a space after each و.
        Assert.Equal("صفر", major.Adad(0))
        Assert.DoesNotContain(" وس", major.Adad(123))
    End Sub

    <Fact>
    Public Sub Persian_and_Arabic_digits_become_plain_digits()
        ' Persian and Arabic-Indic digits become ASCII digits. The slash, space and percent sign
        ' pass through unchanged.
        Assert.Equal("1402/07/15 ٪", major.persian_num_to_en("۱۴۰۲/٠٧/۱۵ ٪"))
    End Sub

    <Fact>
    Public Sub Progress_window_shows_its_text_and_closes()
        ' Mode 2 first hides any progress window left by an earlier test. Mode 1 opens the form
        ' named progress with the given text in Label2, and mode 2 removes it from OpenForms.
        major.show_hide_progress(2)
        major.show_hide_progress(1, "در حال ارسال")
        Dim p As Form = Application.OpenForms("progress")
        Assert.NotNull(p)
        Assert.Equal("در حال ارسال", Find(Of Label)(p, "Label2").Text)
        major.show_hide_progress(2)
        Assert.Null(Application.OpenForms("progress"))
    End Sub

    <Fact>
    Public Sub Grid_layout_is_saved_and_loaded_and_exported()
        Dim f As New Form
        Dim dg As New DataGridView With {.AllowUserToAddRows = False}
        f.Controls.Add(dg)
        dg.Columns.Add("title", "عنوان")
        dg.Columns.Add("price", "قیمت")
        dg.Rows.Add("کتاب", "120")
        dg.Columns("title").Width = 150
        dg.Columns("price").Visible = False
        ' Emptying the layout file first means the loader below reads only what grid_sett_saver
        ' writes. The save must show no message.
        File.WriteAllText(major.pathh("\data\base\grid_layout\gl_t_grid.xml"), "")
        Assert.Empty(Answering(Sub() major.grid_sett_saver(dg, "t_grid")))

        ' Width and visibility are changed after saving, so the load must bring back 150 and
        ' hidden.
        dg.Columns("title").Width = 60
        dg.Columns("price").Visible = True
        Dim tb As New TextBox, n As New NumericUpDown
        ' One TextBox and one NumericUpDown fill all the extra control arguments the loader takes.
        major.grid_stt_loader(dg, "t_grid_stt", "\data\base\grid_layout\gl_t_grid.xml", tb, tb, tb, tb, tb, tb, tb, tb, n, n, n, n, False, New ComboBox, tb)
        Assert.Equal(150, dg.Columns("title").Width)
        Assert.False(dg.Columns("price").Visible)

        Dim xls As String = Path.Combine(Path.GetTempPath, "t_grid.xls")
        major.grid_ToExcel_Export(xls, dg)
        Assert.Contains("کتاب", File.ReadAllText(xls))
        ' The export is tab-separated text with CRLF line ends and the headers first. The header
        ' line includes the price column even though it is hidden.
        Assert.StartsWith(dg.Columns(0).HeaderText & vbTab & "قیمت" & vbCrLf, File.ReadAllText(xls))
    End Sub

    <Fact>
    Public Sub Licence_check_with_no_dongle_shows_why_and_refuses()
        Dim ok As Boolean = True
        ' With no dongle, ju returns False after one message whose text before the first colon is
        ' sf. font_reader's flp also returns False.
        Dim shown As List(Of String) = Answering(Sub() ok = major.ju())
        Assert.False(ok)
        Assert.Equal("sf", shown.Single.Split(":"c)(0))
        Dim reader As New font_installer_ns.font_reader
        Assert.False(reader.flp())
        ' With no licence the record helpers do nothing.
        Dim dt As New DataTable
        dt.Columns.Add("num", GetType(Integer))
        Dim bs As New BindingSource With {.DataSource = dt}
        Dim key As New TextBox
        ' Without a licence, newbutt adds no row and leaves the key box's Tag unset.
        major.newbutt(bs, dt, key, 57, 1001)
        Assert.Equal(0, dt.Rows.Count)
        Assert.Null(key.Tag)
    End Sub
End Class
