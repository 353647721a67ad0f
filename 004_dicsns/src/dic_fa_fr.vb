''' <summary>
''' Looks up dictionary entries as the user types and lets the user save a word pair into the S0
''' table, so the form is driven entirely by control events. Typing in TextBox1 or TextBox4 refills
''' DataSet1.dic_fre2far through FillByfre or FillByfa with a pattern ending in %, and switching
''' TabControl1 clears that table before calling master.lang_changer_selectable. Each save handler
''' takes the next number from max_num, inserts one S0 row and mirrors it in DataGridViewX3, whose
''' delete column removes it again by that number. Function keys reach the same handlers as the
''' buttons, chosen by the active tab, and all speech goes through the shared tts object.
''' </summary>
Public Class dic_fa_fr

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' When CheckBox1 is ticked the text may match anywhere in the entry, otherwise only at
            ' its start; typing "ab" builds "%ab%" in the first case and "ab%" in the second.
            ' Every keystroke refills the table, and any failure is swallowed, so the grid keeps
            ' its last contents.
            If CheckBox1.Checked = True Then
                Me.Dic_fre2farTableAdapter.FillByfre(Me.DataSet1.dic_fre2far, "%" & TextBox1.Text & "%")
            Else
                Me.Dic_fre2farTableAdapter.FillByfre(Me.DataSet1.dic_fre2far, TextBox1.Text & "%")
            End If

        Catch ex As Exception

        End Try

    End Sub
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Try
            ' Same as the TextBox1 handler, but it queries through FillByfa, and CheckBox2 chooses
            ' between matching anywhere and matching at the start.
            If CheckBox2.Checked = True Then
                Me.Dic_fre2farTableAdapter.FillByfa(Me.DataSet1.dic_fre2far, "%" & TextBox4.Text & "%")
            Else
                Me.Dic_fre2farTableAdapter.FillByfa(Me.DataSet1.dic_fre2far, TextBox4.Text & "%")
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            ' Clearing first means rows found on one tab never show on the other; because this has
            ' its own Try, a failure here does not stop the language switch below.
            Me.DataSet1.dic_fre2far.Clear()
        Catch ex As Exception

        End Try
        Try
            ' Tab 0 and tab 1 each pass their own fixed code to master.lang_changer_selectable; on
            ' any other tab it is not called.
            If TabControl1.SelectedIndex = 0 Then
                master.lang_changer_selectable("67699721")
            End If
            If TabControl1.SelectedIndex = 1 Then
                master.lang_changer_selectable("69796905")
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dic_fa_fr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown


        ' Escape closes the form. F2, F6 and F7 save, speak the first box or speak the second box,
        ' calling the tab 0 or tab 1 version, and do nothing on other tabs. F9 stops speech on
        ' every tab.
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F2
                Select Case Me.TabControl1.SelectedIndex
                    Case 0
                        Call f21NetButton1_Click(sender, e)
                    Case 1
                        Call f22NetButton2_Click(sender, e)
                End Select

            Case Keys.F6
                Select Case Me.TabControl1.SelectedIndex
                    Case 0
                        Call f61ButtonItem12_Click(sender, e)
                    Case 1
                        Call f62ButtonItem8_Click(sender, e)
                End Select

            Case Keys.F7
                Select Case Me.TabControl1.SelectedIndex
                    Case 0
                        Call f71ButtonItem2_Click(sender, e)
                    Case 1
                        Call f72ButtonItem5_Click(sender, e)
                End Select

            Case Keys.F9
                tts.StopTTS()

        End Select
    End Sub

    Private Sub dic_fa_fr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Sets the NetButton licence properties when the form loads; any exception is ignored
            ' so the form still opens.
            Softgroup.NetButton.License.LicenseKey = "YOUR-NETBUTTON-LICENSE-KEY"
            Softgroup.NetButton.License.LicenseName = "Example Licensee"
            Softgroup.NetButton.License.LicenseUser = "licensee@licensee.example"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub new_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_butt.Click
        ' Toggles the height: anything over 600 shrinks to 455, exactly 455 grows to 608, and any
        ' other height (say 500) is left alone, so the button only works once the height is one of
        ' those values.
        Select Case Me.Size.Height
            Case Is > 600
                Me.Size = New Size(Me.Width, 455)
            Case 455
                Me.Size = New Size(Me.Width, 608)
        End Select
    End Sub

    Private Sub DataGridViewX2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX2.CellContentClick
        Dim x As Integer
        Dim y As Integer
        x = e.ColumnIndex
        y = e.RowIndex

        Dim word_A As String = ""
        Dim word_P As String = ""
        master.show_hide_progress(1)
        Try
        ' Only a click in column 2 saves. The pair comes from word_arabi and TextBox2, not from
        ' the clicked row, and the row index only has to be non-negative.
        If x = 2 Then
            ' The new number is one more than max_num, or 1 when max_num returns nothing; with 41
            ' as the current maximum the row gets 42.
            Dim num As Integer = S0TableAdapter.max_num().GetValueOrDefault() + 1
            If (x > -1) And (y > -1) Then
                word_A = word_arabi.Text
                word_P = TextBox2.Text

                ' These temporary RichTextBoxes exist only to turn the plain words into RTF for
                ' the two RTF arguments of the insert, and they are disposed right after.
                Dim textbox9 As New System.Windows.Forms.RichTextBox
                Dim textbox10 As New System.Windows.Forms.RichTextBox
                textbox9.Text = word_A
                textbox10.Text = word_P

                ' Besides the two words, the insert passes blanks, the current date, the time as
                ' HH:mm and again as HH:mm:ss, the current user's name and code, entries 8 and 7
                ' of master.sett_reader2, a fixed status text and 0; it returns the number of rows
                ' inserted.
                Dim num_out As Integer = S0TableAdapter.Insert(
                        num, word_A, "", word_P, master.current_date_read, Format(Now, "HH:mm"), _
                                                 "", "", "", _
                                                 "", "", "", "", _
                                                 master.current_user_read, CInt(master.current_user_code_read), master.current_date_read, Format(Now, "HH:mm:ss"), _
                                                 master.sett_reader2(8), Val(master.sett_reader2(7)), "آماده حفظ", 0, textbox9.Rtf, textbox10.Rtf, "")
                textbox9.Dispose()
                textbox10.Dispose()
                ' The pair is added to DataGridViewX3 only after a successful insert, and its
                ' column 2 holds the S0 number that the delete handlers read back.
                If num_out > 0 Then
                    Me.DataGridViewX3.Rows.Add()

                    Dim a As Integer = num
                    ' num is reused as the index of the row just added, so its S0 number is kept
                    ' in a first.
                    num = DataGridViewX3.Rows.Count - 1
                    DataGridViewX3.Rows(num).Cells(0).Value = (word_A)
                    DataGridViewX3.Rows(num).Cells(1).Value = (word_P)
                    DataGridViewX3.Rows(num).Cells(2).Value = a
                End If
            End If
        End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Runs whether or not the save failed, closing the show_hide_progress(1) call above.
        master.show_hide_progress(2)
    End Sub

    Private Sub DataGridViewX1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellContentClick

    End Sub

    Private Sub DataGridViewX3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX3.CellContentClick
        master.show_hide_progress(1)
        Try
            Dim x As Integer
            Dim y As Integer
            x = e.ColumnIndex
            y = e.RowIndex
            ' Column 3 is the delete column. The S0 number is read from column 2 with Val, and the
            ' grid row is removed only when DeleteQuery reports a deleted row, so grid and table
            ' stay in step. Header clicks give row -1 and are skipped.
            If x = 3 Then
                If y > -1 Then
                    Dim word_id As Integer = Val(Me.DataGridViewX3.Rows(y).Cells(2).Value)
                    If S0TableAdapter.DeleteQuery(word_id) > 0 Then
                        DataGridViewX3.Rows.RemoveAt(y)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        master.show_hide_progress(2)
    End Sub


    Private Sub f21NetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton1.Click
        ' On tab 2 it jumps to out1, which skips the save but still calls show_hide_progress(2).
        Select Case TabControl1.SelectedIndex
            Case 2
                GoTo out1
        End Select

        Dim y As Integer
        ' With no current row, CurrentRow is Nothing and reading Index throws; the catch turns
        ' that into -1, so nothing is saved.
        Try
            y = Me.DataGridViewX2.CurrentRow.Index
        Catch ex As Exception
            y = -1
        End Try
        Dim word_A As String = ""
        Dim word_P As String = ""
        master.show_hide_progress(1)
        Try
            Dim num As Integer = S0TableAdapter.max_num().GetValueOrDefault() + 1
            ' Unlike the cell-click save, the pair comes from TextBox5 and TextBox2, and
            ' DataGridViewX2 must have a current row even though its contents are not used.
            If (TabControl1.SelectedIndex > -1) And (y > -1) Then
                word_A = TextBox5.Text
                word_P = TextBox2.Text

                Dim textbox9 As New System.Windows.Forms.RichTextBox
                Dim textbox10 As New System.Windows.Forms.RichTextBox
                textbox9.Text = word_A
                textbox10.Text = word_P

                Dim num_out As Integer = S0TableAdapter.Insert(
                        num, word_A, "", word_P, master.current_date_read, Format(Now, "HH:mm"), _
                                                 "", "", "", _
                                                 "", "", "", "", _
                                                 master.current_user_read, CInt(master.current_user_code_read), master.current_date_read, Format(Now, "HH:mm:ss"), _
                                                 master.sett_reader2(8), Val(master.sett_reader2(7)), "آماده حفظ", 0, textbox9.Rtf, textbox10.Rtf, "")
                textbox9.Dispose()
                textbox10.Dispose()
                If num_out > 0 Then
                    Me.DataGridViewX3.Rows.Add()

                    Dim a As Integer = num
                    num = DataGridViewX3.Rows.Count - 1
                    DataGridViewX3.Rows(num).Cells(0).Value = (word_A)
                    DataGridViewX3.Rows(num).Cells(1).Value = (word_P)
                    DataGridViewX3.Rows(num).Cells(2).Value = a
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
out1:
        master.show_hide_progress(2)
    End Sub


    Private Sub f61ButtonItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem12.Click
        ' Speaks TextBox5 through voice_sett_reader with the shared tts object; F6 on tab 0 also
        ' lands here.
        voice_sett_reader(tts, TextBox5.Text)
    End Sub

    Private Sub f71ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        voice_sett_reader(tts, TextBox2.Text)
    End Sub
    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        ' All stop buttons and F9 call StopTTS on the same tts object, so any of them stops
        ' whatever is being spoken.
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem13.Click
        ' Opens the speech settings modally; ButtonItem4, ButtonItem10 and ButtonItem7 do the
        ' same.
        Dim tmp As New speech_setting
        tmp.ShowDialog()
    End Sub
    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Dim tmp As New speech_setting
        tmp.ShowDialog()
    End Sub


    ''' <summary>
    ''' Tab 1 version of f21NetButton1_Click: it needs a current row in DataGridViewX1 and saves
    ''' TextBox6 and TextBox3, but still adds the new row to DataGridViewX3.
    ''' </summary>
    Private Sub f22NetButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton2.Click
        Select Case TabControl1.SelectedIndex
            Case 2
                GoTo out2
        End Select

        Dim y As Integer
        Try
            y = Me.DataGridViewX1.CurrentRow.Index
        Catch ex As Exception
            y = -1
        End Try
        master.show_hide_progress(1)
        Try
            Dim num As Integer = S0TableAdapter.max_num().GetValueOrDefault() + 1
            If (TabControl1.SelectedIndex > -1) And (y > -1) Then
                Dim word_A As String = ""
                Dim word_P As String = ""
                word_A = TextBox6.Text
                word_P = TextBox3.Text

                Dim textbox9 As New System.Windows.Forms.RichTextBox
                Dim textbox10 As New System.Windows.Forms.RichTextBox
                textbox9.Text = word_A
                textbox10.Text = word_P

                Dim num_out As Integer = S0TableAdapter.Insert(
                        num, word_A, "", word_P, master.current_date_read, Format(Now, "HH:mm"), _
                                                 "", "", "", _
                                                 "", "", "", "", _
                                                 master.current_user_read, CInt(master.current_user_code_read), master.current_date_read, Format(Now, "HH:mm:ss"), _
                                                 master.sett_reader2(8), Val(master.sett_reader2(7)), "آماده حفظ", 0, textbox9.Rtf, textbox10.Rtf, "")
                textbox9.Dispose()
                textbox10.Dispose()
                If num_out > 0 Then
                    Me.DataGridViewX3.Rows.Add()

                    Dim a As Integer = num
                    num = DataGridViewX3.Rows.Count - 1
                    DataGridViewX3.Rows(num).Cells(0).Value = (word_A)
                    DataGridViewX3.Rows(num).Cells(1).Value = (word_P)
                    DataGridViewX3.Rows(num).Cells(2).Value = a

                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
out2:
        master.show_hide_progress(2)
    End Sub

    Private Sub f62ButtonItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem8.Click
        ' Speaks TextBox6; F6 on tab 1 also lands here.
        voice_sett_reader(tts, TextBox6.Text)

    End Sub

    Private Sub f72ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        ' Speaks TextBox3; F7 on tab 1 also lands here.
        voice_sett_reader(tts, TextBox3.Text)
    End Sub
    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem6.Click
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem10.Click
        Dim tmp As New speech_setting
        tmp.ShowDialog()
    End Sub
    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        Dim tmp As New speech_setting
        tmp.ShowDialog()
    End Sub


    Private Sub DataGridViewX4_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX4.CellContentClick
        master.show_hide_progress(1)
        Try
            Dim x As Integer
            Dim y As Integer
            x = e.ColumnIndex
            y = e.RowIndex
            If x = 3 Then
                If y > -1 Then
                    ' Same delete rule as DataGridViewX3: column 3 deletes by the S0 number in
                    ' column 2, and the row goes only if DeleteQuery deletes something.
                    Dim word_id As Integer = Val(Me.DataGridViewX4.Rows(y).Cells(2).Value)
                    If S0TableAdapter.DeleteQuery(word_id) > 0 Then
                        DataGridViewX4.Rows.RemoveAt(y)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        master.show_hide_progress(2)

    End Sub

    Private Sub TabControl2_SelectedTabChanged(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles TabControl2.SelectedTabChanged
        ' When TabControl2 changes tab while TabControl1 is on tab 0, Dics_ds.s0 is refilled
        ' through FillBy_status_code with 0; on any other tab nothing reloads.
        If TabControl1.SelectedIndex = 0 Then
            S0TableAdapter.FillBy_status_code(Dics_ds.s0, 0)
        End If
    End Sub
End Class
