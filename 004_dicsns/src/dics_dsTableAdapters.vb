Option Strict Off
Option Explicit On

Namespace dics_dsTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class s0TableAdapter
        Inherits TableAdapterBase

        ''' <summary>
        ''' Every adapter in this file opens its database through dicsConnectionString, the same
        ''' setting the DataSet1 dictionary adapters use.
        ''' </summary>
        Public Sub New()
            MyBase.New(My.Settings.dicsConnectionString)
        End Sub

        ''' <summary>
        ''' MAX over an empty s0 gives SQL NULL, which is why the result is a nullable Integer; with
        ''' nums 3, 7 and 12 stored, it gives 12.
        ''' </summary>
        Public Function max_num() As Integer?
            Return ScalarInteger("SELECT MAX(num) FROM s0")
        End Function

        Public Function Insert(ByVal num As Integer, ByVal word As String, ByVal pro As String, ByVal mean As String, ByVal input_date As String, ByVal input_time As String, ByVal last_view_date As String, ByVal last_view_time As String, ByVal next_view_date As String, ByVal next_view_time As String, ByVal pic_path As String, ByVal sound_path As String, ByVal avi_path As String, ByVal current_user As String, ByVal user_code As Integer, ByVal current_date As String, ByVal current_time As String, ByVal group_name As String, ByVal group_code As Integer, ByVal status_name As String, ByVal status_code As Integer, ByVal word_rtf As String, ByVal mean_rtf As String, ByVal pro_rtf As String) As Integer
            Return Execute("INSERT INTO s0 ([num], [word], [pro], [mean], [input_date], [input_time], [last_view_date], [last_view_time], [next_view_date], [next_view_time], [pic_path], [sound_path], [avi_path], [current_user], [user_code], [current_date], [current_time], [group_name], [group_code], [status_name], [status_code], [word_rtf], [mean_rtf], [pro_rtf]) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23)", num, word, pro, mean, input_date, input_time, last_view_date, last_view_time, next_view_date, next_view_time, pic_path, sound_path, avi_path, current_user, user_code, current_date, current_time, group_name, group_code, status_name, status_code, word_rtf, mean_rtf, pro_rtf)
        End Function

        ''' <summary>
        ''' Removes every row whose num equals the argument; if num is repeated in s0, all rows with
        ''' that number go at once.
        ''' </summary>
        Public Function DeleteQuery(ByVal num As Integer) As Integer
            Return Execute("DELETE FROM s0 WHERE num = @p0", num)
        End Function

        ''' <summary>
        ''' Reads back the same 24 columns that Insert writes, for one status_code only, ordered by
        ''' num.
        ''' </summary>
        Public Function FillBy_status_code(ByVal dataTable As dics_ds.s0DataTable, ByVal status_code As Integer) As Integer
            Return FillTable(dataTable, "SELECT [num], [word], [pro], [mean], [input_date], [input_time], [last_view_date], [last_view_time], [next_view_date], [next_view_time], [pic_path], [sound_path], [avi_path], [current_user], [user_code], [current_date], [current_time], [group_name], [group_code], [status_name], [status_code], [word_rtf], [mean_rtf], [pro_rtf] FROM s0 WHERE status_code = @p0 ORDER BY num", status_code)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class dic_en_2_farsiTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.dicsConnectionString)
        End Sub

        ''' <summary>
        ''' The column names here are capitalised as Eng and Far, unlike the lower-case far of the
        ''' other dictionary tables, and the bracketed names in the SQL use that spelling.
        ''' </summary>
        Public Function FillByen(ByVal dataTable As dics_ds.dic_en_2_farsiDataTable, ByVal Eng As String) As Integer
            Return FillTable(dataTable, "SELECT ID, Eng, Far FROM dic_en_2_farsi WHERE [Eng] LIKE @p0 ORDER BY [Eng]", Eng)
        End Function

        ''' <summary>
        ''' The reverse lookup on Far, sorted by Far; the pattern is used as given, so a search for
        ''' part of a word needs % from the caller.
        ''' </summary>
        Public Function FillByfa(ByVal dataTable As dics_ds.dic_en_2_farsiDataTable, ByVal Far As String) As Integer
            Return FillTable(dataTable, "SELECT ID, Eng, Far FROM dic_en_2_farsi WHERE [Far] LIKE @p0 ORDER BY [Far]", Far)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class dic_ar2farTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.dicsConnectionString)
        End Sub

        ''' <summary>
        ''' Only the ar column is searchable here; the far-keyed search is in
        ''' dic_far2arTableAdapter, which reads a separate table, dic_far2ar.
        ''' </summary>
        Public Function FillBy_ar(ByVal dataTable As dics_ds.dic_ar2farDataTable, ByVal ar As String) As Integer
            Return FillTable(dataTable, "SELECT ID, ar, far FROM dic_ar2far WHERE [ar] LIKE @p0 ORDER BY [ar]", ar)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class dic_far2arTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.dicsConnectionString)
        End Sub

        ''' <summary>
        ''' Searches and sorts by far, with ar as the second column, the reverse of dic_ar2far's
        ''' column order.
        ''' </summary>
        Public Function Fillby_fa(ByVal dataTable As dics_ds.dic_far2arDataTable, ByVal far As String) As Integer
            Return FillTable(dataTable, "SELECT ID, far, ar FROM dic_far2ar WHERE [far] LIKE @p0 ORDER BY [far]", far)
        End Function
    End Class
End Namespace
