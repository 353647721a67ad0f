' Adds members to the partial master class that persist a DataGridView's layout and appearance to
' INI-style settings files, restore them, and project them onto a Stimulsoft report. The saver and
' loader share one module-level ini_reader whose Filename they set, and each column's width,
' visibility and display order are keyed by its data property name, or its Name when that is
' blank. grid_printer reads margins, orientation and header texts back through that same
' ini_reader, so its Filename must already point at the right file. It also reads aggregate
' definitions from a separate agre_query_sett.stt file. grid_printer is called once per mode: "a"
' fills the header labels and "1" fills the data-band cells.
Imports ini_reader
Partial Public Class master

    ''' <summary>
    ''' Each Western digit becomes the matching Arabic-Indic digit. When a digit is first met,
    ''' Replace converts every copy of it at once, so later positions may already hold converted
    ''' characters and fall through the Select. Each replacement swaps one UTF-16 unit for one, so
    ''' the length stays the same and the index loop stays in range. Example: "2020" becomes "٢0٢0"
    ''' at i=0, then "٢٠٢٠" at i=1.
    ''' </summary>
    Public Function num_to_unicode(ByVal num_txt As String) As String
        For i As Integer = 0 To num_txt.Length - 1
            Select Case num_txt.Substring(i, 1)
                Case "0"
                    num_txt = num_txt.Replace("0", "٠")
                Case "1"
                    num_txt = num_txt.Replace("1", "١")
                Case "2"
                    num_txt = num_txt.Replace("2", "٢")
                Case "3"
                    num_txt = num_txt.Replace("3", "٣")
                Case "4"
                    num_txt = num_txt.Replace("4", "٤")
                Case "5"
                    num_txt = num_txt.Replace("5", "٥")
                Case "6"
                    num_txt = num_txt.Replace("6", "٦")
                Case "7"
                    num_txt = num_txt.Replace("7", "٧")
                Case "8"
                    num_txt = num_txt.Replace("8", "٨")
                Case "9"
                    num_txt = num_txt.Replace("9", "٩")
            End Select
        Next
        Return num_txt
    End Function

    ''' <summary>
    ''' Writes one grid's settings into the section named grid_num of the file at file_path. Column
    ''' widths, visibility and order are always written. Fonts, colours, header texts, margins and
    ''' orientation are written only when save_all_setting is True, and the report name goes to the
    ''' "report" section instead of grid_num. Any exception is shown through msg, and the keys that
    ''' had not been written yet are left unwritten.
    ''' </summary>
    Public Sub grid_stt_saver(ByVal dg As DataGridView, ByVal grid_num As String, ByVal file_path As String, ByVal header_sample_tb As Control, ByVal header_first_line_tb As Control, ByVal header_second_line_tb As Control, ByVal top_margin As Windows.Forms.NumericUpDown, ByVal bottom_margin As Windows.Forms.NumericUpDown, ByVal right_margin As Windows.Forms.NumericUpDown, ByVal left_margin As Windows.Forms.NumericUpDown, ByVal save_all_setting As Boolean, ByVal is_landscape As Windows.Forms.ComboBox, ByVal rep_name_tb As TextBox)
        'save data grid related setting to query file
        Dim fc As New FontConverter
        Dim col_name As String
        Try
            ' ini_reader is shared state. This assignment also redirects later reads by
            ' grid_stt_loader and grid_printer until another file is set.
            ini_reader.Filename = public_objects.major.pathh(file_path)
            If IO.File.Exists(public_objects.major.pathh(file_path)) = True Then
            Else
                ' The message is only informational; execution continues and the writes below
                ' still go to this path.
                MsgBox("کاربر گرامی: فایل تنظیمات در مسیر زیر حذف شده و یا موجود نیست", vbInformation, "اخطار")
            End If
            ini_reader.Write(grid_num, "col_count", dg.Columns.Count)
            For i As Integer = 0 To dg.Columns.Count - 1
                ' Width and visibility are keyed by the bound data property name, falling back to
                ' Name for unbound columns. The loader rebuilds the same key, so renaming a
                ' column's DataPropertyName orphans its saved values.
                col_name = dg.Columns(i).DataPropertyName
                If col_name = "" Then
                    col_name = dg.Columns(i).Name
                End If
                ini_reader.Write(grid_num, "col_" & col_name & "_width", dg.Columns(i).Width)
                ini_reader.Write(grid_num, "col_" & col_name & "_visibe", dg.Columns(i).Visible)
                ' Records which key belongs to collection position i. The loader uses it to find
                ' the width and visibility keys column by column.
                ini_reader.Write(grid_num, "col_" & i.ToString & "_column_name", col_name)
            Next
            Dim cf As New DataGridViewColumn
            cf = dg.Columns.Cast(Of DataGridViewColumn).FirstOrDefault(Function(c) c.DisplayIndex = 0)
            ' Each column is taken by its DisplayIndex, so col_index_N holds the name shown at
            ' position N. With no columns, cf is Nothing here and the write throws into the Catch.
            ini_reader.Write(grid_num, "col_index_0", cf.Name)
            For i As Integer = 1 To dg.Columns.Count - 1
                ' First throws when no column holds DisplayIndex i. That exception lands in the
                ' Catch and skips every later write, including the whole save_all_setting block.
                cf = dg.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DisplayIndex = i)
                ini_reader.Write(grid_num, "col_index_" & i.ToString, cf.Name)
            Next
            If save_all_setting = True Then
                ' The enum values are written as their underlying integers. The loader assigns
                ' those integers straight back to the same properties.
                ini_reader.Write(grid_num, "rows_autosize_mode", dg.AutoSizeRowsMode)
                ini_reader.Write(grid_num, "rows_wrap_mode", dg.RowTemplate.DefaultCellStyle.WrapMode)

                ' FontConverter gives a single string (name, size and style) that
                ' ConvertFromString can parse back in the loader and in grid_printer.
                ini_reader.Write(grid_num, "header_font", fc.ConvertToString(dg.ColumnHeadersDefaultCellStyle.Font))
                ini_reader.Write(grid_num, "templete_row_font", fc.ConvertToString(dg.RowTemplate.DefaultCellStyle.Font))

                ' Colours are stored as signed 32-bit ARGB integers, so opaque colours come out
                ' negative (opaque black is -16777216). Color.FromArgb reverses this.
                ini_reader.Write(grid_num, "header_color", dg.ColumnHeadersDefaultCellStyle.BackColor.ToArgb)
                ini_reader.Write(grid_num, "header_forecolor", dg.ColumnHeadersDefaultCellStyle.ForeColor.ToArgb)

                ini_reader.Write(grid_num, "zoj_row_color", dg.RowsDefaultCellStyle.BackColor.ToArgb)
                ini_reader.Write(grid_num, "fard_row_color", dg.AlternatingRowsDefaultCellStyle.BackColor.ToArgb)

                ini_reader.Write(grid_num, "header_sample_tb_font", fc.ConvertToString(header_sample_tb.Font))
                ini_reader.Write(grid_num, "header_first_line_tb_font", fc.ConvertToString(header_first_line_tb.Font))
                ini_reader.Write(grid_num, "header_second_line_tb_font", fc.ConvertToString(header_second_line_tb.Font))

                ini_reader.Write(grid_num, "header_sample_tb_text", header_sample_tb.Text)
                ini_reader.Write(grid_num, "header_first_line_tb_text", header_first_line_tb.Text)
                ini_reader.Write(grid_num, "header_second_line_tb_text", header_second_line_tb.Text)

                ini_reader.Write("report", "report_name", rep_name_tb.Text)

                ' The Text of each NumericUpDown is stored, so a margin shown as "10" is read back
                ' with ReadInteger as 10.
                ini_reader.Write(grid_num, "top_margin", top_margin.Text)
                ini_reader.Write(grid_num, "bottom_margin", bottom_margin.Text)
                ini_reader.Write(grid_num, "right_margin", right_margin.Text)
                ini_reader.Write(grid_num, "left_margin", left_margin.Text)

                ' 0 and 1 are the only indexes grid_printer acts on: 0 means portrait and 1 means
                ' landscape. Any other index leaves the report's orientation unchanged.
                ini_reader.Write(grid_num, "is_landscape", is_landscape.SelectedIndex)
            End If
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Restores what grid_stt_saver wrote. Column widths, visibility and order are always applied;
    ''' the remaining values are applied only when load_all_setting is True. The sample controls
    ''' passed in (the colour swatches and font boxes) receive the same values as the grid, so an
    ''' editing form can show the current settings.
    ''' </summary>
    Public Sub grid_stt_loader(ByVal dg As DataGridView, ByVal grid_num As String, ByVal file_path As String, ByVal header_sample_tb As Control, ByVal header_first_line_tb As Control, ByVal header_second_line_tb As Control, ByVal zoj_row_control As Control, ByVal fard_row_color As Control, ByVal column_header_color As Control, ByVal column_header_tb_font As Control, ByVal row_data_font As Control, ByVal top_margin As Windows.Forms.NumericUpDown, ByVal bottom_margin As Windows.Forms.NumericUpDown, ByVal right_margin As Windows.Forms.NumericUpDown, ByVal left_margin As Windows.Forms.NumericUpDown, ByVal load_all_setting As Boolean, ByVal is_landscape As Windows.Forms.ComboBox, ByVal rep_title_tb As TextBox)
        'load data grid related setting to open query file
        Dim fc As New FontConverter
        Dim c As String = ""
        Dim col_name As String = ""
        ' This assignment sits outside the Try, so if pathh throws here the exception reaches the
        ' caller instead of being shown through msg.
        ini_reader.Filename = public_objects.major.pathh(file_path)
        Try
            ' Visits columns by collection position. Default widths of 100 and visible=True apply
            ' when no key was saved.
            For i As Integer = 0 To dg.Columns.Count - 1
                col_name = ini_reader.ReadString(grid_num, "col_" & i.ToString & "_column_name", "")
                If col_name = "" Then
                    col_name = dg.Columns(i).Name
                End If
                ' The stored name is only the key; the column is the one at position i, as in the
                ' saver, since a bound column's name can differ from its data property name.
                dg.Columns(i).Width = ini_reader.ReadInteger(grid_num, "col_" & col_name & "_width", 100)
                dg.Columns(i).Visible = ini_reader.ReadBoolean(grid_num, "col_" & col_name & "_visibe", True)
            Next
            ' Rebuilds display order by assigning DisplayIndex 0, 1, 2... in turn, so each later
            ' assignment can shift the columns placed before it. ReadString with no default
            ' returns whatever ini_reader gives for a missing key. When that is empty, the column
            ' already at position i keeps its place.
            For i As Integer = 0 To dg.Columns.Count - 1
                col_name = ini_reader.ReadString(grid_num, "col_index_" & i.ToString)
                If col_name = "" Then
                    col_name = dg.Columns(i).Name
                End If
                ' dg.Columns(col_name) looks up by Name, which matches the saver because
                ' col_index_N holds cf.Name.
                dg.Columns(col_name).DisplayIndex = i
                ' Mono only re-sorts the columns by DisplayIndex and orders the tie its own way, which
                ' can leave this column just after the one at i; that one is moved on past it.
                If dg.Columns(col_name).DisplayIndex <> i Then dg.Columns.Cast(Of DataGridViewColumn).First(Function(col) col.DisplayIndex = i).DisplayIndex = i + 2
            Next

            If load_all_setting = True Then
                ' The integers are converted implicitly back to DataGridViewAutoSizeRowsMode and
                ' DataGridViewTriState. A value outside those enums would be assigned without a
                ' check.
                dg.AutoSizeRowsMode = ini_reader.ReadInteger(grid_num, "rows_autosize_mode", 0)
                dg.RowTemplate.DefaultCellStyle.WrapMode = ini_reader.ReadInteger(grid_num, "rows_wrap_mode", 0)

                ' Each font is read twice, once for the grid and once for its sample control, and
                ' both fall back to the same literal bold font string when the key is absent.
                dg.ColumnHeadersDefaultCellStyle.Font = fc.ConvertFromString(ini_reader.ReadString(grid_num, "header_font", "B Zar; 8.25pt; style=Bold"))
                column_header_tb_font.Font = fc.ConvertFromString(ini_reader.ReadString(grid_num, "header_font", "B Zar; 8.25pt; style=Bold"))

                dg.RowTemplate.DefaultCellStyle.Font = fc.ConvertFromString(ini_reader.ReadString(grid_num, "templete_row_font", "B Zar; 8.25pt; style=Bold"))
                row_data_font.Font = fc.ConvertFromString(ini_reader.ReadString(grid_num, "templete_row_font", "B Zar; 8.25pt; style=Bold"))

                dg.ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(ini_reader.ReadInteger(grid_num, "header_color", -334649))
                column_header_color.BackColor = Color.FromArgb(ini_reader.ReadInteger(grid_num, "header_color", -334649))

                dg.ColumnHeadersDefaultCellStyle.ForeColor = Color.FromArgb(ini_reader.ReadInteger(grid_num, "header_forecolor", -16777216))

                ' The default -1 is opaque white (all ARGB bytes 0xFF). Even and odd row colours
                ' both default to it.
                dg.RowsDefaultCellStyle.BackColor = Color.FromArgb(ini_reader.ReadInteger(grid_num, "zoj_row_color", -1))
                zoj_row_control.BackColor = Color.FromArgb(ini_reader.ReadInteger(grid_num, "zoj_row_color", -1))

                dg.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(ini_reader.ReadInteger(grid_num, "fard_row_color", -1))
                fard_row_color.BackColor = Color.FromArgb(ini_reader.ReadInteger(grid_num, "fard_row_color", -1))

                header_sample_tb.Font = fc.ConvertFromString(ini_reader.ReadString(grid_num, "header_sample_tb_font", "B Zar; 11.2pt; style=Bold"))
                header_first_line_tb.Font = fc.ConvertFromString(ini_reader.ReadString(grid_num, "header_first_line_tb_font", "B Zar; 11.2pt; style=Bold"))
                header_second_line_tb.Font = fc.ConvertFromString(ini_reader.ReadString(grid_num, "header_second_line_tb_font", "B Zar; 11.2pt; style=Bold"))

                ' These Persian literals are the placeholder texts used when the header text keys
                ' are missing.
                header_sample_tb.Text = ini_reader.ReadString(grid_num, "header_sample_tb_text", "متن نمونه")
                header_first_line_tb.Text = ini_reader.ReadString(grid_num, "header_first_line_tb_text", "نامعلوم")
                header_second_line_tb.Text = ini_reader.ReadString(grid_num, "header_second_line_tb_text", "نامشخص")

                ' Read from the shared "report" section, matching where the saver writes
                ' report_name, so every grid in the file shares one title.
                rep_title_tb.Text = ini_reader.ReadString("report", "report_name", "نامشخص")

                ' Setting Value outside the control's Minimum/Maximum throws. The Catch then shows
                ' the error and the remaining margins stay unchanged.
                top_margin.Value = ini_reader.ReadInteger(grid_num, "top_margin", 10)
                bottom_margin.Value = ini_reader.ReadInteger(grid_num, "bottom_margin", 10)
                right_margin.Value = ini_reader.ReadInteger(grid_num, "right_margin", 10)
                left_margin.Value = ini_reader.ReadInteger(grid_num, "left_margin", 10)
            Else
                ' Returning here also skips the orientation Try below, so is_landscape is restored
                ' only on a full load.
                Exit Sub
            End If

        Catch ex As Exception
            msg(ex.ToString())
        End Try
        ' Reached after a full load even when the first Try failed. An index the ComboBox can't
        ' hold throws, and that error is silently ignored.
        Try
            is_landscape.SelectedIndex = Val(ini_reader.ReadInteger(grid_num, "is_landscape", 0))
        Catch ex3 As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns the sort direction word that grid_printer places first in the data band's Sort
    ''' array. An unsorted grid, or SortOrder.None, gives "ASC".
    ''' </summary>
    Public Function sort_string(ByVal dg As DataGridView) As String
        Dim st As String = "ASC"
        If dg.SortedColumn Is Nothing Then
        Else
            ' CStr of the SortOrder enum gives its numeric text: Ascending is "1" and Descending
            ' is "2".
            Select Case CStr(dg.SortOrder)
                Case "1"
                    st = "ASC"
                Case "2"
                    st = "DESC"
            End Select
        End If
        Return st
    End Function
    ''' <summary>
    ''' Returns the column name that follows the direction in the data band's Sort array. With no
    ''' sorted column it falls back to the first column's data property name. An empty Columns
    ''' collection makes Columns(0) throw.
    ''' </summary>
    Public Function sort_stringb(ByVal dg As DataGridView) As String
        Dim st As String = dg.Columns(0).DataPropertyName
        If dg.SortedColumn Is Nothing Then
        Else
            st = dg.SortedColumn.DataPropertyName
            st = st
        End If
        Return st
    End Function

    ''' <summary>
    ''' Maps a display position to a collection index. When no column has that DisplayIndex, the
    ''' loop finishes without Return, and the function gives the Integer default, 0, which is the
    ''' first column.
    ''' </summary>
    Public Function next_column(ByVal dg As DataGridView, ByVal ci As Integer) As Integer
        For i As Integer = 0 To dg.Columns.Count - 1
            If dg.Columns.Item(i).DisplayIndex = ci Then
                Return dg.Columns.Item(i).Index
            End If
        Next
    End Function

    'datas grid cel tag in header of report must be equal with datasource respectively
    Public Sub grid_printer(ByVal st As Stimulsoft.Report.StiReport, ByVal dg As DataGridView, ByVal m As String, ByVal tname As String, ByVal grid_num As String, ByVal text_box As Control())
        'mode "a" sets the report header labels from grid settings
        'mode "1" sets the data band cells from grid settings
        Dim sql_central_col_count As Integer = 0
        ' grid_printer pairs report text components with grid columns in display order. It scales
        ' their widths to the printable page width and lays them out from the right edge. In mode
        ' "a" it fills header captions and in mode "1" it fills data expressions and aggregate
        ' totals. Mode "a" then goes on to fill the title and date labels.
        Dim sum_left As Double
        Dim last_left As Double

        Dim a As String
        Dim dbb As Stimulsoft.Report.Components.StiDataBand
        Dim col As DataGridViewColumn

        Dim colorr As Stimulsoft.Report.StiStyle
        Dim colorr_a As Stimulsoft.Report.StiStyle
        Dim fc As FontConverter
        Dim i As Integer
        Dim s As Stimulsoft.Report.Components.StiText
        Dim comp(150) As Stimulsoft.Report.Components.StiText
        Dim h As Integer = 0
        Dim t As Stimulsoft.Report.Components.StiText
        Dim data_tb_sort_order() As String
        Dim pb_left As Double
        Dim total_col_width As Double
        Dim col_width_offset(150) As Integer
        Dim comp_name(150) As String
        Dim header_name(150) As String
        i = 0
        col = New DataGridViewColumn
        colorr = New Stimulsoft.Report.StiStyle
        colorr_a = New Stimulsoft.Report.StiStyle
        fc = New FontConverter
        ' grid_num is used as the section name. The ".mdf" suffix is removed so the name matches
        ' the sections the saver writes.
        grid_num = grid_num.Replace(".mdf", "")

        'getting margin size from report settings
        Dim left_margin As Integer
        Dim top_margin As Integer
        Dim right_margin As Integer
        Dim bottom_margin As Integer
        Dim is_landscape As Integer
        Dim page_width As Double
        Dim company_name_tb As Stimulsoft.Report.Components.StiText
        Dim title_tb As Stimulsoft.Report.Components.StiText
        ' A second reader, separate from the shared ini_reader. Its sections are named by the data
        ' source (tname) and hold per-column text expressions and the aggregate definitions.
        Dim agre_reader As New IniReader(public_objects.major.pathh("\data\base\grid_layout\agre_query_sett.stt"))

        Try
            ' These reads go through the shared ini_reader, so grid_stt_saver or grid_stt_loader
            ' must already have set its Filename to this grid's settings file.
            top_margin = ini_reader.ReadInteger(grid_num, "top_margin", 10)
            bottom_margin = ini_reader.ReadInteger(grid_num, "bottom_margin", 10)
            right_margin = ini_reader.ReadInteger(grid_num, "right_margin", 10)
            left_margin = ini_reader.ReadInteger(grid_num, "left_margin", 10)
            is_landscape = ini_reader.ReadInteger(grid_num, "is_landscape", 0)
            If is_landscape = 0 Then
                st.GetComponentByName("Page1").Page.Orientation = Stimulsoft.Report.Components.StiPageOrientation.Portrait
            End If
            If is_landscape = 1 Then
                st.GetComponentByName("Page1").Page.Orientation = Stimulsoft.Report.Components.StiPageOrientation.Landscape
            End If
            st.GetComponentByName("Page1").Page.Margins = New Stimulsoft.Report.Components.StiMargins(left_margin, right_margin, top_margin, bottom_margin)
            ' Printable width between the margins. Every column layout below is measured against
            ' it.
            page_width = st.GetComponentByName("Page1").Page.PageWidth - st.GetComponentByName("Page1").Page.Margins.Left - st.GetComponentByName("Page1").Page.Margins.Right
            sum_left = 0
            'setting data band info 

            dbb = CType(st.GetComponentByName("dbb"), Stimulsoft.Report.Components.StiDataBand)

            ' The data source is renamed to "infoo" while keeping the alias "info". tname changes
            ' as well, so the band, the "{tname.column}" expressions and the agre_reader sections
            ' below all use "infoo".
            If tname = "info" Then
                st.DataSources.Item("info").Alias = "info"
                st.DataSources.Item("info").Name = "infoo"
                tname = "infoo"
            End If
            dbb.DataSourceName = tname
            'for set report data sort sort with column 0
            If public_objects.report_data_band_sort = "" Then
                ' Default sort is {direction, column}, for example {"DESC", "price"} when the grid
                ' is sorted descending on price.
                dbb.Sort = New String() {sort_string(dg), sort_stringb(dg)}
            Else
                ' A non-empty global sort string overrides the grid. "a,,b" becomes {"a","b"}
                ' because empty entries are dropped.
                data_tb_sort_order = public_objects.report_data_band_sort.Split(New String() {","}, StringSplitOptions.RemoveEmptyEntries)
                dbb.Sort = data_tb_sort_order
            End If

            ' Styles 0 and 1 are repainted with the grid's row and alternating-row colours and
            ' used as the band's odd and even styles.
            colorr = CType(st.Styles.Item(0), Stimulsoft.Report.StiStyle)
            colorr.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(dg.RowsDefaultCellStyle.BackColor)
            dbb.OddStyle = colorr.Name

            colorr_a = CType(st.Styles.Item(1), Stimulsoft.Report.StiStyle)
            colorr_a.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(dg.AlternatingRowsDefaultCellStyle.BackColor)
            dbb.EvenStyle = colorr_a.Name

            '
            'first calculate total header text label lengh in row=0 column =j 
            '     
110:
            '
            For j As Integer = 0 To st.GetComponents.Count - 1
                ' The type check is exact, so components of classes derived from StiText are never
                ' collected.
                If st.GetComponents()(j).GetType Is GetType(Stimulsoft.Report.Components.StiText) Then
                    t = CType(st.GetComponents()(j), Stimulsoft.Report.Components.StiText)
                    ' The component's Tag must equal the mode, so "a" picks header labels and "1"
                    ' picks data cells. A Nothing Tag makes ToString throw, which ends in the
                    ' Catch.
                    a = CType(t.Tag, Stimulsoft.Report.Components.StiExpression).ToString
                    If a = m Then
                        comp(h) = CType(st.GetComponents()(j), Stimulsoft.Report.Components.StiText)
                        ' The h-th matching component, counted in report component order, is bound
                        ' to the grid column at display position h.
                        col = dg.Columns(next_column(dg, h))
                        comp_name(h) = comp(h).Name.ToString
                        ' Integer division scales grid pixels down. A 120-pixel column starts at
                        ' 24, and only visible columns count toward the total.
                        comp(h).Width = col.Width \ 5
                        If col.Visible = True Then
                            sql_central_col_count += comp(h).Width 'sum total grid column width
                        End If
                        header_name(h) = dg.Columns(next_column(dg, h)).HeaderText

                        h += 1
                        ' Collection stops once every grid column has a component. Surplus tagged
                        ' components keep their template settings.
                        If h >= dg.Columns.Count Then
                            Exit For
                        End If
                    End If
                End If
            Next

            'end of calc default col width 

            pb_left = 0
            ' Each visible column's width becomes its share of page_width: last_left =
            ' w*(page_width-sum)/sum + w = w*page_width/sum. Example: page_width 190, sum 95, w 24
            ' gives a width of 48.
            For i = 0 To h - 1
                t = CType(st.GetComponentByName(comp_name(i)), Stimulsoft.Report.Components.StiText)
                If dg.Columns(next_column(dg, i)).Visible = True Then
                    total_col_width = page_width - sql_central_col_count
                    last_left = total_col_width / sql_central_col_count * t.Width + t.Width
                    t.Width = last_left
                    ' Columns are placed from the right edge leftwards. With the example above,
                    ' the first visible column sits at Left 142, and pb_left then grows by 48 for
                    ' the next one. Hidden columns keep their position and are disabled.
                    t.Left = page_width - last_left - pb_left
                    pb_left += last_left
                End If

                Select Case m
                    Case "a"
                        ' Header captions come from the grid's HeaderText at the same display
                        ' position, so the header order follows the grid's column order.
                        CType(t, Stimulsoft.Report.Components.StiSimpleText).Text = CType(header_name(i), Stimulsoft.Report.Components.StiExpression)
                        t.Top = 22
                        If dg.Columns(next_column(dg, i)).Visible = True Then
                            t.Enabled = True
                            t.Height = 8
                            ' With report_sort set, clicking the header in the viewer sorts the
                            ' band by that column.
                            If public_objects.report_sort = True Then
                                t.Interaction.SortingColumn = "dbb." & dg.Columns(next_column(dg, i)).DataPropertyName
                            End If

                            t.Font = dg.ColumnHeadersDefaultCellStyle.Font
                            t.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(dg.ColumnHeadersDefaultCellStyle.BackColor)
                        Else
                            t.Enabled = False
                        End If
                    Case "1"
                        'the text of each data cell is read from the key col_ + column data property name
                        'if the key is missing the cell shows the data source column
                        Dim col_data_property_name As Integer
                        Dim text_tb_field As String
                        col_data_property_name = next_column(dg, i)
                        ' A configured expression for this column replaces the plain field. The
                        ' "not_found" default marks a missing key.
                        text_tb_field = agre_reader.ReadString(tname, "col_" & dg.Columns(col_data_property_name).DataPropertyName, "not_found") ' for not display hidden column
                        If text_tb_field = "not_found" Then
                            ' Plain binding, for example "{infoo.price}" for a column whose
                            ' DataPropertyName is price.
                            CType(t, Stimulsoft.Report.Components.StiSimpleText).Text = CType("{" & tname & "." & dg.Columns(col_data_property_name).DataPropertyName & "}", Stimulsoft.Report.Components.StiExpression)
                        Else
                            CType(t, Stimulsoft.Report.Components.StiSimpleText).Text = CType(text_tb_field, Stimulsoft.Report.Components.StiExpression)
                        End If
                        t.Top = 0
                        t.Font = dg.RowTemplate.DefaultCellStyle.Font
                        If dg.Columns.Item(next_column(dg, i)).Visible = True Then
                            t.Enabled = True
                            'get datagrid columns type for all kind of formatting
                            Select Case dg.Columns.Item(next_column(dg, i)).ValueType
                                ' Only Integer, Long and Double columns get this number format and
                                ' centring. Other types, Decimal included, keep the template's
                                ' format.
                                Case GetType(Integer), GetType(Long), GetType(Double)
                                    t.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(3, ".", 0, ",", 3, True, False, " ")
                                    t.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
                            End Select
                            '
                            'now check for fix col row and put in report header 
                            '
                            Dim col_name = ""
                            ' Aggregates are numbered col1..colN under the data source's section.
                            ' This loop runs again for every visible column.
                            If agre_reader.ReadInteger(tname, "agre_count", 0) > 0 Then
                                For dataindex As Integer = 0 To agre_reader.ReadInteger(tname, "agre_count", 0) - 1
                                    col_name = agre_reader.ReadString(tname, "col" & (dataindex + 1).ToString & "_name", "")
                                    ' The "f2" aggregate goes to the fixed f2_tb1 box, no matter
                                    ' which column is being processed.
                                    If col_name = "f2" Then
                                        s = CType(st.GetComponentByName("f2_tb1"), Stimulsoft.Report.Components.StiText)
                                        s.Width = page_width - 100
                                        ' The width is page_width-100 and the box is centred, so
                                        ' Left always works out to 50. For example, page_width 190
                                        ' gives a width of 90 at Left 50.
                                        s.Left = (page_width / 2) - ((page_width - 100) / 2)
                                        s.Enabled = True
                                        CType(s, Stimulsoft.Report.Components.StiSimpleText).Text = CType(agre_reader.ReadString(tname, "col" & (dataindex + 1).ToString & "_query", ""), Stimulsoft.Report.Components.StiExpression)

                                        s.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(3, ".", 0, ",", 3, True, False, " ")
                                        s.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
                                        s.Top = 0.45
                                    ElseIf dg.Columns(next_column(dg, i)).DataPropertyName = col_name Then
                                        s = CType(st.GetComponentByName("s" & (dataindex + 1).ToString & "_tb"), Stimulsoft.Report.Components.StiText)

                                        s.Width = t.Width
                                        s.Left = t.Left
                                        s.Enabled = True

                                        CType(s, Stimulsoft.Report.Components.StiSimpleText).Text = CType(agre_reader.ReadString(tname, "col" & (dataindex + 1).ToString & "_query", ""), Stimulsoft.Report.Components.StiExpression)

                                        s.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(3, ".", 0, ",", 3, True, False, " ")
                                        s.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
                                        s.Top = 0.45
                                    End If
                                Next
                            End If
                        Else
                            t.Enabled = False
                        End If
                End Select
            Next
            ' Mode "1" returns inside the Try. The title and date labels and the memory_reducer
            ' call after End Try therefore run only for mode "a" or after an exception.
            Select Case m
                Case "1"
                    Exit Sub
            End Select
            '
            'setting company name and report title
            company_name_tb = CType(st.GetComponentByName("company_name"), Stimulsoft.Report.Components.StiText)
            If company_name_tb IsNot Nothing Then
                ' Falls back to the global report name when the grid has no saved first header
                ' line.
                CType(company_name_tb, Stimulsoft.Report.Components.StiSimpleText).Text = CType(ini_reader.ReadString(grid_num.Replace(".mdf", ""), "header_first_line_tb_text", public_objects.report_namee), Stimulsoft.Report.Components.StiExpression)
                company_name_tb.Font = CType(fc.ConvertFromString(ini_reader.ReadString(grid_num.Replace(".mdf", ""), "header_first_line_tb_font", "B Zar; 11.2pt; style=Bold")), Font)
                ' Centres the box by its own width within the printable width.
                company_name_tb.Left = (page_width / 2) - (company_name_tb.Width / 2)
            End If
            title_tb = CType(st.GetComponentByName("title"), Stimulsoft.Report.Components.StiText)
            If title_tb IsNot Nothing Then
                CType(title_tb, Stimulsoft.Report.Components.StiSimpleText).Text = CType(ini_reader.ReadString(grid_num.Replace(".mdf", ""), "header_second_line_tb_text", public_objects.form_tittlee), Stimulsoft.Report.Components.StiExpression)
                title_tb.Font = CType(fc.ConvertFromString(ini_reader.ReadString(grid_num.Replace(".mdf", ""), "header_second_line_tb_font", "B Zar; 11.2pt; style=Bold")), Font)
                title_tb.Left = (page_width / 2) - (title_tb.Width / 2)
            End If
            '
            'setting text box labels for start time , end time , and print time of report
            '
            Dim paz As Stimulsoft.Report.Components.StiText
            ' text_box must hold at least three controls: start date, end date and print time, in
            ' that order. A shorter array makes the access throw into the Catch.
            paz = CType(st.GetComponentByName("start_date"), Stimulsoft.Report.Components.StiText)
            If paz IsNot Nothing Then
                CType(paz, Stimulsoft.Report.Components.StiSimpleText).Text = CType(text_box(0).Text, Stimulsoft.Report.Components.StiExpression)
                paz.Font = text_box(0).Font
            End If
            paz = CType(st.GetComponentByName("end_date"), Stimulsoft.Report.Components.StiText)
            If paz IsNot Nothing Then
                CType(paz, Stimulsoft.Report.Components.StiSimpleText).Text = CType(text_box(1).Text, Stimulsoft.Report.Components.StiExpression)
                paz.Font = text_box(1).Font
            End If
            paz = CType(st.GetComponentByName("print_time"), Stimulsoft.Report.Components.StiText)
            If paz IsNot Nothing Then
                CType(paz, Stimulsoft.Report.Components.StiSimpleText).Text = CType(text_box(2).Text, Stimulsoft.Report.Components.StiExpression)
                paz.Font = text_box(2).Font
            End If
        Catch ex As Exception
            ' Any failure shows the full exception text, and the report is left with whatever was
            ' set before the error.
            public_objects.major.msg(ex.ToString())
        End Try
        'release memory
        public_objects.major.memory_reducer()
    End Sub

    ''' <summary>
    ''' Fills the table named tn from the fixed temporary XML file under the grid_layout folder.
    ''' </summary>
    Public Sub grid_print_data_from_xml(ByVal ds As DataSet, ByVal tn As String) ' tn = table name
        Try
            ' A missing table or file throws. The error is shown through msg and the DataSet is
            ' left as it was before the call.
            ds.Tables(tn).ReadXml(public_objects.major.pathh("\data\base\grid_layout\grid_temp.tmp"))
        Catch ex As Exception
            public_objects.major.msg(ex.ToString())
        End Try
    End Sub

End Class
