' Form helpers shared across the program: they validate and highlight bound input controls, read
' and write settings files, reshape DataTables, log pending row changes, and print a letter
' report. The validation, highlighting and settings methods all work through the one shared
' ini_reader by setting ini_reader.Filename just before they read or write. Because of that, any
' ini_reader call that comes after one of them goes to whichever file was set last. validator and
' alarm_star_adder read the same per-form "_alarm.stt" keys, so a field shown as required is also
' the one that is checked.
Imports System.Data.SqlClient
Imports System.Text
Imports ini_reader
Imports System.Security.Cryptography
Imports System.Globalization

Partial Public Class master

    ''' <summary>
    ''' KeyPress filter that keeps a TextBox numeric by setting e.Handled to reject the key. A digit
    ''' is tested with the current text plus the key appended at the end, and control keys such as
    ''' Backspace pass. Any exception is swallowed, so a sender that is not a TextBox simply leaves
    ''' the key accepted.
    ''' </summary>
    Public Sub numeric_text_box(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            Dim temp_txt As TextBox = DirectCast(sender, TextBox)
            If IsNumeric(e.KeyChar) And e.KeyChar <> "-" Then
                e.Handled() = Not IsNumeric(temp_txt.Text & e.KeyChar)
            ElseIf e.KeyChar = "." Then
                ' A dot is rejected when appending it would make the text non-numeric, unless the
                ' selection is exactly a dot.
                If temp_txt.SelectedText <> "." And Not IsNumeric(temp_txt.Text & e.KeyChar) Then
                    e.Handled = True
                End If
            ElseIf e.KeyChar = "-" Then
                ' A minus sign is allowed only at caret position 0, and only when the text does
                ' not already start with one.
                If temp_txt.SelectionStart <> 0 Or Left(temp_txt.Text, 1) = "-" Then
                    e.Handled = True
                End If
            ElseIf Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Checks each directly bound child of panell that is flagged in the form's alarm settings
    ''' file. Any value that is missing or not numeric gets a message line in a validator_result
    ''' dialog. Only direct children are visited, not controls nested in inner containers. The
    ''' result is true only when no flagged field failed.
    ''' </summary>
    Public Function validator(ByVal panell As Windows.Forms.Control, ByVal dt As DataTable, ByVal validator_form_name As String) As Boolean
        Dim vali As New validator_result
        Dim col_name As String
        Dim custome_bool As Boolean
        Dim val_res As Boolean
        Dim col_value As String
        ' Points the shared reader at the per-form settings file. The keys are read as section
        ' "<TableName>_alarm" and key "col_<BindingField>", and a missing key means the field is
        ' not required.
        ini_reader.Filename = major.pathh("\data\base\grid_layout\" & validator_form_name & "_alarm.stt")
        vali.ListBox1.Items.Clear()
        val_res = True
        For Each xx As Control In panell.Controls

            If xx.DataBindings.Count > 0 Then
                ' Only the first binding of each control is used to find its column, so dt must
                ' contain that column name.
                col_name = (xx.DataBindings(0).BindingMemberInfo.BindingField)
                col_value = xx.Text
                custome_bool = ini_reader.ReadBoolean(dt.TableName & "_alarm", "col_" & col_name, False)
                If custome_bool = True Then
                    If dt.Columns(col_name).DataType Is GetType(String) Then
                        If String.IsNullOrEmpty(col_value) Then
                            vali.ListBox1.Items.Add("مقدار " & dt.Columns(col_name).Caption & " وارد نشده است")
                            val_res = False
                            custome_bool = False
                        Else
                            custome_bool = True
                        End If
                    End If
                    ' Numeric columns need text that IsNumeric accepts. For example, an empty box
                    ' or "12a" adds a message, while "12" or "3.5" passes.
                    If dt.Columns(col_name).DataType Is GetType(Integer) Or dt.Columns(col_name).DataType Is GetType(Int32) Or dt.Columns(col_name).DataType Is GetType(Int32) Or dt.Columns(col_name).DataType Is GetType(Int64) Or dt.Columns(col_name).DataType Is GetType(Long) Or dt.Columns(col_name).DataType Is GetType(Double) Then
                        If Not IsNumeric(col_value) Then
                            vali.ListBox1.Items.Add("مقدار " & dt.Columns(col_name).Caption & " وارد نشده است")
                            val_res = False
                            custome_bool = False
                        Else
                            custome_bool = True
                        End If
                    End If
                End If
            End If

        Next

        ' The dialog is shown once, listing every failure, and only when at least one message was
        ' added.
        If vali.ListBox1.Items.Count > 0 Then
            vali.ShowDialog()
            custome_bool = False
        Else
            custome_bool = True
        End If
        ' The returned value ends up equal to val_res, so the assignments to custome_bool above do
        ' not affect the result.
        If val_res = False Then
            custome_bool = False
        Else
            custome_bool = True
        End If

        Return custome_bool
    End Function


    ''' <summary>
    ''' Uses the same alarm settings as validator to colour flagged TextBox, MaskedTextBox, ComboBox
    ''' and Label controls pale yellow. Unflagged editable boxes and combos are reset to white. The
    ''' type tests compare exact types, so subclasses of these controls are left as they are.
    ''' Read-only boxes keep their colour in both cases.
    ''' </summary>
    Public Sub alarm_star_adder(ByVal panell As Windows.Forms.Control, ByVal dt As DataTable, ByVal validator_form_name As String)
        Dim vali As New validator_result
        Dim col_name As String
        Dim custome_bool As Boolean
        Dim col_value As String
        ini_reader.Filename = major.pathh("\data\base\grid_layout\" & validator_form_name & "_alarm.stt")
        vali.ListBox1.Items.Clear()
        Dim val_res As Boolean = True

        For Each xx As Control In panell.Controls
            If xx.DataBindings.Count > 0 Then
                col_name = (xx.DataBindings(0).BindingMemberInfo.BindingField)
                col_value = xx.Text
                custome_bool = ini_reader.ReadBoolean(dt.TableName & "_alarm", "col_" & col_name, False)
                If custome_bool = True Then
                    If xx.GetType Is GetType(Windows.Forms.TextBox) Then
                        If DirectCast(xx, TextBox).ReadOnly = False Then
                            xx.BackColor = Drawing.Color.FromArgb(255, 255, 192)
                        End If

                    End If
                    If xx.GetType Is GetType(Windows.Forms.MaskedTextBox) Then
                        If DirectCast(xx, MaskedTextBox).ReadOnly = False Then
                            xx.BackColor = Drawing.Color.FromArgb(255, 255, 192)
                        End If

                    End If

                    If xx.GetType Is GetType(Windows.Forms.ComboBox) Then
                        xx.BackColor = Drawing.Color.FromArgb(255, 255, 192)
                    End If
                    If xx.GetType Is GetType(Windows.Forms.Label) Then
                        xx.BackColor = Drawing.Color.FromArgb(255, 255, 192)
                    End If

                Else
                    If xx.GetType Is GetType(Windows.Forms.TextBox) Then
                        If DirectCast(xx, TextBox).ReadOnly = False Then
                            xx.BackColor = Drawing.Color.White
                        End If

                    End If
                    If xx.GetType Is GetType(Windows.Forms.MaskedTextBox) Then
                        If DirectCast(xx, MaskedTextBox).ReadOnly = False Then
                            xx.BackColor = Drawing.Color.White
                        End If

                    End If
                    If xx.GetType Is GetType(Windows.Forms.ComboBox) Then
                        xx.BackColor = Drawing.Color.White
                    End If
                    If xx.GetType Is GetType(Windows.Forms.Label) Then
                    End If

                End If
            End If
        Next


    End Sub


    ''' <summary>
    ''' Writes one key to an INI-style settings file under the data\base folder, which is
    ''' forms_stt.mdf unless another file is named. It returns whatever ini_reader.Write reports.
    ''' </summary>
    Public Function form_stt_saver(ByVal section_name As String, ByVal stt_name As String, ByVal vall As String, Optional ByVal file_name As String = "forms_stt.mdf") As Boolean
        ini_reader.Filename = major.pathh("\data\base\" & file_name)
        Return ini_reader.Write(section_name, stt_name, vall)
    End Function

    ''' <summary>
    ''' Reads one key from the same settings file as form_stt_saver, passing default_val through to
    ''' ReadString.
    ''' </summary>
    Public Function form_stt_reader(ByVal section_name As String, ByVal stt_name As String, Optional ByVal default_val As String = "", Optional ByVal file_name As String = "forms_stt.mdf") As String
        ini_reader.Filename = major.pathh("\data\base\" & file_name)
        Return ini_reader.ReadString(section_name, stt_name, default_val)
    End Function
    ''' <summary>
    ''' Fills two parallel combos: combo1 shows captions and combo2 holds column names at the same
    ''' index, so a caption chosen by index maps to its real column name. Boolean columns and a
    ''' column captioned "dell" are skipped.
    ''' </summary>
    Public Sub search_combo_loader(ByVal dt As DataTable, ByVal combo1 As ComboBox, ByVal combo2 As ComboBox)
        combo1.Items.Clear()
        combo2.Items.Clear()
        For x As Integer = 0 To dt.Columns.Count - 1
            If dt.Columns(x).Caption = "dell" Then Continue For
            If Not dt.Columns(x).DataType Is GetType(System.Boolean) Then
                combo1.Items.Add(dt.Columns(x).Caption)
                combo2.Items.Add(dt.Columns(x).ColumnName)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Turns a value such as a DataTable.Compute result into a number, where DBNull or Nothing
    ''' gives 0. Val reads only the leading number and always uses "." as the decimal sign, so
    ''' "12.5kg" gives 12.5 and "abc" gives 0.
    ''' </summary>
    Public Function dt_compute_to_double(ByVal o As Object) As Double
        If Not (IsDBNull(o)) And Not (o Is Nothing) Then
            Return Val(o.ToString)
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same null handling as dt_compute_to_double, but it returns text, with an empty string for
    ''' DBNull or Nothing.
    ''' </summary>
    Public Function dt_compute_to_string(ByVal o As Object) As String
        If Not (IsDBNull(o)) And Not (o Is Nothing) Then
            Return CStr(o.ToString)
        Else
            Return ""

        End If
    End Function

    ''' <summary>
    ''' Replaces the rows of in_dt in place with a sorted and filtered copy, so anything already
    ''' bound to in_dt keeps its reference. For example, filter "qty &gt; 0" on 10 rows where 3
    ''' match leaves in_dt with those 3 rows.
    ''' </summary>
    Public Sub dt_datatable_merger(ByVal in_dt As DataTable, ByVal sortt As String, ByVal filterr As String)
        Dim DV As New DataView(in_dt)
        Dim table_name As String = in_dt.TableName
        Dim mtable_t As New DataTable

        DV.Sort = sortt
        DV.RowFilter = filterr
        mtable_t = DV.ToTable(table_name)
        in_dt.Clear()
        in_dt.Merge(mtable_t)
        ' AcceptChanges marks the merged rows as unchanged, so the reshaping is not seen as
        ' pending edits by a later GetChanges or log_writer.
        in_dt.AcceptChanges()
        DV = Nothing
        mtable_t = Nothing
    End Sub

    ''' <summary>
    ''' Returns a new sorted and filtered DataTable and leaves in_dt unchanged.
    ''' </summary>
    Public Function dt_dataview_to_datatable(ByVal in_dt As DataTable, ByVal sortt As String, ByVal filterr As String) As DataTable
        Dim DV As New DataView(in_dt)
        Dim mtable_t As New DataTable

        DV.Sort = sortt
        DV.RowFilter = filterr
        mtable_t = DV.ToTable()
        Return mtable_t

    End Function

    ''' <summary>
    ''' Setting -1 first makes the second assignment a real change, so SelectedIndexChanged fires
    ''' even when i equals the current index.
    ''' </summary>
    Public Sub combobox_reset(ByVal c As ComboBox, ByVal i As Integer)
        c.SelectedIndex = -1
        c.SelectedIndex = i
    End Sub

    Public Function persian_num_to_en(ByVal msg_txtt As String) As String
        Dim p As String
        p = msg_txtt
        ' Arabic-Indic and Persian digits are mapped. Every other character passes through unchanged.
        p = p.Replace("٠", 0).Replace("١", 1).Replace("٢", 2).Replace("٣", 3).Replace("٤", 4).Replace("٥", 5).Replace("٦", 6).Replace("٧", 7).Replace("٨", 8).Replace("٩", 9)
        p = p.Replace("۰", 0).Replace("۱", 1).Replace("۲", 2).Replace("۳", 3).Replace("۴", 4).Replace("۵", 5).Replace("۶", 6).Replace("۷", 7).Replace("۸", 8).Replace("۹", 9)
        Return p
    End Function


    ''' <summary>
    ''' Compares today's Persian-calendar year and month with the given ones. It returns true only
    ''' in year year_num, up to and including month month_num. Otherwise it shows a message box and
    ''' returns false, and the same happens on any exception.
    ''' </summary>
    Public Function ver_tester(ByVal month_num As Integer, ByVal year_num As Integer) As Boolean
        Try

            Dim pc = New PersianCalendar()

            Dim year_mm As Integer = pc.GetYear(Now.Date)
            Dim month_mm As Integer = pc.GetMonth(Now.Date)
            If year_mm = year_num And month_mm <= month_num Then
                Return True
            Else
                MsgBox("زمان استفاده رایگان شما از برنامه به پایان رسیده است", MsgBoxStyle.Information, "")
                Return False
            End If

        Catch ex As Exception
            MsgBox("زمان استفاده رایگان شما از برنامه به پایان رسیده است", MsgBoxStyle.Information, "")
            Return False
        End Try

    End Function
    Public Function rnd_generator(ByVal first_num As Integer, ByVal last_num As Integer) As Integer
        Dim gen_result As Integer
        Randomize()
        ' Rnd gives a value in [0,1), so the result covers first_num to last_num inclusive. For
        ' example, 1 and 6 with Rnd 0.99 gives Int(6*0.99+1) = 6. The two clamps keep the result
        ' in range.
        gen_result = Int((last_num - first_num + 1) * Rnd() + first_num)
        If gen_result > last_num Then gen_result = last_num
        If gen_result < first_num Then gen_result = first_num
        Return gen_result
    End Function


    ''' <summary>
    ''' Builds a one-row letter table from the recipient arguments and the company data read through
    ''' major, then loads the letter_repp.mrt template with it and shows the report. Progress is
    ''' shown at the start and hidden before the report appears. It is hidden again at the end so
    ''' that it also closes when an error occurs.
    ''' </summary>
    Public Sub print_letter_sub(ByVal girandeh As String, ByVal girandeh_add As String, ByVal girandeh_tell As String, ByVal descc As String)
        Dim dt_sub As New cyvoro.letterDataTable
        Dim rep_sub As New Stimulsoft.Report.StiReport
        Dim Picture1 As Stimulsoft.Report.Components.StiImage
        major.show_hide_progress(1)
        Try
            dt_sub.Clear()
            dt_sub.AddletterRow(1001, girandeh, major.company_faaliat_read(soft_title), major.company_add_read(soft_title), _
                                major.company_tabliqat_read(soft_title), major.company_fax_read(soft_title), _
                                major.manager_mobile_read(soft_title), major.company_tel_read(soft_title), major.company_manager_read(soft_title), _
                                major.company_name_read(soft_title), Format(Now, "HH:mm"), major.current_user_read("caltevex"), major.current_date_read("caltevex"), descc,
                                girandeh_add, girandeh_tell)


            dt_sub.AcceptChanges()
        Catch ex As Exception
            major.msg(ex.ToString)

        End Try
        Try
            rep_sub.RegData(dt_sub)

            rep_sub.Load(major.pathh("\data\rep\letter_repp.mrt"))

            Try
                ' Image setup has its own Try, so a missing component or picture file leaves the
                ' letter printable without the image.
                Picture1 = rep_sub.GetComponentByName("arm_img")
                Picture1.Image = Drawing.Image.FromFile(major.pathh("\data\pics\arm.jpg"))
                Picture1.ImageRotation = Stimulsoft.Report.Components.StiImageRotation.Rotate90CCW
            Catch ex As Exception

            End Try

            major.show_hide_progress(2)
            rep_sub.Show(True)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        major.show_hide_progress(2)
    End Sub


    ''' <summary>
    ''' Point (0, Height) is the button's bottom-left corner in client coordinates. Converting it to
    ''' screen coordinates opens the menu directly under the button.
    ''' </summary>
    Public Sub button_context_menu(ByVal butt As Button, ByVal cm As ContextMenuStrip)
        Dim buttxy As New Point(0, butt.Height)
        buttxy = butt.PointToScreen(buttxy)
        cm.Show(buttxy)
    End Sub
    ''' <summary>
    ''' Maps each character code below 128 up by 128 and each code above 128 down by 128. A
    ''' character with code exactly 128 takes the previous character's value, or fails on the first
    ''' character because b is still empty.
    ''' </summary>
    Public Function rgb(ByVal Text As String) As String
        Dim i As Integer
        Dim b As String = ""
        For i = 1 To Len(Text)
            If Asc(Mid$(Text, i, 1)) < 128 Then
                b = (Asc(Mid$(Text, i, 1)) + 128)
            ElseIf Asc(Mid$(Text, i, 1)) > 128 Then
                b = (Asc(Mid$(Text, i, 1)) - 128)
            End If
            Mid$(Text, i, 1) = Chr(CInt(b))
        Next
        Return Text
    End Function

    Public Function string_splitter(ByVal st As String) As String()
        Dim x As String = st
        Dim y() As String = New String(0) {}
        y(0) = "@"
        Dim z As String() = x.Split(y, StringSplitOptions.RemoveEmptyEntries)
        Return z
    End Function

    ''' <summary>
    ''' Registers soft_name.exe from the startup folder under the current user's Run key, so Windows
    ''' starts it at logon. Any registry exception goes to the caller, because true is returned only
    ''' after the write.
    ''' </summary>
    Public Function startup_add(ByVal soft_name As String) As Boolean
        Dim mreg As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run"

        My.Computer.Registry.SetValue(mreg, soft_name, Application.StartupPath & "\" & soft_name & ".exe")

        Return True

    End Function

    Public Function startup_remove(ByVal soft_name As String) As Boolean
        Dim mreg As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run"
        ' The value is set to an empty string rather than deleted, so the Run entry stays but
        ' points to nothing.
        My.Computer.Registry.SetValue(mreg, soft_name, "")
        Return True
    End Function

    Public Function date_from_string(ByVal date_txt As String) As String
        ' Turns the substitute characters back into Base64 characters and then decodes the result
        ' as UTF-8 text. If the input is not valid Base64, it returns "err_" followed by the
        ' exception message instead.
        Dim temp_date As String = date_txt.Replace("@", "/").Replace("!", "G").Replace("[", "T").Replace("]", "M").Replace("+", "S")
        Dim dahaddaa = ""
        Dim detected As Object
        Dim return_txt As String
        Try
            For x As Integer = 0 To 4
                detected = Convert.FromBase64String(temp_date)
                dahaddaa = Encoding.UTF8.GetString(detected)
            Next
        Catch ex As Exception
            return_txt = "err_" & ex.Message
            GoTo last
        End Try
        date_from_string = dahaddaa.ToString()
        Return date_from_string
last:
        Return return_txt

    End Function

    ''' <summary>
    ''' Writes one log_list row for each added, deleted or modified row pending in dta. The log call
    ''' must happen before dta.AcceptChanges, because GetChanges is empty afterwards. Any failure,
    ''' including an insert error, is swallowed and logging stops at that row.
    ''' </summary>
    Public Sub log_writer(ByVal dta As DataTable, ByVal num_col_name As String, ByVal num_col_name_persian As String, ByVal descc As String, ByVal form_text As String)

        Dim action_type As String
        Dim res_log As String
        Dim log_ad As New cyvoro4TableAdapters.log_listTableAdapter
        Dim temp_dt As New DataTable
        Dim change_txtt As String
        Dim current_col As String
        Dim current_val As String
        Try
            temp_dt.Clear()
            If dta.GetChanges IsNot Nothing Then
                temp_dt.Merge(dta.GetChanges)
            End If

            For x As Integer = 0 To temp_dt.Rows.Count - 1
                If Not temp_dt.Rows(x).RowState = DataRowState.Unchanged Then
                    Select Case temp_dt.Rows(x).RowState

                        Case DataRowState.Added
                            action_type = "افزودن"
                            res_log = major.dt_compute_to_string(temp_dt.Rows(x)(num_col_name, DataRowVersion.Current))

                        Case DataRowState.Deleted
                            action_type = "حذف"
                            ' Deleted rows only expose their Original version, so reading Current
                            ' here would throw.
                            res_log = major.dt_compute_to_string(temp_dt.Rows(x)(num_col_name, DataRowVersion.Original))

                        Case DataRowState.Modified
                            action_type = "اصلاح"
                            res_log = major.dt_compute_to_string(temp_dt.Rows(x)(num_col_name, DataRowVersion.Original))
                            ' For a modified row, each column whose original and current text
                            ' differ adds a note. For example, a price going from 100 to 120
                            ' appends " -  تغییر: 100 به: 120".
                            For z As Integer = 0 To temp_dt.Columns.Count - 1
                                current_col = major.dt_compute_to_string(temp_dt.Rows(x)(z, DataRowVersion.Original))
                                current_val = major.dt_compute_to_string(temp_dt.Rows(x)(z, DataRowVersion.Current))
                                If Not (current_col = current_val) Then
                                    res_log &= " -  تغییر: " & current_col & " به: " & current_val
                                End If
                            Next
                        Case DataRowState.Detached
                            action_type = "1جدید"
                            res_log = major.dt_compute_to_string(temp_dt.Rows(x)(num_col_name, DataRowVersion.Current))

                        Case Else
                            action_type = "نامشخص"
                            res_log = "_"

                    End Select

                    ' A non-empty descc replaces the generated key and change text for every
                    ' logged row.
                    If descc = "" Then
                        change_txtt = num_col_name_persian & ": " & res_log
                    Else
                        change_txtt = descc
                    End If
                    log_ad.Insert(major.current_date_read("caltevex"), action_type, dta.TableName, "فرم " & form_text & " : " & action_type & " - " & change_txtt, major.current_user_read("caltevex"), major.current_date_read("caltevex"), Format(Now, "HH:mm:ss"))
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Returns the saved backup extension from forms_stt.mdf, or ".zip" when none is stored. Both
    ''' branches keep the value that was read.
    ''' </summary>
    Public Function backup_extention_read() As String
        Dim go_backup_extention As String = major.form_stt_reader("main", "backup_extention", ".zip", "forms_stt.mdf")
        If go_backup_extention = ".zip" Then
            go_backup_extention = ".zip"
        Else
            go_backup_extention = go_backup_extention
        End If
        Return go_backup_extention
    End Function


    ''' <summary>
    ''' Nested class whose two functions each return an empty string.
    ''' </summary>
    Public Class test_main

        Function testtt() As String

            Return ""
        End Function

        Function testtt1() As String

            Return ""
        End Function

    End Class

End Class
