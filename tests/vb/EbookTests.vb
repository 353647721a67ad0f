Imports System.IO
Imports Xunit

''' <summary>The e-book catalogue (ebooks) and the article reader (salamat, the argument "salamat").</summary>
Public Class EbookTests
    <Fact>
    Public Sub Catalogue_lists_a_groups_books_or_all_and_searches_by_name_and_author()
        Dim f As New ebook_reader_ns.ebooks
        f.Show()
        Dim groups = Find(Of ListBox)(f, "ListBox1")
        Dim books = Find(Of DataGridView)(f, "DataGridViewX3")
        ' Setting SelectedValue on the group list refills the book grid without a click. Value
        ' 1000 gives seven books and makes column 4 visible, while value 1 gives three books and
        ' makes column 3 visible, so the shown columns depend on the chosen group.
        Assert.Equal(4, groups.Items.Count)
        groups.SelectedValue = 1000
        Assert.Equal(7, books.Rows.Count)
        Assert.True(books.Columns(4).Visible)
        groups.SelectedValue = 1
        Assert.Equal(3, books.Rows.Count)
        Assert.True(books.Columns(3).Visible)

        ' Typing in the name box filters the grid at once. The next assert checks that filtering
        ' keeps the group on 1000.
        Find(Of TextBox)(f, "TextBoxX1").Text = "گل"
        Assert.Equal(1, books.Rows.Count)
        Assert.Equal(1000, CInt(groups.SelectedValue))
        ' With CheckBox1 unchecked this text matches no book. After CheckBox1 is checked, the
        ' shorter text typed next matches two, so the box changes how the name search matches.
        Find(Of TextBox)(f, "TextBoxX1").Text = "ستان"
        Assert.Equal(0, books.Rows.Count)
        Find(Of CheckBox)(f, "CheckBox1").Checked = True
        Find(Of TextBox)(f, "TextBoxX1").Text = "ستا"
        Assert.Equal(2, books.Rows.Count)
        ' Adding an author text keeps the same two rows, so the author filter works together with
        ' the name filter.
        Find(Of TextBox)(f, "TextBoxX2").Text = "سعدی"
        Assert.Equal(2, books.Rows.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub Catalogue_opens_the_current_book_with_the_shell_and_Escape_closes()
        Dim f As New ebook_reader_ns.ebooks
        f.Show()
        Find(Of ListBox)(f, "ListBox1").SelectedValue = 2
        ' The book file's path is built from three labels: data\briderex_ebooks\<group
        ' label>\<code label>.<type label> under the start folder. It must exist before Space
        ' passes it to the shell.
        Assert.Equal("2", Find(Of Label)(f, "book_groupLabel2").Text)
        Assert.True(File.Exists(Path.Combine(Application.StartupPath, "data", "briderex_ebooks", Find(Of Label)(f, "book_groupLabel2").Text, Find(Of Label)(f, "book_codeLabel1").Text & "." & Find(Of Label)(f, "file_typeLabel3").Text)))
        ' Space hands the book file to the shell: under Mono that reports its "Access denied" (see README).
        Dim said = Answering(Sub() Run(f, "ebooks_KeyDown", f, New KeyEventArgs(Keys.Space)))
        ' The Space handler must produce exactly one message.
        Assert.Single(said)
        ' Escape in the form's KeyDown handler disposes the form, and IsDisposed checks this.
        Run(f, "ebooks_KeyDown", f, New KeyEventArgs(Keys.Escape))
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub Reader_lists_a_sections_articles_writes_the_chosen_one_and_searches()
        Dim f As New ebook_reader_ns.salamat
        f.Show()
        Dim articles = Find(Of DataGridView)(f, "DataGridViewX3")
        ' Section 10 lists three articles and section 20 lists two. The grid follows SelectedValue
        ' with no click.
        Assert.Equal(3, Find(Of ListBox)(f, "ListBox1").Items.Count)
        Find(Of ListBox)(f, "ListBox1").SelectedValue = 10
        Assert.Equal(3, articles.Rows.Count)
        Find(Of ListBox)(f, "ListBox1").SelectedValue = 20
        Assert.Equal(2, articles.Rows.Count)
        ' Clicking cell (column 1, row 0) writes the chosen article into 5.htm in the start
        ' folder. The page is checked by reading that file back, and it must hold the italic
        ' markup and the right-to-left direction.
        Run(f, "DataGridViewX3_CellClick", articles, New DataGridViewCellEventArgs(1, 0))
        Dim page As String = File.ReadAllText(Path.Combine(Application.StartupPath, "5.htm"))
        Assert.Contains("<i>سی دقیقه</i>", page)
        Assert.Contains("dir=""rtl""", page)

        ' The search in TextBox2 narrows the grid to one article and rewrites 5.htm with it, so
        ' the written page follows the search.
        Find(Of TextBox)(f, "TextBox2").Text = "خواب"
        Assert.Equal(1, articles.Rows.Count)
        Assert.Contains("هفت تا هشت", File.ReadAllText(Path.Combine(Application.StartupPath, "5.htm")))
        ' With CheckBox2 checked, the search in TextBox3 matches four articles, more than either
        ' section listed above.
        Find(Of CheckBox)(f, "CheckBox2").Checked = True
        Find(Of TextBox)(f, "TextBox3").Text = "روز"
        Assert.Equal(4, articles.Rows.Count)
        Run(f, "salamat_KeyDown", f, New KeyEventArgs(Keys.Escape))
        Assert.True(f.IsDisposed)
    End Sub
End Class
