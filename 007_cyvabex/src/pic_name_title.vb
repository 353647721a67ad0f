''' <summary>
''' Fills a combo box with titles read from an INI-style file and ties a title text box to the
''' choice. The titles come from the section named by section_name, or from "common_section" when
''' that section has none. On load, the text box is cleared and focused before the list is filled.
''' Choosing the last entry unlocks the text box for typing; any other entry copies its text into
''' the box and locks it.
''' </summary>
Public Class pic_name_title
    Dim fs As New galretia.ini_reader.IniReader("")
    Sub title_loader()
        fs.Filename = major.pathh("\data\base\grid_layout\att_items.mdb")
        Try
            ComboBox1.Items.Clear()

            Dim ss As String
            ' A missing or zero count sends the code to the shared section.
            Dim ccount As Integer = fs.ReadInteger(section_name, "items_count", 0)
            If ccount > 0 Then
                For i As Integer = 1 To ccount
                    ' Missing item keys still add an entry, using a fixed default text.
                    ss = fs.ReadString(section_name, "item_" & i.ToString, "تعریف نشده")
                    ComboBox1.Items.Add(ss)
                Next
            Else
                ccount = fs.ReadInteger("common_section", "items_count", 0)
                For i As Integer = 1 To ccount
                    ss = fs.ReadString("common_section", "item_" & i.ToString, "تعریف نشده")
                    ComboBox1.Items.Add(ss)
                Next
            End If
            ' Preselecting the last entry starts the form in free-typing mode; an empty list gives
            ' -1, which means no selection.
            ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub
    Private Sub pic_name_title_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
        title_TextBox1.Clear()
        title_TextBox1.Focus()
        Catch ex As Exception

        End Try
        title_loader()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' The last entry is the custom-title option.
            If ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1 Then
                title_TextBox1.Enabled = True
                title_TextBox1.Text = ""
            Else
                title_TextBox1.Enabled = False
                title_TextBox1.Text = ComboBox1.Text
            End If

        Catch ex As Exception

        End Try

    End Sub

End Class
