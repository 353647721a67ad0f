''' <summary>
''' Prints a list: the rows its caller wrote out (grid_print_data_to_xml) come back into the grid, and Print lays
''' them out with grid_printer on the list template, under the Tag's title and lines.
''' </summary>
Public Class print_select
    Dim ds As New DataSet
    Dim spec() As String

    ''' <summary>
    ''' The Tag is "table@where@connection@title@p@...": the title shows on the form, and so do the report's
    ''' lines (fields 6 to 8: dates, report date) where the caller gives them.
    ''' </summary>
    Private Sub print_select_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        spec = CStr(Me.Tag).Split("@"c)
        If spec.Length > 3 Then Label1.Text = spec(3).Trim
        If spec.Length > 8 Then
            Label2.Text = spec(6)
            Label3.Text = spec(7)
            Label4.Text = spec(8)
        End If
        Try
            ' The rows were written without a schema, so the table's columns are read from the same file first.
            ds.InferXmlSchema(major.pathh("\data\base\grid_layout\grid_temp.tmp"), Nothing)
            major.grid_print_data_from_xml(ds, spec(0))
            DataGridView1.DataSource = ds.Tables(spec(0))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        ' Also points the settings reader at this form's print settings, which grid_printer reads.
        Dim temp_txt As New TextBox
        Dim temp_nud As New NumericUpDown
        major.grid_stt_loader(DataGridView1, "print_select_stt", "\data\base\grid_layout\gl_print_select.xml", temp_txt, temp_txt, temp_txt, temp_txt, temp_txt, temp_txt, temp_txt, temp_txt, temp_nud, temp_nud, temp_nud, temp_nud, False, New ComboBox, temp_txt)
    End Sub

    ''' <summary>The report's title is the list's; mode "a" lays out the headers and titles, mode "1" the cells.</summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim lines() As Control = {Label2, Label3, Label4}
        public_objects.form_tittlee = Label1.Text
        Try
            StiReport1.RegData(ds.Tables(spec(0)))
            StiReport1.Load(major.pathh("\data\rep\grid_print_" & spec(4) & ".mrt"))
        Catch ex As Exception
            major.msg(ex.ToString)
            Exit Sub
        End Try
        major.grid_printer(StiReport1, DataGridView1, "a", spec(0), "print_select_stt", lines)
        major.grid_printer(StiReport1, DataGridView1, "1", spec(0), "print_select_stt", lines)
        StiReport1.Show(True)
    End Sub
End Class
