' Shared helper class for the program's Windows Forms screens. It reformats numbers typed into
' text boxes and reads and writes settings, both from a fixed-record .stt file beside the
' executable and from an INI-style info.mdf store. It also shows and closes the progress form, and
' drives the new/edit/cancel/delete flow over a BindingSource and DataTable. The editing helpers
' are meant to be used in pairs: newbutt or editbutt starts an edit and butt_show_hide with
' "new_edit" locks the surrounding controls, while cancelbutt or a save followed by "save_cancel"
' unlocks them. Most of these helpers first check tss.flp and, when it is False, return an empty
' string without acting. Adad spells a number out in words by splitting it into three-digit
' groups.
Partial Public Class master
#Region "dec"
    Public bb As Boolean
    ''' <summary>
    ''' Shared by ju and by the flp checks at the top of the editing and button-state helpers.
    ''' </summary>
    Public tss As New font_installer_ns.font_reader
    Public c_sel As Control
    Public l1 As New System.Windows.Forms.ListBox
    Private Declare Function SystemParametersInfo Lib "user32" Alias "SystemParametersInfoA" (ByVal uAction As Integer, ByVal uParam As Integer, ByVal lpvParam As String, ByVal fuWinIni As Integer) As Integer
    Private Const SPIF_UPDATEINIFILE = 1
    Dim ini_reader As New ini_reader.IniReader("")
    Dim dt_sms_sender As New cyvoro3
#End Region

    Public Function ju() As Boolean
        ' The result comes from tss.hle, and tss.hjkjaaqk is copied into this class afterwards, so
        ' it reflects the state left by that call.
        ju = tss.hle(sdfrte)
        hjkjaaqk = tss.hjkjaaqk
    End Function
    Public Function th_seper(ByVal t As TextBox, ByVal label_bind As Control, ByVal vahed As String) As String
        ' Strips the thousands separators and the unit text so that only digits reach Val. For
        ' example, with vahed "$", the text "$1,2345" becomes "12345", is formatted as "12,345"
        ' and is shown as "$12,345", while the label receives "12345".
        Dim a1 As String = t.Text.Replace(",", "")
        a1 = a1.Replace(vahed, "")
        ' Format with "#,#" gives an empty string for zero, so an empty or non-numeric box ends up
        ' showing only the unit text and leaves the label empty.
        t.Text = Format(Val(a1), "#,#")
        t.Text = vahed & t.Text
        ' Puts the caret at the end; otherwise rewriting Text while the user types would move it
        ' to the start.
        t.Select(t.Text.Length, 0)
        a1 = t.Text.Replace(",", "")
        a1 = a1.Replace(vahed, "")
        label_bind.Text = a1
        Return ""
    End Function

    Public Function sett_reader2_all(ByVal l As Integer, ByVal soft_titlee As String) As String
        Dim db_Path As String
        Dim sdfss As String = ""
        Dim rt As String = ""
        Dim db_reader_source As Integer
        Try
            ' FreeFile takes the next unused file number, so this reader and sett_writer2_all can
            ' each open the file without clashing over a fixed handle.
            db_reader_source = FreeFile()
            db_Path = Application.StartupPath & "\" & soft_titlee & ".stt"
            ' The file is opened in random access with 300-byte records; record numbers are l * 2,
            ' so each setting uses only an even-numbered record, for example l = 3 reads record 6.
            FileOpen(db_reader_source, db_Path, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 300)
            FileGet(db_reader_source, sdfss, l * 2, False)
        Catch ex As Exception
            MsgBox(" بروز خطا " & ex.ToString)
        End Try
        Dim gf(0) As Integer
        gf(0) = db_reader_source
        ' The file is closed after the Try as well, so the handle is released even when the open
        ' or read reported an error.
        FileClose(gf)
        Return sdfss
    End Function
    Public Function sett_writer2_all(ByVal l As Integer, ByVal va As String, ByVal soft_titlee As String) As String
        Dim db_Path As String
        Dim sdfss As String = ""
        Dim rt As String = ""
        Dim db_reader_source As Integer
        Try
            db_reader_source = FreeFile()
            db_Path = Application.StartupPath & "\" & soft_titlee & ".stt"
            FileOpen(db_reader_source, db_Path, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 300)
            ' A Nothing value is stored as an empty string so that the Length check below cannot
            ' throw.
            If va = Nothing Then
                va = ""
            End If
            ' Values of 200 characters or more, and indexes of zero or below, are skipped
            ' silently. Record 0 is not a valid random-access record, and the length limit keeps
            ' the value inside the 300-byte record.
            If va.Length < 200 Then
                If l > 0 Then
                    FilePut(db_reader_source, va, l * 2)
                End If
            End If
        Catch ex As Exception
            MsgBox(" بروز خطا " & ex.ToString)
        End Try
        Dim gf(0) As Integer
        gf(0) = db_reader_source
        FileClose(gf)
        Return sdfss
    End Function
    Public Function status_read(ByVal t_name As String, ByVal user_code As Integer, ByVal col_name As String, ByVal ch_box As CheckBox) As Boolean
        Dim v As Boolean
        Dim sdfss As String = "false"
        ' Settings are kept in an INI-style file under the application directory, with one section
        ' per table and user, for example "perm" and user 3 give section "perm3".
        Dim xyreader As New ini_reader.IniReader(major.pathh("\data\base\info.mdf"))
        sdfss = xyreader.ReadString(t_name & user_code.ToString, col_name, "false")
        ' Only the exact spellings "true" or "True" give True; "false", a missing key (the default
        ' "false") and any other text leave v at its default False.
        If sdfss = "false" Or sdfss = "False" Then
            v = False
        ElseIf sdfss = "true" Or sdfss = "True" Then
            v = True
        End If
        ch_box.Checked = v
        Return v

    End Function
    Public Function updater(ByVal t_name As String, ByVal col_name As String, ByVal col_value As String, ByVal user_num As Integer) As Integer
        Dim xyreader As New ini_reader.IniReader(major.pathh("\data\base\info.mdf"))
        ' Writes to the same section and key scheme that status_read uses, and reports success as
        ' 1 and failure as 0.
        If xyreader.Write(t_name & user_num.ToString, col_name, col_value) = True Then
            Return 1
        Else
            Return 0
        End If
    End Function
    Public Function show_hide_progress(ByVal stage As Integer) As String
        Dim pp As New progress
        Dim f As Integer = 0
        Dim klnm As Integer = 0
        Dim jkj As Integer = 0
        Try
            ' Stage 1 shows a new progress form and pumps messages so it paints before the
            ' caller's long task blocks the UI thread.
            If stage = 1 Then
                pp.Show()
                Application.DoEvents()
            End If
            ' Stage 2 counts the open progress forms first and then closes that many by name. Each
            ' Close removes one form from OpenForms, so looping over the live collection while
            ' closing would skip entries. Any other stage does nothing visible.
            If stage = 2 Then
                f = Application.OpenForms.Count
                jkj = 0
                For i As Integer = 0 To f - 1
                    If Application.OpenForms(i).Name = "progress" Then
                        jkj = jkj + 1
                    End If
                Next
                For v As Integer = 0 To jkj - 1
                    Application.OpenForms("progress").Close()
                Next

            End If
        Catch ex As Exception
        End Try
        Return Nothing
    End Function
    Public Function show_hide_progress(ByVal stage As Integer, ByVal txt As String) As String
        Dim pp As New progress
        Dim f As Integer = 0
        Dim klnm As Integer = 0
        Dim jkj As Integer = 0
        Try
            If stage = 1 Then
                ' Same as the one-argument overload, but the form's Label2 shows the given text
                ' before it is displayed.
                pp.Label2.Text = txt
                pp.Show()
                Application.DoEvents()

            End If
            If stage = 2 Then
                f = Application.OpenForms.Count
                jkj = 0
                For i As Integer = 0 To f - 1
                    If Application.OpenForms(i).Name = "progress" Then
                        jkj = jkj + 1
                    End If
                Next
                For v As Integer = 0 To jkj - 1
                    Application.OpenForms("progress").Close()
                Next

            End If
        Catch ex As Exception
        End Try
        Return Nothing
    End Function
    Public Sub show_hide_object_progress(ByVal stagee As Integer, ByVal obj As Control, ByVal msgg As String)
        Try
            Select Case stagee
                ' Stage 0 disables the control and stashes its caption in Tag, and any other stage
                ' restores the caption from Tag. Calling the restore branch first would set the
                ' text from whatever Tag already held.
                Case 0
                    obj.Enabled = False
                    obj.Tag = obj.Text
                    obj.Text = msgg
                    obj.Refresh()
                Case Else
                    obj.Enabled = True
                    obj.Text = obj.Tag
                    obj.Refresh()
            End Select
        Catch ex As Exception
        End Try

    End Sub

    Public Function rr() As Short
        Dim a1 As Integer
        Try
            ' Rnd is in [0, 1), so 4 * Rnd() + 1 lies in [1, 5) and Int gives 1, 2, 3 or 4.
            a1 = Int((4 * Rnd()) + 1)
        Catch ex As Exception
        End Try
        Return a1
    End Function
    Public Function newbutt(ByVal bs As BindingSource, ByVal dt As DataTable, ByVal tb As Control, ByVal max As Integer, ByVal min As Integer) As String
        Try
            If tss.flp = True Then
            Else
                Return ""
            End If
            ' Pending, unsaved changes in the table are discarded before a new row is started.
            dt.RejectChanges()
            ' The key shown for the new row is max + 1, for example 42 when max is 41; when the
            ' table has no rows yet (max = 0) the starting value min is used instead.
            If max = 0 Then
                tb.Tag = min
            Else : tb.Tag = max + 1
            End If

            bs.AllowNew = True
            ' The new row is made current, as AddNew does on Windows (Mono's leaves the position as it was).
            bs.Position = bs.IndexOf(bs.AddNew())
            ' The key is copied from Tag into the bound text box after AddNew, so the new row's
            ' field receives it rather than the row that was current before.
            tb.Text = tb.Tag

        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox("بروز خطا !لطفا مجدادا تلاش نمایید")
        End Try
        Return ""
    End Function

    Public Function editbutt(ByVal bs As BindingSource, ByVal dt As DataTable) As String
        Try
            ' Pending changes are discarded before editing starts, so a later save commits only
            ' this edit.
            dt.RejectChanges()
            bs.AllowNew = True
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox("بروز خطا !لطفا مجدادا تلاش نمایید")
        End Try
        Return ""
    End Function
    Public Function cancelbutt(ByVal bs As BindingSource, ByVal dt As DataTable) As String
        Try
            ' AllowNew is switched off first so the BindingSource stops offering a new row, then
            ' the table changes are reverted, and finally the current edit is cancelled.
            bs.AllowNew = False
            dt.RejectChanges()
            bs.CancelEdit()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox("بروز خطا !لطفا مجدادا تلاش نمایید")
        End Try


        Return ""
    End Function
    Public Function deletebutt(ByVal bs As BindingSource, ByVal dt As DataTable, ByVal del_butt As ToolStripButton) As String
        Try
            If tss.flp = True Then
            Else
                Return ""
            End If
            bs.AllowNew = True
            ' Removes the current row from the BindingSource; the row is not committed to the
            ' database here.
            bs.RemoveCurrent()
            ' Tag is set to "del" on the button, which callers can inspect to learn that a delete
            ' happened.
            del_butt.Tag = "del"

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox("بروز خطا !لطفا مجدادا تلاش نمایید")

        End Try
        Return ""
    End Function
    Public Function deletebutt_uni(ByVal bs As BindingSource, ByVal dt As DataTable, ByVal del_butt As Button) As String
        Try
            If tss.flp = True Then
            Else
                Return ""
            End If

        Catch ex As Exception

        End Try
        ' Same as deletebutt but for a plain Button. The flp check sits in its own Try, so a
        ' return from it still ends the function before the row is removed.
        Try


            bs.AllowNew = True
            bs.RemoveCurrent()
            del_butt.Tag = "del"


        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox("بروز خطا !لطفا مجدادا تلاش نمایید")

        End Try
        Return ""
    End Function
    Public Function user_info(ByVal user_name As Control, ByVal today_date As Control, ByVal current_time As Control, ByVal soft_name As String) As String
        user_name.Text = major.current_user_read("")
        today_date.Text = major.current_date_read("olampus")
        current_time.Text = Format(Now, "HH:mm:ss")
        Return Nothing
    End Function
    Public Function butt_show_hide(ByVal b1 As ToolStripButton, ByVal b11 As Boolean, ByVal b2 As ToolStripButton, ByVal b22 As Boolean, ByVal b3 As ToolStripButton, ByVal b33 As Boolean, ByVal b4 As ToolStripButton, ByVal b44 As Boolean, ByVal b5 As ToolStripButton, ByVal b55 As Boolean, ByVal gb As Control, ByVal g1 As Boolean, ByVal type As String) As String
        Try
            If tss.flp = True Then
            Else
                Return ""
            End If
        Catch ex As Exception

        End Try
        ' The Boolean beside each button says whether that button is touched at all. "new_edit"
        ' disables the first three buttons and enables the last two and the group box;
        ' "save_cancel" does the reverse. Because type.Equals is called on type, a Nothing type
        ' throws.
        If type.Equals("new_edit") = True Then
            If b11 = True Then b1.Enabled = False
            If b22 = True Then b2.Enabled = False
            If b33 = True Then b3.Enabled = False
            If b44 = True Then b4.Enabled = True
            If b55 = True Then b5.Enabled = True
            If g1 = True Then gb.Enabled = True

        End If
        If type.Equals("save_cancel") = True Then
            If b11 = True Then b1.Enabled = True
            If b22 = True Then b2.Enabled = True
            If b33 = True Then b3.Enabled = True
            If b44 = True Then b4.Enabled = False
            If b55 = True Then b5.Enabled = False
            If g1 = True Then gb.Enabled = False

        End If
        ' b3's Tag is cleared on every call that passes the flp check, even when type matches
        ' neither mode.
        b3.Tag = ""
        Return Nothing
    End Function
    Public Function butt_show_hide(ByVal b1 As ToolStripButton, ByVal b11 As Boolean, ByVal b2 As ToolStripButton, ByVal b22 As Boolean, ByVal b3 As ToolStripButton, ByVal b33 As Boolean, ByVal b4 As ToolStripButton, ByVal b44 As Boolean, ByVal b5 As ToolStripButton, ByVal b55 As Boolean, ByVal gb As Control, ByVal g1 As Boolean, ByVal type As String, ByVal bn As Control, ByVal dg As Control) As String
        Try
            If tss.flp = True Then
            Else
                Return ""
            End If
        Catch ex As Exception

        End Try
        If type.Equals("new_edit") = True Then
            If b11 = True Then b1.Enabled = False
            If b22 = True Then b2.Enabled = False
            If b33 = True Then b3.Enabled = False
            If b44 = True Then b4.Enabled = True
            If b55 = True Then b5.Enabled = True
            If g1 = True Then gb.Enabled = True
            ' In this overload the navigator and the grid are also locked during editing, so the
            ' user cannot move off the row being edited.
            bn.Enabled = False
            dg.Enabled = False
        End If

        If type.Equals("save_cancel") = True Then
            If b11 = True Then b1.Enabled = True
            If b22 = True Then b2.Enabled = True
            If b33 = True Then b3.Enabled = True
            If b44 = True Then b4.Enabled = False
            If b55 = True Then b5.Enabled = False
            If g1 = True Then gb.Enabled = False
            bn.Enabled = True
            dg.Enabled = True
            ' After saving or cancelling, focus goes back to the grid so the user can keep
            ' navigating with the keyboard.
            dg.Select()
            dg.Focus()
        End If
        b3.Tag = ""
        Return Nothing
    End Function
    Public Function butt_show_hide_uni(ByVal b1 As Button, ByVal b11 As Boolean, ByVal b2 As Button, ByVal b22 As Boolean, ByVal b3 As Button, ByVal b33 As Boolean, ByVal b4 As Button, ByVal b44 As Boolean, ByVal b5 As Button, ByVal b55 As Boolean, ByVal gb As Control, ByVal g1 As Boolean, ByVal type As String) As String
        Try
            If tss.flp = True Then
            Else
                Return ""
            End If

        Catch ex As Exception

        End Try

        If type.Equals("new_edit") = True Then
            If b11 = True Then b1.Enabled = False
            If b22 = True Then b2.Enabled = False
            If b33 = True Then b3.Enabled = False
            If b44 = True Then b4.Enabled = True
            If b55 = True Then b5.Enabled = True
            If g1 = True Then gb.Enabled = True
        End If
        If type.Equals("save_cancel") = True Then
            If b11 = True Then b1.Enabled = True
            If b22 = True Then b2.Enabled = True
            If b33 = True Then b3.Enabled = True
            If b44 = True Then b4.Enabled = False
            If b55 = True Then b5.Enabled = False
            If g1 = True Then gb.Enabled = False
        End If
        ' Button version of butt_show_hide, with the same pairing of modes.
        b3.Tag = ""
        Return Nothing
    End Function
    Public Function butt_show_hide_uni(ByVal b1 As Button, ByVal b11 As Boolean, ByVal b2 As Button, ByVal b22 As Boolean, ByVal b3 As Button, ByVal b33 As Boolean, ByVal b4 As Button, ByVal b44 As Boolean, ByVal b5 As Button, ByVal b55 As Boolean, ByVal gb As Control, ByVal g1 As Boolean, ByVal type As String, ByVal bn As Control, ByVal dg As Control) As String
        Try
            If tss.flp = True Then
            Else
                Return ""
            End If

        Catch ex As Exception

        End Try

        If type.Equals("new_edit") = True Then
            If b11 = True Then b1.Enabled = False
            If b22 = True Then b2.Enabled = False
            If b33 = True Then b3.Enabled = False
            If b44 = True Then b4.Enabled = True
            If b55 = True Then b5.Enabled = True
            If g1 = True Then gb.Enabled = True
            ' Also locks the navigator and grid during editing, like the ToolStripButton overload,
            ' but it does not move focus back to the grid on "save_cancel".
            bn.Enabled = False
            dg.Enabled = False
        End If
        If type.Equals("save_cancel") = True Then
            If b11 = True Then b1.Enabled = True
            If b22 = True Then b2.Enabled = True
            If b33 = True Then b3.Enabled = True
            If b44 = True Then b4.Enabled = False
            If b55 = True Then b5.Enabled = False
            If g1 = True Then gb.Enabled = False
            bn.Enabled = True
            dg.Enabled = True
        End If
        b3.Tag = ""
        Return Nothing
    End Function


#Region "error handler"
    Public Function pathh(ByVal a As String) As String
        ' The argument is appended as-is, so it must start with a path separator, as in
        ' "\data\base\info.mdf".
        Return My.Application.Info.DirectoryPath & a
    End Function
    Public Function msg(ByVal err As String) As String
        MsgBox("بروز خطا!لطفا مجدادا تلاش کنید", MsgBoxStyle.Critical, "اخطار")
        MsgBox(err, MsgBoxStyle.Critical, "اخطار")
        Return ""
    End Function

    Public Function err_msg(ByVal ex As Exception) As String


        ' GetType Is compares exact types, so subclasses such as ArgumentNullException do not
        ' match and fall through to the generic branch.
        If ex.GetType Is GetType(System.IndexOutOfRangeException) Then
            MsgBox("کاربر گرامی : در محدوده مورد نظر اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Critical, "اخطار")
            Return Nothing
        ElseIf ex.GetType Is GetType(System.ArgumentException) Then
            MsgBox("کاربر گرامی :تعداد حرف ها و یا اعداد وارد شده در یکی از خانه ها بیشتر از محدوده مجاز میباشد", MsgBoxStyle.Critical, "اخطار")
            Return Nothing
        End If
        ' Only exceptions of other types close the progress form; the two handled types return
        ' before this line, so any progress form stays open.
        major.show_hide_progress(2)

        Return Nothing
    End Function

#End Region

    Public Function lang_changer(ByVal soft_name As String) As String


        Dim a1 As String
        Dim lang As InputLanguage
        Try
            a1 = input_language_read(soft_name)
            Dim ils As InputLanguageCollection = InputLanguage.InstalledInputLanguages
            For Each lang In ils
                ' The layout whose LayoutName exactly equals the saved name becomes the current
                ' input language; if none matches, the current language is left unchanged.
                If lang.LayoutName.Equals(a1) Then
                    Application.CurrentInputLanguage = lang
                End If
            Next

            FileClose(1)
        Catch ex As Exception

        End Try

        Return ""

    End Function
    Public Function lang_reader(ByVal c1 As ComboBox, ByVal soft_name As String) As String
        Dim lang As InputLanguage
        Dim index As Integer
        Dim kt As String
        Dim ils As InputLanguageCollection = InputLanguage.InstalledInputLanguages
        For Each lang In ils
            ' Items are appended without clearing the list, so calling this twice on the same
            ' ComboBox lists each layout twice.
            c1.Items.Add(lang.LayoutName)
        Next

        kt = input_language_read(soft_name)
        ' FindString does a case-insensitive prefix match and returns -1 when nothing matches,
        ' which leaves the ComboBox with no selection.
        index = c1.FindString(kt)
        c1.SelectedIndex = index
        Return ""
    End Function
    Public Function briderex_killer(ByVal f As String) As String
        Dim proc() As Process = Process.GetProcesses
        Try

            For Each p As Process In proc
                ' Every process whose main window title equals f is asked to close its main
                ' window; CloseMainWindow only sends a close request, so the process may refuse or
                ' stay running.
                If p.MainWindowTitle = f Then
                    p.CloseMainWindow()
                End If

            Next

        Catch ex As Exception
            MsgBox("کاربر گرامی : بعلت نقص در ویندوز شما قادر به اجرای برنامه نیستم.لطفا مجدادا تلاش نمایید")
            MsgBox(ex.Message)
        End Try

        Return ""

    End Function

#Region "Num to Str"
    Public Function Adad(ByVal Number As Double) As String
        ' Zero is handled first because the group loop below emits nothing when all groups are
        ' zero.
        If Number = 0 Then
            Adad = "صفر"
            Exit Function
        End If
        Dim i As Byte
        ' The sign is dropped, so a negative number is spelled the same as its absolute value.
        If Number < 0 Then
            Number = Number * -1
        Else
            Number = Number
        End If
        Dim go As Boolean
        Dim xh(0 To 5) As Double
        Dim Lennn As String = Trim(Str(Number))
        Dim L As Byte
        L = Len(Lennn)
        ' Numbers longer than 15 characters (five groups of three digits) get a fixed "too large"
        ' text instead of words.
        If L > 15 Then
            Adad = "بسيار بزرگ"
            Exit Function
        End If
        ' Left-padding to 15 characters lines every group up on fixed offsets, so group k always
        ' starts at position 3 * (k - 1) + 1.
        For i = 1 To 15 - L
            Lennn = "0" & Lennn
        Next
        ' Fills xh from the lowest group upward. For 1234567 (7 digits), the padded string is
        ' "000000001234567" and Int(7 / 3 + 0.99) = 3, so xh(5) = 567, xh(4) = 234 and xh(3) = 1,
        ' while xh(1) and xh(2) stay 0.
        For i = 1 To Int(L / 3 + 0.99)
            xh(5 - i + 1) = Val(Mid(Lennn, 3 * (5 - i) + 1, 3))
        Next
        go = False
        Lennn = ""
        ' Groups are emitted from highest (index 1) to lowest, each followed by its scale word. go
        ' adds the joining " و " only after something has already been written, so zero groups are
        ' skipped without leaving stray joiners.
        For i = 1 To 5
            If xh(i) Then
                Select Case i
                    Case Is = 1 : Lennn = Lennn & Three(xh(i)) & " تريليون" : go = True
                    Case Is = 2 : Lennn = Lennn & IIf(go, " و ", "") & Three(xh(i)) & " ميليارد" : go = True
                    Case Is = 3 : Lennn = Lennn & IIf(go, " و ", "") & Three(xh(i)) & " ميليون" : go = True
                    Case Is = 4 : Lennn = Lennn & IIf(go, " و ", "") & Three(xh(i)) & " هزار" : go = True
                    Case Is = 5 : Lennn = Lennn & IIf(go, " و ", "") & Three(xh(i))
                End Select
            End If
        Next
        Adad = Lennn
    End Function
#End Region

    ''' <summary>
    ''' The text is UTF-8 encoded and turned into Base64. Because each pass starts again from
    ''' date_txt, the five passes give the same result as one.
    ''' </summary>
    Public Function date_to_string(ByVal date_txt As String)
        Dim q1 As Object
        Dim thi As String
        Dim jkdfsss As String = ""
        For i As Integer = 0 To 4
            q1 = System.Text.Encoding.UTF8.GetBytes(date_txt)
            jkdfsss = System.Convert.ToBase64String(q1)
        Next
        thi = Now.ToString
        ' Characters are then substituted, for example "/" becomes "@" and "G" becomes "!", so the
        ' output differs from plain Base64.
        jkdfsss = jkdfsss.Replace("/", "@").Replace("G", "!").Replace("T", "[").Replace("M", "]").Replace("S", "+")
        Return jkdfsss
    End Function
End Class
