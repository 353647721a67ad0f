Option Strict Off
Option Explicit On

Namespace cyvoro2TableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class c_TelTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.qoranConnectionString)
        End Sub

        ''' <summary>
        ''' Reads the whole c_Tel table, grouped by Type and sorted by Name within each Type, and
        ''' returns the row count. With ClearBeforeFill left True, earlier rows are discarded first.
        ''' </summary>
        Public Function Fill(ByVal dataTable As cyvoro2.c_TelDataTable) As Integer
            Return FillTable(dataTable, "SELECT Type, Name, Tel, Address FROM c_Tel ORDER BY Type, Name")
        End Function
    End Class
End Namespace
