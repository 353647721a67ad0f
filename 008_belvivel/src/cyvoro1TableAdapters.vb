Option Strict Off
Option Explicit On

Namespace cyvoro1TableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class sorah_listTableAdapter
        Inherits TableAdapterBase

        ''' <summary>
        ''' Every adapter here passes the same qoranConnectionString setting to the base. No
        ''' connection is kept open, because each fill opens a fresh SQLite connection from this
        ''' string and disposes it when the query ends.
        ''' </summary>
        Public Sub New()
            MyBase.New(My.Settings.qoranConnectionString)
        End Sub

        ''' <summary>
        ''' Returns the number of rows read. While ClearBeforeFill keeps its default True, the table
        ''' is emptied first. The rows arrive ordered by soorah_num, even though only soorah_name is
        ''' selected.
        ''' </summary>
        Public Function Fill(ByVal dataTable As velbenex.sorah_listDataTable) As Integer
            Return FillTable(dataTable, "SELECT soorah_name FROM sorah_list ORDER BY soorah_num")
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class quran_seTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.qoranConnectionString)
        End Sub

        Public Function FillBy_soorah_num(ByVal dataTable As velbenex.quran_seDataTable, ByVal soorah_num As Short) As Integer
            Return FillTable(dataTable, "SELECT ID, soorah_num, ayah_num, ayah_text, simple_ayah_text, id_makarem, mean_makarem, id_ansari, mean_ansari, id_qomshi, mean_qomshei, soorah_name FROM quran_se WHERE soorah_num = @p0 ORDER BY ayah_num", soorah_num)
        End Function

        Public Function FillBy_goto_ayah(ByVal dataTable As velbenex.quran_seDataTable, ByVal soorah_num As Short, ByVal ayah_num As Short) As Integer
            Return FillTable(dataTable, "SELECT ID, soorah_num, ayah_num, ayah_text, simple_ayah_text, id_makarem, mean_makarem, id_ansari, mean_ansari, id_qomshi, mean_qomshei, soorah_name FROM quran_se WHERE soorah_num = @p0 AND ayah_num = @p1", soorah_num, ayah_num)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class quran_se_searchTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.qoranConnectionString)
        End Sub

        ''' <summary>
        ''' The text goes into LIKE as given, with no wildcards added here. A caller wanting a
        ''' substring match must wrap it itself, for example "%word%"; a bare "word" only matches
        ''' rows that equal that pattern. Results are sorted by soorah_num, then ayah_num.
        ''' </summary>
        Public Function FillBy_search(ByVal dataTable As velbenex.quran_se_searchDataTable, ByVal simple_ayah_text As String) As Integer
            Return FillTable(dataTable, "SELECT ID, soorah_num, ayah_num, ayah_text, simple_ayah_text, id_makarem, mean_makarem, id_ansari, mean_ansari, id_qomshi, mean_qomshei, soorah_name FROM quran_se WHERE simple_ayah_text LIKE @p0 ORDER BY soorah_num, ayah_num", simple_ayah_text)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class c_DeferentOghatTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.qoranConnectionString)
        End Sub

        Public Function Fill(ByVal dataTable As velbenex.c_DeferentOghatDataTable) As Integer
            Return FillTable(dataTable, "SELECT City, DeferentOghat, ID FROM c_DeferentOghat ORDER BY ID")
        End Function

        ''' <summary>
        ''' Scalar turns both a missing row and a NULL City into Nothing, so an unused ID yields
        ''' Nothing rather than an exception.
        ''' </summary>
        Public Function city_name(ByVal ID As Integer) As String
            Return CType(Scalar("SELECT City FROM c_DeferentOghat WHERE ID = @p0", ID), String)
        End Function

        ''' <summary>
        ''' Nothing means there is no row for that ID or the DeferentOghat is NULL. Otherwise
        ''' ScalarInteger converts the stored value with Convert.ToInt32, so a stored 15 comes back
        ''' as 15.
        ''' </summary>
        Public Function diffrent(ByVal ID As Integer) As Integer?
            Return ScalarInteger("SELECT DeferentOghat FROM c_DeferentOghat WHERE ID = @p0", ID)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TaghvimTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.qoranConnectionString)
        End Sub

        Public Function fillby_name_date(ByVal dataTable As velbenex.TaghvimDataTable, ByVal Day As String, ByVal NoeTarikh As String) As Integer
            Return FillTable(dataTable, "SELECT Day, NoeTarikh, Name, num FROM Taghvim WHERE Day = @p0 AND NoeTarikh = @p1", Day, NoeTarikh)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class AzanTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.qoranConnectionString)
        End Sub

        Public Function Fillby_m_d(ByVal dataTable As velbenex.AzanDataTable, ByVal Day As String, ByVal Month As Integer) As Integer
            Return FillTable(dataTable, "SELECT Day, Sobh, Toloo, Zohr, Maghreb, Month, num FROM Azan WHERE Day = @p0 AND Month = @p1", Day, Month)
        End Function
    End Class
End Namespace
