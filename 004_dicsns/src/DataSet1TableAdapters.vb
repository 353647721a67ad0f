Option Strict Off
Option Explicit On

Namespace DataSet1TableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class dic_fin2farTableAdapter
        Inherits TableAdapterBase

        ''' <summary>
        ''' All seven dictionary adapters in this file use dicsConnectionString, so these lookup
        ''' tables share one database setting.
        ''' </summary>
        Public Sub New()
            MyBase.New(My.Settings.dicsConnectionString)
        End Sub

        ''' <summary>
        ''' Looks up the fin column with LIKE and sorts by it; the pattern is passed unchanged, so
        ''' "ab%" returns every entry whose fin starts with "ab", in fin order.
        ''' </summary>
        Public Function FillByfin(ByVal dataTable As DataSet1.dic_fin2farDataTable, ByVal fin As String) As Integer
            Return FillTable(dataTable, "SELECT ID, fin, far FROM dic_fin2far WHERE [fin] LIKE @p0 ORDER BY [fin]", fin)
        End Function

        ''' <summary>
        ''' The reverse lookup searches the same table on its far column and sorts by far, so one
        ''' table serves both directions.
        ''' </summary>
        Public Function FillByfa(ByVal dataTable As DataSet1.dic_fin2farDataTable, ByVal far As String) As Integer
            Return FillTable(dataTable, "SELECT ID, fin, far FROM dic_fin2far WHERE [far] LIKE @p0 ORDER BY [far]", far)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class dic_fre2farTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.dicsConnectionString)
        End Sub

        ''' <summary>
        ''' Same shape as the fin2far adapter: each of these tables has ID, one searchable word
        ''' column and far, and only the word column's name changes.
        ''' </summary>
        Public Function FillByfre(ByVal dataTable As DataSet1.dic_fre2farDataTable, ByVal fre As String) As Integer
            Return FillTable(dataTable, "SELECT ID, fre, far FROM dic_fre2far WHERE [fre] LIKE @p0 ORDER BY [fre]", fre)
        End Function

        ''' <summary>
        ''' Sorting by far puts rows with the same far text next to each other, even when their fre
        ''' words differ.
        ''' </summary>
        Public Function FillByfa(ByVal dataTable As DataSet1.dic_fre2farDataTable, ByVal far As String) As Integer
            Return FillTable(dataTable, "SELECT ID, fre, far FROM dic_fre2far WHERE [far] LIKE @p0 ORDER BY [far]", far)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class dic_ger2farTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.dicsConnectionString)
        End Sub

        ''' <summary>
        ''' The column names sit in square brackets in WHERE and ORDER BY, which keeps them valid
        ''' even where a name clashes with an SQL keyword.
        ''' </summary>
        Public Function FillByger(ByVal dataTable As DataSet1.dic_ger2farDataTable, ByVal ger As String) As Integer
            Return FillTable(dataTable, "SELECT ID, ger, far FROM dic_ger2far WHERE [ger] LIKE @p0 ORDER BY [ger]", ger)
        End Function

        ''' <summary>
        ''' A pattern with no wildcard behaves like an equality test, so "x" finds only entries
        ''' whose far is exactly that text.
        ''' </summary>
        Public Function FillByfa(ByVal dataTable As DataSet1.dic_ger2farDataTable, ByVal far As String) As Integer
            Return FillTable(dataTable, "SELECT ID, ger, far FROM dic_ger2far WHERE [far] LIKE @p0 ORDER BY [far]", far)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class dic_ita2farTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.dicsConnectionString)
        End Sub

        Public Function FillByita(ByVal dataTable As DataSet1.dic_ita2farDataTable, ByVal ita As String) As Integer
            Return FillTable(dataTable, "SELECT ID, ita, far FROM dic_ita2far WHERE [ita] LIKE @p0 ORDER BY [ita]", ita)
        End Function

        ''' <summary>
        ''' An empty string as pattern matches only rows whose far is itself empty, because LIKE
        ''' with no wildcard must match the whole text.
        ''' </summary>
        Public Function FillByfa(ByVal dataTable As DataSet1.dic_ita2farDataTable, ByVal far As String) As Integer
            Return FillTable(dataTable, "SELECT ID, ita, far FROM dic_ita2far WHERE [far] LIKE @p0 ORDER BY [far]", far)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class dic_spa2farTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.dicsConnectionString)
        End Sub

        ''' <summary>
        ''' Searches spa; the caller's text is the whole pattern, so "_" stands for any single
        ''' character and "%" for any run of characters.
        ''' </summary>
        Public Function FillByspa(ByVal dataTable As DataSet1.dic_spa2farDataTable, ByVal spa As String) As Integer
            Return FillTable(dataTable, "SELECT ID, spa, far FROM dic_spa2far WHERE [spa] LIKE @p0 ORDER BY [spa]", spa)
        End Function

        Public Function FillByfa(ByVal dataTable As DataSet1.dic_spa2farDataTable, ByVal far As String) As Integer
            Return FillTable(dataTable, "SELECT ID, spa, far FROM dic_spa2far WHERE [far] LIKE @p0 ORDER BY [far]", far)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class dic_swe2farTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.dicsConnectionString)
        End Sub

        ''' <summary>
        ''' Results are ordered by the searched column, here swe, so the first row returned is the
        ''' lowest match in that column's sort order.
        ''' </summary>
        Public Function FillByswe(ByVal dataTable As DataSet1.dic_swe2farDataTable, ByVal swe As String) As Integer
            Return FillTable(dataTable, "SELECT ID, swe, far FROM dic_swe2far WHERE [swe] LIKE @p0 ORDER BY [swe]", swe)
        End Function

        Public Function FillByfa(ByVal dataTable As DataSet1.dic_swe2farDataTable, ByVal far As String) As Integer
            Return FillTable(dataTable, "SELECT ID, swe, far FROM dic_swe2far WHERE [far] LIKE @p0 ORDER BY [far]", far)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class dic_farsi_en_completeTableAdapter
        Inherits TableAdapterBase

        ''' <summary>
        ''' Uses the same dics connection, although this table's layout differs from that of the
        ''' two-column word tables above.
        ''' </summary>
        Public Sub New()
            MyBase.New(My.Settings.dicsConnectionString)
        End Sub

        ''' <summary>
        ''' This table carries num, word, mean, desc and numm; word is searched with LIKE and the
        ''' rows are sorted by word.
        ''' </summary>
        Public Function FillByword(ByVal dataTable As DataSet1.dic_farsi_en_completeDataTable, ByVal word As String) As Integer
            Return FillTable(dataTable, "SELECT num, word, mean, [desc], numm FROM dic_farsi_en_complete WHERE [word] LIKE @p0 ORDER BY [word]", word)
        End Function

        ''' <summary>
        ''' Searches mean instead and sorts by mean, giving the reverse lookup on the same table;
        ''' desc is bracketed because DESC is an SQL keyword.
        ''' </summary>
        Public Function FillBy_mean(ByVal dataTable As DataSet1.dic_farsi_en_completeDataTable, ByVal mean As String) As Integer
            Return FillTable(dataTable, "SELECT num, word, mean, [desc], numm FROM dic_farsi_en_complete WHERE [mean] LIKE @p0 ORDER BY [mean]", mean)
        End Function
    End Class
End Namespace
