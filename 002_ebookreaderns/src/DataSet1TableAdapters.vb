Option Strict Off
Option Explicit On

Namespace DataSet1TableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class group_nameTableAdapter
        Inherits TableAdapterBase

        ''' <summary>
        ''' Every adapter in this file is built on the same ebooksConnectionString from the
        ''' application settings, so changing that setting moves all of them to another database
        ''' together.
        ''' </summary>
        Public Sub New()
            MyBase.New(My.Settings.ebooksConnectionString)
        End Sub

        ''' <summary>
        ''' Reads every row of group_name with no filter, ordered by num rather than by name, so
        ''' groups come out in their numbering order.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataSet1.group_nameDataTable) As Integer
            Return FillTable(dataTable, "SELECT num, group_name, group_code, dessc FROM group_name ORDER BY num")
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class books_nameTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.ebooksConnectionString)
        End Sub

        ''' <summary>
        ''' Returns the whole books_name table sorted by book_name; desc is bracketed because DESC
        ''' is an SQL keyword and would otherwise be read as a sort direction.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataSet1.books_nameDataTable) As Integer
            Return FillTable(dataTable, "SELECT num, group_name, group_code, book_name, book_code, writer_name, motarjem_name, file_type, [desc] FROM books_name ORDER BY book_name")
        End Function

        Public Function Fillby_gcode(ByVal dataTable As DataSet1.books_nameDataTable, ByVal group_code As Integer) As Integer
            Return FillTable(dataTable, "SELECT num, group_name, group_code, book_name, book_code, writer_name, motarjem_name, file_type, [desc] FROM books_name WHERE group_code = @p0 ORDER BY book_name", group_code)
        End Function

        ''' <summary>
        ''' book_name goes to LIKE unchanged and no wildcard is added in this method, so a plain
        ''' title matches only itself; for a partial match the caller puts % or _ into the text, as
        ''' in "%history%".
        ''' </summary>
        Public Function FillBy1_book_name(ByVal dataTable As DataSet1.books_nameDataTable, ByVal book_name As String) As Integer
            Return FillTable(dataTable, "SELECT num, group_name, group_code, book_name, book_code, writer_name, motarjem_name, file_type, [desc] FROM books_name WHERE book_name LIKE @p0 ORDER BY book_name", book_name)
        End Function

        ''' <summary>
        ''' Same pattern rule as FillBy1_book_name but on writer_name; results are still ordered by
        ''' book_name, not by writer_name.
        ''' </summary>
        Public Function FillBy_writer_name(ByVal dataTable As DataSet1.books_nameDataTable, ByVal writer_name As String) As Integer
            Return FillTable(dataTable, "SELECT num, group_name, group_code, book_name, book_code, writer_name, motarjem_name, file_type, [desc] FROM books_name WHERE writer_name LIKE @p0 ORDER BY book_name", writer_name)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class group_name_salamatTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.ebooksConnectionString)
        End Sub

        ''' <summary>
        ''' Reads all of group_name_salamat, a three-column table with no description column,
        ''' ordered by num.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataSet1.group_name_salamatDataTable) As Integer
            Return FillTable(dataTable, "SELECT num, group_name, group_code FROM group_name_salamat ORDER BY num")
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class salamat_infoTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.ebooksConnectionString)
        End Sub

        ''' <summary>
        ''' Unlike books_name's Fillby_gcode, group_code arrives here as a String and is compared
        ''' with = rather than LIKE, so % or _ in it has no special meaning.
        ''' </summary>
        Public Function Fillby_gcode(ByVal dataTable As DataSet1.salamat_infoDataTable, ByVal group_code As String) As Integer
            Return FillTable(dataTable, "SELECT num, title, [desc], group_code, group_name FROM salamat_info WHERE group_code = @p0 ORDER BY num", group_code)
        End Function

        ''' <summary>
        ''' Searches title with LIKE, the pattern taken as given; rows come back in num order, not
        ''' alphabetically.
        ''' </summary>
        Public Function FillBy_title(ByVal dataTable As DataSet1.salamat_infoDataTable, ByVal title As String) As Integer
            Return FillTable(dataTable, "SELECT num, title, [desc], group_code, group_name FROM salamat_info WHERE title LIKE @p0 ORDER BY num", title)
        End Function

        ''' <summary>
        ''' Searches the bracketed desc column the same way; with "%" as the argument, every row
        ''' whose desc is not NULL matches.
        ''' </summary>
        Public Function FillBy_desc(ByVal dataTable As DataSet1.salamat_infoDataTable, ByVal desc As String) As Integer
            Return FillTable(dataTable, "SELECT num, title, [desc], group_code, group_name FROM salamat_info WHERE [desc] LIKE @p0 ORDER BY num", desc)
        End Function
    End Class
End Namespace
