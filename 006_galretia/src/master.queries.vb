Imports System.Text
Imports System.IO
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Drawing
Imports Mono.Data.Sqlite
Imports System
Imports public_objects

Partial Public Class master

    Sub grid_print_data_to_xml(ByVal ds As DataSet, ByVal tn As String)
        Try
            ds.Tables(tn).WriteXml(major.pathh("\data\base\grid_layout\grid_temp.tmp"))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

    Function search_engine(ByVal sql_cmd As String, ByVal conn_string As String) As DataTable
        Dim xyz = New DataTable
        Dim conn_str As String
        Dim cmd_text As String
        conn_str = conn_string
        cmd_text = sql_cmd
        Dim sys_cmd2 = New SqliteDataAdapter(cmd_text, TableAdapterBase.OpenConnection(conn_str))
        sys_cmd2.Fill(CType(xyz, DataTable))
        Return xyz
    End Function

#Region "grid_to_excel"

    ''' <summary>
    ''' Builds tab-separated text from the grid. The header row comes from each column's HeaderText,
    ''' and then one line follows per grid row. A tab goes between columns but not after the last
    ''' one, so headers A, B and C give "A", tab, "B", tab, "C" and then CRLF. SaveExcel writes the
    ''' text, so the file is plain text whatever extension the caller gives it.
    ''' </summary>
    Public Sub grid_ToExcel_Export(ByVal FileName As String, ByVal Data_GridView As DataGridView)

        Dim builder As New StringBuilder
        Dim cell As Integer
        Try
            For i As Integer = 0 To Data_GridView.Columns.Count - 1
                builder.Append(Data_GridView.Columns.Item(i).HeaderText)

                If Not i = Data_GridView.Columns.Count - 1 Then
                    builder.Append(vbTab)
                End If
            Next
            builder.Append(vbCrLf)
            For Each row As DataGridViewRow In Data_GridView.Rows
                For [cell] = 0 To Data_GridView.Columns.Count - 1
                    ' A DBNull cell becomes an empty string. StrConv with VbStrConv.None does not
                    ' change the text; it only turns the cell value into a string.
                    builder.Append(StrConv(IIf(IsDBNull(row.Cells([cell]).Value) = True, "", row.Cells([cell]).Value), VbStrConv.None))

                    If Not [cell] = Data_GridView.Columns.Count - 1 Then
                        builder.Append(vbTab)
                    End If
                Next
                builder.Append(vbCrLf)
            Next
            Call SaveExcel(FileName, builder)
        Catch ex As Exception
            ' Rethrown exceptions reach the caller unchanged. The Finally block only clears local
            ' copies, because the parameters are ByVal.
            Throw
        Finally
            Data_GridView = Nothing
            builder = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Works like the grid overload, but reads the table directly, uses column Captions as headers
    ''' and skips every column whose Caption is "dell" in both the header and the data rows.
    ''' </summary>
    Public Sub grid_ToExcel_Export(ByVal FileName As String, ByVal Dt As Data.DataTable)
        Dim builder As New StringBuilder
        Dim cell As Integer
        Try
            For i As Integer = 0 To Dt.Columns.Count - 1
                If Not Dt.Columns.Item(i).Caption = "dell" Then
                    builder.Append(Dt.Columns.Item(i).Caption)

                    ' The separator test uses the column index, not the last column that is kept.
                    ' With captions A, B and dell, each line ends "A", tab, "B", tab, then CRLF.
                    If Not i = Dt.Columns.Count - 1 Then
                        builder.Append(vbTab)
                    End If
                End If
            Next
            builder.Append(vbCrLf)
            For Each row As Data.DataRow In Dt.Rows
                For [cell] = 0 To Dt.Columns.Count - 1
                    If Not Dt.Columns.Item(cell).Caption = "dell" Then
                        builder.Append(StrConv(IIf(IsDBNull(row.Item(cell)) = True, "", row.Item(cell)), VbStrConv.None))
                        If Not [cell] = Dt.Columns.Count - 1 Then
                            builder.Append(vbTab)
                        End If
                    End If
                Next
                builder.Append(vbCrLf)
            Next
            Call SaveExcel(FileName, builder)
        Catch ex As Exception
            Throw
        Finally
            Dt = Nothing
            builder = Nothing
        End Try
    End Sub

    Private Sub SaveExcel(ByVal fpath As String, ByVal sb As StringBuilder)
        ' FileMode.Create makes a new file or empties an existing one, so the Seek to End below
        ' lands at position 0. StreamWriter with Encoding.Unicode writes UTF-16 with a byte order
        ' mark.
        Dim fs As New FileStream(fpath, FileMode.Create, FileAccess.Write)
        Dim sw As New StreamWriter(fs, System.Text.Encoding.Unicode)
        Try
            With sw
                .BaseStream.Seek(0, SeekOrigin.End)
                ' WriteLine adds one more newline after the final CRLF already in the builder.
                .WriteLine(sb)
                .Close()
            End With
        Catch ex As Exception
            Throw
        Finally
            sb = Nothing
            ' Closing the writer also closes the FileStream under it. Closing it a second time
            ' after the Close in the With block does nothing more.
            If sw IsNot Nothing Then sw.Close()
            sw = Nothing
            fs = Nothing
        End Try
    End Sub


    ''' <summary>
    ''' Asks for a target file, exports the grid through grid_ToExcel_Export, then hides the
    ''' progress display and shows save_dialoge. Progress mode 1 is used before the export and mode
    ''' 2 after it.
    ''' </summary>
    Public Sub grid_export_module_main(ByVal dg As DataGridView)
        Dim sav_dialog As New SaveFileDialog
        Dim save_setting_dialog As New save_dialoge
        Try
            sav_dialog.Filter = "فایل اکسل|*.xls"
            sav_dialog.ShowDialog()
            ' If the dialog is cancelled, FileName stays empty. The method then shows a message
            ' and returns before the progress call and the settings dialog.
            If sav_dialog.FileName <> "" Then
                major.show_hide_progress(1, "در حال ارسال اطلاعات به مسیر دلخواه")
                ' Every ".xls" in the chosen name is removed and one is added at the end, so
                ' "report.xls" and "report" both become "report.xls".
                major.grid_ToExcel_Export(sav_dialog.FileName.Replace(".xls", "") + ".xls", dg)
            Else
                MsgBox("کاربر گرامی: مسیر ذخیره سازی مشخص نشده یا قابل دسترسی نیست", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        Catch ex As Exception
            ' An export error is only shown. The progress display is still hidden and save_dialoge
            ' still shown afterwards.
            major.msg(ex.ToString())
        End Try
        major.show_hide_progress(2, "در حال ارسال اطلاعات به مسیر دلخواه")
        Try
            save_setting_dialog.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Sets up a bound grid in stages, each in its own Try so that one failure does not stop the
    ''' later stages. First it optionally reloads the table schema, then it binds to bs and applies
    ''' captions. Next it loads the stored layout through grid_stt_loader, fixes scrolling and
    ''' selection, and finally applies the captions again.
    ''' </summary>
    Public Sub grid_sett_loader(ByVal dg As DataGridView, ByVal form_name As String, ByVal data_member As System.Data.DataTable, ByVal want_load_caption As Boolean, ByVal bs As BindingSource)
        Dim temp_txt As New TextBox
        Dim temp_nud As New NumericUpDown
        Dim temp_cmb As New ComboBox
        '----------
        Try

            If want_load_caption = True Then
                ' The rows are cleared before ReadXmlSchema, so the table's columns and captions
                ' come from grid_layout\<TableName>.xml.
                data_member.Clear()
                data_member.ReadXmlSchema(major.pathh("\data\base\grid_layout\" + data_member.TableName + ".xml"))
                dg.DataSource = data_member
                dg.AllowUserToOrderColumns = True
            End If
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        '----------
        '----------
        Try
            ' Binding to bs replaces the DataSource set above, so the grid ends up showing data
            ' through the BindingSource.
            dg.DataSource = bs
            For i As Integer = 0 To dg.Columns.Count - 1
                If dg.Columns(i).DataPropertyName <> "" Then
                    ' Columns.Item returns Nothing for a name the table lacks. The resulting error
                    ' is reported, and it stops the pass for all remaining columns.
                    If data_member.Columns.Item(dg.Columns(i).DataPropertyName).Caption = "dell" Then
                        dg.Columns(i).Visible = False
                    Else
                        dg.Columns(i).HeaderText = data_member.Columns.Item(dg.Columns(i).DataPropertyName).Caption
                    End If
                End If
            Next
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        '----------
        Try
            ' The key form_name + "_stt" and the file gl_<form_name>.xml match those used by
            ' grid_sett_saver, so a layout saved there is found here.
            major.grid_stt_loader(dg, form_name + "_stt", "\data\base\grid_layout\gl_" + form_name + ".xml", temp_txt, temp_txt, temp_txt, temp_txt, temp_txt, temp_txt, temp_txt, temp_txt, temp_nud, temp_nud, temp_nud, temp_nud, False, temp_cmb, temp_txt)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        Try
            dg.ScrollBars = ScrollBars.Both
            dg.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            dg.AllowUserToResizeRows = False
        Catch ex As Exception
        End Try
        Try
            ' This pass runs after grid_stt_loader, so the final header text and the hiding of
            ' "dell" columns follow data_member's captions. Columns that are not "dell" keep
            ' whatever Visible value they already had.
            For i As Integer = 0 To dg.Columns.Count - 1
                If dg.Columns(i).DataPropertyName <> "" Then
                    If data_member.Columns.Item(dg.Columns(i).DataPropertyName).Caption = "dell" Then
                        dg.Columns(i).Visible = False
                    Else
                        dg.Columns(i).HeaderText = data_member.Columns.Item(dg.Columns(i).DataPropertyName).Caption
                    End If
                End If
            Next
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        '----------
    End Sub

    Public Sub grid_sett_saver(ByVal dg As DataGridView, ByVal form_name As String)
        Dim temp_txt As New TextBox
        Dim temp_nud As New NumericUpDown
        Dim temp_cmb As New ComboBox
        Try
            ' Uses the same key and file name as grid_sett_loader. Any failure is silently
            ' ignored.
            major.grid_stt_saver(dg, form_name + "_stt", "\data\base\grid_layout\gl_" + form_name + ".xml", temp_txt, temp_txt, temp_txt, temp_nud, temp_nud, temp_nud, temp_nud, False, temp_cmb, temp_txt)
        Catch ex As Exception
        End Try
    End Sub

    Sub dataset_schema_saver(ByVal ds As DataSet)
        For i As Integer = 0 To ds.Tables.Count - 1
            ' Each table's schema goes to c:\temp\<TableName>.xml, not to the grid_layout folder
            ' that grid_sett_loader reads. There is no Try, so a missing folder throws to the
            ' caller.
            ds.Tables(i).WriteXmlSchema("c:\temp\" + ds.Tables(i).TableName + ".xml")
        Next

    End Sub

    Function company_tel() As String
        ' Returns the raw value that sett_reader2_all gives for entry 56 of "sms_v2010".
        Return major.sett_reader2_all(56, "sms_v2010")
    End Function

    Function company_trademark() As String
        ' Returns the raw value that sett_reader2_all gives for entry 58 of "sms_v2010".
        Return major.sett_reader2_all(58, "sms_v2010")

    End Function

    Sub sms_xml_saver()
        Try
            ' The old file is deleted first. A failed delete, for example because no file exists,
            ' is ignored.
            My.Computer.FileSystem.DeleteFile(major.pathh("\data\base\grid_layout\sms_tmp.xml"))
        Catch ex As Exception
        End Try

        Try
            dt_sms_sender.WriteXml(major.pathh("\data\base\grid_layout\sms_tmp.xml"))
            ' The pending rows are cleared only when the write succeeds, because both calls share
            ' one Try.
            dt_sms_sender.Clear()
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

    End Sub

    Function sms_list_adder(ByVal max_num As Integer, ByVal mo_fname As String, ByVal mo_lname As String, ByVal mo_code As Integer, ByVal country_code As Integer, ByVal mobilee As String, ByVal msg As String, ByVal send_date As String, ByVal send_pro_name As String, ByVal group_name As String, ByVal group_code As Integer, Optional ByVal conn_string As String = ("Data Source=|DataDirectory|\data\base\main.db")) As Boolean
        Dim pro_name_list_tb As New galretia.cyvoro4TableAdapters.pro_name_listTableAdapter
        ' Reads the largest num in pro_name_list; sql_agre_query gives 0 when the table is empty.
        ' The Double result is converted to Int32? on assignment.
        Dim pro_order_value As Int32? = major.sql_agre_query("pro_name_list", "MAX(num) AS max_num", "", conn_string, 0)
        '---------
        dt_sms_sender.send_sms.Addsend_smsRow(max_num, mo_fname, send_date, country_code, mobilee, True, False, msg, "ارسال نشد", major.current_date_read("caltevex"), Format(Now, "HH:mm:ss"), major.current_user_read("caltevex"), Format(Now, "HH:mm:ss"), "----", "g", mo_code, "در انتظار ارسال", pro_order_value, send_pro_name, group_name, group_code, mo_lname)
    End Function


    ''' <summary>
    ''' Refills dt with rows whose chosen column matches the search text. When between_search is
    ''' checked the pattern is %text%, a contains match; otherwise it is text%, a starts-with match.
    ''' Single quotes are doubled.
    ''' </summary>
    Public Sub data_filler(ByVal dt As DataTable, ByVal combo_column_name As ComboBox, ByVal search_text As Control, ByVal between_search As CheckBox, ByVal conn_string As String)
        Dim s As String
        Dim SQL_CMD As String
        If between_search.Checked = True Then
            s = "%"
        Else
            s = ""
        End If
        SQL_CMD = "SELECT " & dt.TableName & ".* FROM  " & dt.TableName
        Dim search_fn As String
        Try
            ' If the combo text names no column in dt, DataType throws. The error is swallowed and
            ' SQL_CMD stays the unfiltered SELECT, so all rows come back. Column types not tested
            ' here, such as DateTime, also get the unfiltered query.
            If dt.Columns(combo_column_name.Text).DataType Is GetType(String) Then
                SQL_CMD = "SELECT " & dt.TableName & ".* FROM  " & dt.TableName & "  WHERE   (" & "[" & combo_column_name.Text & "] LIKE '" & s & search_text.Text.Replace("'", "''") & "%')"
            End If
            If dt.Columns(combo_column_name.Text).DataType Is GetType(Integer) Or dt.Columns(combo_column_name.Text).DataType Is GetType(Int32) Or dt.Columns(combo_column_name.Text).DataType Is GetType(Double) Or dt.Columns(combo_column_name.Text).DataType Is GetType(Int64) Or dt.Columns(combo_column_name.Text).DataType Is GetType(Long) Then
                ' Numeric columns use equality on Val(text), which reads only the leading number:
                ' "12ab" gives 12 and "abc" gives 0.
                SQL_CMD = "SELECT " & dt.TableName & ".* FROM  " & dt.TableName & "  WHERE   (" & "[" & combo_column_name.Text & "] = " & Val(search_text.Text).ToString & ")"
            End If
        Catch ex As Exception
        End Try
        search_fn = SQL_CMD
        '===========================
        dt.Clear()
        dt.Merge(major.search_engine_ole(search_fn, conn_string))
        Try
            combo_column_name.TabStop = False
        Catch ex As Exception
        End Try
    End Sub

    Function search_engine_ole(ByVal sql_cmd As String, ByVal conn_string As String) As DataTable
        ' Does the same as search_engine: it fills a new table through an SQLite adapter, and
        ' errors propagate to the caller.
        Dim xyz = New DataTable
        Dim conn_str As String
        Dim cmd_text As String
        conn_str = conn_string
        cmd_text = sql_cmd
        Dim sys_cmd2 = New SqliteDataAdapter(cmd_text, TableAdapterBase.OpenConnection(conn_str))
        sys_cmd2.Fill(CType(xyz, DataTable))
        Return xyz

    End Function

    ''' <summary>
    ''' The SQL Server counterpart of data_filler. String searches use an N'...' Unicode literal,
    ''' only Integer columns get the equality filter, and Double or Int64 columns fall back to the
    ''' unfiltered query.
    ''' </summary>
    Public Sub data_filler_sql(ByVal dt As DataTable, ByVal combo_column_name As ComboBox, ByVal search_text As Control, ByVal between_search As CheckBox, ByVal conn_string As String)

        Dim s As String

        Dim SQL_CMD As String

        If between_search.Checked = True Then
            s = "%"
        Else
            s = ""
        End If
        SQL_CMD = "SELECT " & dt.TableName & ".* FROM  " & dt.TableName
        Dim search_fn As String
        Try
            If dt.Columns(combo_column_name.Text).DataType Is GetType(String) Then
                SQL_CMD = "SELECT " & dt.TableName & ".* FROM  " & dt.TableName & "  WHERE   (" & "[" & combo_column_name.Text & "] LIKE N'" & s & search_text.Text.Replace("'", "''") & "%')"
            End If
            If dt.Columns(combo_column_name.Text).DataType Is GetType(Integer) Or dt.Columns(combo_column_name.Text).DataType Is GetType(Int32) Then
                SQL_CMD = "SELECT " & dt.TableName & ".* FROM  " & dt.TableName & "  WHERE   (" & "[" & combo_column_name.Text & "] = " & Val(search_text.Text).ToString & ")"
            End If
        Catch ex As Exception
        End Try
        search_fn = SQL_CMD
        '===========================
        dt.Clear()
        dt.Merge(major.search_engine_sqll(search_fn, conn_string))
        Try
            combo_column_name.TabStop = False
        Catch ex As Exception

        End Try
    End Sub

    '----------------------------
    Function search_engine_sqll(ByVal sql_cmd As String, ByVal conn_string As String) As DataTable
        Dim xyz = New DataTable
        Dim conn_str As String

        Dim cmd_text As String
        conn_str = conn_string

        cmd_text = sql_cmd
        ' Given a connection string, SqlDataAdapter opens and closes its own connection during
        ' Fill.
        Dim sys_cmd2 = New System.Data.SqlClient.SqlDataAdapter(cmd_text, conn_str)
        sys_cmd2.Fill(CType(xyz, DataTable))
        Return xyz

    End Function

    '----------------------------
    Function sql_agre_query(ByVal table_name As String, ByVal queryy As String, Optional ByVal where_clause As String = "", Optional ByVal conn As String = ("Data Source=|DataDirectory|\data\base\main.db"), Optional ByVal default_value As Int64 = 0) As Double
        ' Runs "SELECT queryy FROM table_name", with "WHERE (where_clause)" added when a clause is
        ' given, and returns the single scalar as Double. The cnnn connection is never opened; the
        ' command's connection is replaced by OpenConnection before use.
        Dim cnnn As New SqliteConnection
        Dim sql_cmd As String
        If where_clause = "" Then
            sql_cmd = "SELECT  " & queryy & "  FROM " & table_name
        Else
            sql_cmd = "SELECT  " & queryy & "  FROM " & table_name & " WHERE (" & where_clause & ")"
        End If
        Dim SQLCOMMAND = New SqliteCommand(sql_cmd, cnnn)
        Try
            SQLCOMMAND.Connection = TableAdapterBase.OpenConnection(conn)
            Dim adp As Object = SQLCOMMAND.ExecuteScalar
            ' ExecuteScalar gives Nothing when no row comes back and DBNull when, for example, MAX
            ' runs over an empty table. Both cases return default_value.
            If IsDBNull(adp) Or adp Is Nothing Then
                sql_agre_query = default_value
            Else
                ' A result that cannot convert to Double throws here and goes to the Catch.
                sql_agre_query = adp
            End If
            SQLCOMMAND.Connection.Close()
            Return sql_agre_query
        Catch ex As Exception
            ' After a failure the error is shown and the function returns its implicit value 0,
            ' not default_value.
            SQLCOMMAND.Connection.Close()
            major.msg(ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Maps each column name of one result row to its text, with DBNull stored as "".
    ''' return_row_num picks the row, counting from 0.
    ''' </summary>
    Function sql_dic_return_query(ByVal table_name As String, ByVal sql_cmd As String, ByVal where_clause As String, ByVal conn_string As String, ByVal return_row_num As Integer) As Dictionary(Of String, String)
        Dim dic = New Dictionary(Of String, String)
        Dim sql_tbl_1r As DataTable
        sql_tbl_1r = New DataTable
        If where_clause = "" Then
            sql_cmd = "SELECT " & sql_cmd & " FROM " & table_name
        Else
            sql_cmd = "SELECT " & sql_cmd & " FROM " & table_name & " WHERE (" & where_clause & ")"
        End If
        ' The adapter is built outside the Try, so a connection failure reaches the caller.
        Dim sys_cmd2 = New SqliteDataAdapter(sql_cmd, TableAdapterBase.OpenConnection(conn_string))

        Try
            sys_cmd2.Fill(CType(sql_tbl_1r, DataTable))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

        Try
            dic.Clear()
            For Each col As DataColumn In sql_tbl_1r.Columns
                ' If the row index is past the last row, the first lookup throws. The error is
                ' reported and an empty dictionary is returned; a failed Fill leads to the same
                ' result after two messages.
                If IsDBNull(sql_tbl_1r.Rows(return_row_num)(col.ColumnName)) Then
                    dic.Add(col.ColumnName, "")
                Else
                    dic.Add(col.ColumnName, sql_tbl_1r.Rows(return_row_num)(col.ColumnName))
                End If
            Next
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        Return dic
    End Function

    ''' <summary>
    ''' Returns "SELECT sql_cmd FROM table_name", with the optional WHERE clause. A Fill error is
    ''' shown and the table is still returned, possibly empty.
    ''' </summary>
    Function sql_table_return_query(ByVal table_name As String, ByVal sql_cmd As String, Optional ByVal where_clause As String = "", Optional ByVal conn_string As String = ("Data Source=|DataDirectory|\data\base\main.db")) As DataTable

        Dim sql_tbl As DataTable

        sql_tbl = New DataTable

        If where_clause = "" Then
            sql_cmd = "SELECT " & sql_cmd & " FROM " & table_name
        Else
            sql_cmd = "SELECT " & sql_cmd & " FROM " & table_name & " WHERE (" & where_clause & ")"
        End If
        Dim sys_cmd2 = New SqliteDataAdapter(sql_cmd, TableAdapterBase.OpenConnection(conn_string))

        Try
            sys_cmd2.Fill(CType(sql_tbl, DataTable))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        Return sql_tbl

    End Function

    Function sql_table_return_date_base(ByVal table_name As String, ByVal date_field As String, ByVal date_value1 As String, ByVal date_value2 As String, ByVal ending_sql As String, Optional ByVal conn_string As String = ("Data Source=|DataDirectory|\data\base\main.db")) As DataTable

        Dim sql_tbl As DataTable

        sql_tbl = New DataTable

        Dim sql_cmd As String
        If ending_sql = "" Then
            ' date_value1 and date_value2 are inserted verbatim, so callers must include any
            ' quotes. BETWEEN includes both ends. ending_sql is ANDed inside parentheses, so a
            ' table t, a field d and ending_sql x=1 give WHERE ([d] BETWEEN v1 AND v2 AND (x=1 )).
            sql_cmd = "SELECT " & table_name & ".*" & "  FROM " & table_name & " WHERE ([" & date_field & "]" & "  BETWEEN " & date_value1 & "  AND  " & date_value2 & " )"
        Else
            sql_cmd = "SELECT " & table_name & ".*" & "  FROM " & table_name & " WHERE ([" & date_field & "]" & "  BETWEEN " & date_value1 & "  AND  " & date_value2 & "  AND  " & "(" & ending_sql & " ))"
        End If

        Dim sys_cmd2 = New SqliteDataAdapter(sql_cmd, TableAdapterBase.OpenConnection(conn_string))
        Try
            sys_cmd2.Fill(CType(sql_tbl, DataTable))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        Return (sql_tbl)

    End Function

    Public Function dt_column_changer(ByVal dt As DataTable, ByVal first_column As String, ByVal second_column As String)
        Try
            ' A temporary name is needed because two columns cannot share a name at once. For
            ' columns a and b: a becomes the temporary name, b becomes a, and the temporary column
            ' becomes b. If second_column does not exist, the first column keeps the name
            ' "second_columnnn".
            dt.Columns(first_column).ColumnName = "second_columnnn"
            dt.Columns(second_column).ColumnName = first_column
            dt.Columns("second_columnnn").ColumnName = second_column
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        Return dt
    End Function

    Function max_num_calc(ByVal table_name As String, ByVal where_clause As String, ByVal conn_string As String, ByVal default_val As Int64) As Int64
        ' MAX([num]) falls back to default_val when the table or filter yields no rows. The result
        ' passes through dt_compute_to_double and is converted to Int64 on return.
        Dim max_num As Int64 = major.dt_compute_to_double(major.sql_agre_query(table_name, "MAX([num]) AS max_numm", where_clause, conn_string, default_val))
        Return max_num
    End Function


End Class
