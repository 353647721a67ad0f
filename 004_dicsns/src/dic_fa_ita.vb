''' <summary>
''' A two-tab dictionary form that searches a word table as the user types and lets them speak
''' entries or save them to a study list. Searches fill DataSet1.dic_ita2far, either by prefix or by
''' substring. Saving copies a word box and a meaning box into the S0 table under a number one above
''' the current maximum. When the insert succeeds, it also adds the word, the meaning and that
''' number to DataGridViewX3. The delete columns of DataGridViewX3 and DataGridViewX4 read the
''' number back to remove the entry from both the table and the grid. Speech, the progress display,
''' the user, the date and the settings all come from master.
''' </summary>
Public Class dic_fa_ita


    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' در این قسمت لغاتی که با حروف وارد شده شروع می شوند نمایش داده می شوند
        Try
            If CheckBox1.Checked = True Then
                ' With CheckBox1 checked, the typed text is wrapped in the SQL wildcard on both
                ' sides, so "ab" becomes "%ab%" and can match anywhere in the searched column.
                ' Unchecked, it becomes "ab%" and matches only a prefix. An empty box gives "%",
                ' which matches every row. A failed fill is swallowed, so the grid keeps its
                ' earlier results.
                Dic_ita2farTableAdapter.FillByita(Me.DataSet1.dic_ita2far, "%" & TextBox1.Text & "%")
            Else
                Dic_ita2farTableAdapter.FillByita(Me.DataSet1.dic_ita2far, TextBox1.Text & "%")
            End If

        Catch ex As Exception

        End Try
    End Sub


    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        ' در این قسمت لغاتی که با حروف وارد شده شروع می شوند نمایش داده می شوند
        Try
            If CheckBox2.Checked = True Then
                ' Same search as TextBox1, but through FillByfa with CheckBox2. Both searches fill
                ' the same dic_ita2far table, so whichever box changed last decides what is shown.
                Dic_ita2farTableAdapter.FillByfa(Me.DataSet1.dic_ita2far, "%" & TextBox4.Text & "%")
            Else
                Dic_ita2farTableAdapter.FillByfa(Me.DataSet1.dic_ita2far, TextBox4.Text & "%")
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' قسمت مربوط به تغییر زبان کیبورد

        Try
            ' برای پاک کردن نتایج جستجوی قبلی
            Me.DataSet1.dic_ita2far.Clear()
        Catch ex As Exception

        End Try

        ' This sits in its own Try so that a failed Clear above cannot skip the switch. Tab 0 and
        ' tab 1 each pass their own fixed code to master.lang_changer_selectable. Any other tab
        ' index passes nothing.
        Try
            If TabControl1.SelectedIndex = 0 Then
                master.lang_changer_selectable("67699721")
            End If
            If TabControl1.SelectedIndex = 1 Then
                master.lang_changer_selectable("69796905")

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub dic_fa_ita_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Escape closes the form and F9 stops speech on either tab. F2 saves, F6 speaks the word
        ' and F7 speaks the meaning, each routed to the handler of the currently selected tab. On
        ' any other tab index these three keys do nothing.
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F2
                Select Case TabControl1.SelectedIndex
                    Case 0
                        f21NetButton1_Click(sender, e)
                    Case 1
                        f22NetButton2_Click(sender, e)
                End Select
            Case Keys.F6
                Select Case TabControl1.SelectedIndex
                    Case 0
                        f61ButtonItem12_Click(sender, e)
                    Case 1
                        f62ButtonItem8_Click(sender, e)
                End Select
            Case Keys.F7
                Select Case TabControl1.SelectedIndex
                    Case 0
                        f71ButtonItem2_Click(sender, e)
                    Case 1
                        f72ButtonItem5_Click(sender, e)
                End Select
            Case Keys.F9
                master.tts.StopTTS()
        End Select
    End Sub

    Private Sub dic_fa_ita_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Sets the button library's license properties when the form loads. An exception here is
        ' swallowed so that licensing cannot stop the form from opening.
        Try
            Softgroup.NetButton.License.LicenseKey = "YOUR_NETBUTTON_LICENSE_KEY"
            Softgroup.NetButton.License.LicenseName = "samplelicensee"
            Softgroup.NetButton.License.LicenseUser = "manager@samplelicensee.example"

        Catch ex As Exception

        End Try

    End Sub

    Private Sub new_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_butt.Click
        ' Toggles between two heights. Any height above 600 (for example 608) shrinks to 455, and
        ' exactly 455 grows back to 608. Any other height, such as 500, is left unchanged, so the
        ' button has no effect until the form is at one of these sizes.
        Select Case Me.Size.Height
            Case Is > 600
                Me.Size = New System.Drawing.Size(Me.Width, 455)
            Case 455
                Me.Size = New System.Drawing.Size(Me.Width, 608)
        End Select
    End Sub

    ''' <summary>
    ''' Clicking a cell in column 2 of DataGridViewX2 saves an entry. This follows the same steps as
    ''' f21NetButton1_Click, except the word comes from word_arabi rather than TextBox5.
    ''' </summary>
    Private Sub DataGridViewX2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX2.CellContentClick
        Dim Colindex As Integer = e.ColumnIndex
        Dim Rowindex As Integer = e.RowIndex
        Dim tmp1 As String = ""
        Dim tmp2 As String = ""
        Dim tmp_txt As Integer
        ' Progress is shown with 1 and hidden with 2. Because errors are caught and reported by
        ' MsgBox inside the Try, the hide call at the end still runs after a failure.
        master.show_hide_progress(1)
        Try
        If Colindex = 2 Then
            ' The new row number is one above the table's maximum. An empty table returns no
            ' value, which becomes 0, so the first entry gets 1; a maximum of 41 gives 42.
            Dim i As Integer = Me.S0TableAdapter.max_num().GetValueOrDefault() + 1
            If Colindex > -1 And Rowindex > -1 Then
                tmp1 = word_arabi.Text
                tmp2 = TextBox2.Text
                Dim counter_num_add As Integer
                ' These hidden RichTextBox controls exist only to turn the plain word and meaning
                ' into RTF for the two Rtf columns of the insert.
                Dim word_rich As New RichTextBox
                Dim mean_rich As New RichTextBox

                word_rich.Text = tmp1
                mean_rich.Text = tmp2


                ' Arguments in order: number, word, an empty field, meaning, current date, time as
                ' HH:mm, seven empty fields, user name, user code, date again, time as HH:mm:ss,
                ' setting 8 as text, setting 7 converted by Val, the fixed status text, 0, the
                ' word RTF, the meaning RTF, and a final empty field.
                counter_num_add = Me.S0TableAdapter.Insert(i, tmp1, "" _
                                                           , tmp2 _
                                                           , master.current_date_read _
                                                           , Format(Now(), "HH:mm") _
                                                           , "", "", "", "", "", "", "" _
                                                           , master.current_user_read _
                                                           , master.current_user_code_read _
                                                           , master.current_date_read _
                                                          , Format(Now(), "HH:mm:ss") _
                                                           , master.sett_reader2(8) _
                                                          , Val(master.sett_reader2(7)) _
                                                          , "آماده حفظ", 0 _
                                                          , word_rich.Rtf _
                                                          , mean_rich.Rtf _
                                                          , "")
                ' Both controls are disposed as soon as their Rtf text has been passed to the
                ' insert.
                word_rich.Dispose()
                mean_rich.Dispose()

                ' Insert returns the number of rows affected, so the grid row is added only when
                ' the table actually received the entry.
                If counter_num_add > 0 Then
                    Me.DataGridViewX3.Rows.Add()
                    tmp_txt = i
                    ' i is reused as the index of the new grid row. The stored number was saved in
                    ' tmp_txt first so that it can go into cell 2, where the delete handler reads
                    ' it.
                    i = Me.DataGridViewX3.Rows.Count - 1
                    Me.DataGridViewX3.Rows(i).Cells(0).Value = tmp1
                    Me.DataGridViewX3.Rows(i).Cells(1).Value = tmp2
                    Me.DataGridViewX3.Rows(i).Cells(2).Value = tmp_txt
                End If
            End If
        End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        master.show_hide_progress(2)
    End Sub


    Private Sub DataGridViewX1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellContentClick

    End Sub

    ''' <summary>
    ''' Clicking a cell in column 3 of DataGridViewX3 deletes that entry. The number in cell 2
    ''' identifies the S0 row to remove.
    ''' </summary>
    Private Sub DataGridViewX3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX3.CellContentClick
        Dim tmp_num As Integer
        Dim tmp_ro_index As Integer
        Dim tmp_col_index As Integer
        master.show_hide_progress(1)
        Try
            tmp_col_index = e.ColumnIndex
            tmp_ro_index = e.RowIndex
            If tmp_col_index = 3 Then
                If tmp_ro_index > -1 Then  ' -1 mane click rooye rah rahe
                    ' Val turns the cell value into a number. Text that is not numeric, or an
                    ' empty cell, becomes 0.
                    tmp_num = Val(Me.DataGridViewX3.Rows(tmp_ro_index).Cells(2).Value)
                    ' The grid row is removed only when the delete affected at least one table
                    ' row, so a failed delete leaves the grid unchanged.
                    If Me.S0TableAdapter.DeleteQuery(tmp_num) > 0 Then
                        Me.DataGridViewX3.Rows.RemoveAt(tmp_ro_index)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        master.show_hide_progress(2)
    End Sub

    Private Sub f21NetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton1.Click
        Dim tab_index As Integer = 2

        Dim Rowindex As Integer = -1
        Try
            ' When DataGridViewX2 has no current row, CurrentRow is Nothing and the exception sets
            ' Rowindex to -1. In that case nothing is saved.
            Rowindex = Me.DataGridViewX2.CurrentRow.Index
        Catch ex As Exception
            Rowindex = -1
        End Try

        Dim tmp1 As String = ""
        Dim tmp2 As String = ""
        Dim tmp_txt As Integer
        master.show_hide_progress(1)
        Try
            If tab_index = 2 Then
                Dim i As Integer = Me.S0TableAdapter.max_num().GetValueOrDefault() + 1
                ' tab_index is fixed at 2, so a current row in DataGridViewX2 is the only real
                ' condition for saving TextBox5 and TextBox2.
                If tab_index > -1 And Rowindex > -1 Then
                    tmp1 = TextBox5.Text
                    tmp2 = TextBox2.Text
                    Dim counter_num_add As Integer
                    Dim word_rich As New RichTextBox
                    Dim mean_rich As New RichTextBox

                    word_rich.Text = tmp1
                    mean_rich.Text = tmp2

                    counter_num_add = Me.S0TableAdapter.Insert(i, tmp1, "" _
                                                               , tmp2 _
                                                           , master.current_date_read _
                                                           , Format(Now(), "HH:mm") _
                                                               , "", "", "", "", "", "", "" _
                                                               , master.current_user_read _
                                                               , master.current_user_code_read _
                                                               , master.current_date_read _
                                                          , Format(Now(), "HH:mm:ss") _
                                                               , master.sett_reader2(8) _
                                                          , Val(master.sett_reader2(7)) _
                                                          , "آماده حفظ", 0 _
                                                          , word_rich.Rtf _
                                                          , mean_rich.Rtf _
                                                          , "")
                    word_rich.Dispose()
                    mean_rich.Dispose()

                    If counter_num_add > 0 Then
                        Me.DataGridViewX3.Rows.Add()
                        tmp_txt = i
                        i = Me.DataGridViewX3.Rows.Count - 1
                        Me.DataGridViewX3.Rows(i).Cells(0).Value = tmp1
                        Me.DataGridViewX3.Rows(i).Cells(1).Value = tmp2
                        Me.DataGridViewX3.Rows(i).Cells(2).Value = tmp_txt
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        master.show_hide_progress(2)
    End Sub

    Private Sub f61ButtonItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem12.Click
        ' Speaks the word box of tab 0 through master.tts, using the voice settings that
        ' master.voice_sett_reader applies. F6 on tab 0 also lands here.
        master.voice_sett_reader(master.tts, TextBox5.Text)
    End Sub

    Private Sub f71ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        ' Speaks the meaning box of tab 0. F7 on tab 0 also lands here.
        master.voice_sett_reader(master.tts, TextBox2.Text)
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        ' Stops any speech in progress, the same action as F9.
        master.tts.StopTTS()
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        master.tts.StopTTS()
    End Sub

    Private Sub ButtonItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem13.Click
        ' Opens the speech settings as a modal dialog, so this form waits until it closes. Several
        ' buttons on both tabs open the same dialog.
        Dim frm = New speech_setting
        frm.ShowDialog()
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Dim frm = New speech_setting
        frm.ShowDialog()
    End Sub

    Private Sub f22NetButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton2.Click
        Dim tab_index As Integer = 2

        Dim Rowindex As Integer = -1
        Try
            ' For tab 1, the condition is a current row in DataGridViewX1 rather than
            ' DataGridViewX2. A missing row again gives -1 and nothing is saved.
            Rowindex = Me.DataGridViewX1.CurrentRow.Index
        Catch ex As Exception
            Rowindex = -1
        End Try

        Dim tmp1 As String = ""
        Dim tmp2 As String = ""
        Dim tmp_txt As Integer
        master.show_hide_progress(1)
        Try
            If tab_index = 2 Then
                Dim i As Integer = Me.S0TableAdapter.max_num().GetValueOrDefault() + 1
                If tab_index > -1 And Rowindex > -1 Then
                    ' Tab 1 takes its word from TextBox6 and its meaning from TextBox3. The new
                    ' entry is still added to DataGridViewX3, the same list that tab 0 uses.
                    tmp1 = TextBox6.Text
                    tmp2 = TextBox3.Text
                    Dim counter_num_add As Integer
                    Dim word_rich As New RichTextBox
                    Dim mean_rich As New RichTextBox

                    word_rich.Text = tmp1
                    mean_rich.Text = tmp2

                    counter_num_add = Me.S0TableAdapter.Insert(i _
                                                               , tmp1 _
                                                               , "" _
                                                               , tmp2 _
                                                               , master.current_date_read _
                                                               , Format(Now(), "HH:mm") _
                                                               , "", "", "", "" _
                                                               , "", "", "" _
                                                               , master.current_user_read _
                                                               , master.current_user_code_read _
                                                               , master.current_date_read _
                                                               , Format(Now(), "HH:mm:ss") _
                                                               , master.sett_reader2(8) _
                                                               , Val(master.sett_reader2(7)) _
                                                               , "آماده حفظ" _
                                                               , 0 _
                                                               , word_rich.Rtf _
                                                               , mean_rich.Rtf _
                                                               , "")
                    word_rich.Dispose()
                    mean_rich.Dispose()
                    If counter_num_add > 0 Then
                        Me.DataGridViewX3.Rows.Add()
                        tmp_txt = i
                        i = Me.DataGridViewX3.Rows.Count - 1
                        Me.DataGridViewX3.Rows(i).Cells(0).Value = tmp1
                        Me.DataGridViewX3.Rows(i).Cells(1).Value = tmp2
                        Me.DataGridViewX3.Rows(i).Cells(2).Value = tmp_txt
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        master.show_hide_progress(2)
    End Sub

    Private Sub f62ButtonItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem8.Click
        ' Speaks the word box of tab 1. F6 on tab 1 also lands here.
        master.voice_sett_reader(master.tts, TextBox6.Text)
    End Sub

    Private Sub f72ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        ' Speaks the meaning box of tab 1. F7 on tab 1 also lands here.
        master.voice_sett_reader(master.tts, TextBox3.Text)
    End Sub

    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        master.tts.StopTTS()
    End Sub

    Private Sub ButtonItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem6.Click
        master.tts.StopTTS()
    End Sub

    Private Sub ButtonItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem10.Click
        Dim frm = New speech_setting
        frm.ShowDialog()
    End Sub

    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        Dim frm = New speech_setting
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Does the same as the DataGridViewX3 delete, but for DataGridViewX4. It reads the number from
    ''' cell 2 of the clicked row and removes that row only if the table delete affected a row.
    ''' </summary>
    Private Sub DataGridViewX4_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX4.CellContentClick
        Dim tmp_num As Integer
        Dim tmp_ro_index As Integer
        Dim tmp_col_index As Integer
        master.show_hide_progress(1)
        Try
            tmp_col_index = e.ColumnIndex
            tmp_ro_index = e.RowIndex
            If tmp_col_index = 3 Then
                If tmp_ro_index > -1 Then  ' -1 mane click rooye rah rahe
                    tmp_num = Val(Me.DataGridViewX4.Rows(tmp_ro_index).Cells(2).Value)
                    If Me.S0TableAdapter.DeleteQuery(tmp_num) > 0 Then
                        Me.DataGridViewX4.Rows.RemoveAt(tmp_ro_index)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        master.show_hide_progress(2)
    End Sub

    Private Sub TabControl2_SelectedTabChanged(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles TabControl2.SelectedTabChanged
        ' Reloads Dics_ds.s0 with the rows whose status code is 0, and only while the first page
        ' of TabControl1 is selected. On any other page, s0 keeps what it last held. This dataset
        ' is separate from the DataSet1 used by the searches.
        If TabControl1.SelectedIndex = 0 Then
            S0TableAdapter.FillBy_status_code(Dics_ds.s0, 0)

        End If


    End Sub

    Private Sub TabControl2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.Click


    End Sub
End Class
