''' <summary>
''' A two-tab German and Persian dictionary form. Typing in either search box refills the shared
''' DataSet1.dic_ger2far table from a pattern built from the box text, and switching tabs clears
''' that table and calls lang_changer_selectable with a code fixed for each tab. Each tab can save
''' its current word pair through S0TableAdapter.Insert, using the current maximum id plus one. The
''' pair is echoed into DataGridViewX3 with that id kept in column 2, so a later click on column 3
''' can delete the row by id. Function keys repeat the toolbar actions of the selected tab.
''' </summary>
Public Class dic_fa_ger

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        'search box for the dictionary table
        Try
            ' With CheckBox1 ticked the text is wrapped in % on both sides, otherwise only a
            ' trailing % is added: "ab" becomes "%ab%" or "ab%". Any error from the fill is
            ' swallowed, so a failed query while typing leaves the grid as it was and shows no
            ' message.
            If CheckBox1.Checked Then
                Me.Dic_ger2farTableAdapter.FillByger(Me.DataSet1.dic_ger2far, "%" & TextBox1.Text & "%")
            Else
                Me.Dic_ger2farTableAdapter.FillByger(Me.DataSet1.dic_ger2far, TextBox1.Text & "%")
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the TextBox1 search, but calls FillByfa and reads CheckBox2 to choose between
    ''' "%text%" and "text%".
    ''' </summary>
    Private Sub TextBox4_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox4.TextChanged
        'search box for the dictionary table
        Try
            If CheckBox2.Checked Then
                Me.Dic_ger2farTableAdapter.FillByfa(Me.DataSet1.dic_ger2far, "%" & TextBox4.Text & "%")
            Else
                Me.Dic_ger2farTableAdapter.FillByfa(Me.DataSet1.dic_ger2far, TextBox4.Text & "%")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            ' Empties the shared table first so results from the other tab's search are not left
            ' showing on the new tab.
            Me.DataSet1.dic_ger2far.Clear()
        Catch ex As Exception
        End Try
        Try
            ' Each tab passes its own fixed code; an index other than 0 or 1 calls nothing.
            If TabControl1.SelectedIndex = 0 Then
                lang_changer_selectable("67699721")
            End If
            If TabControl1.SelectedIndex = 1 Then
                lang_changer_selectable("69796905")
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each key goes to the handler for the selected tab. Tab 0 works with TextBox5, TextBox2 and
    ''' DataGridViewX2, and tab 1 with TextBox6, TextBox3 and DataGridViewX1. The handlers are
    ''' called directly with the KeyEventArgs, which fits because they take EventArgs.
    ''' </summary>
    Private Sub dic_fa_ger_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Close()

            Case Keys.F2
                Select Case TabControl1.SelectedIndex
                    Case 0
                        f21NetButton1_Click(sender, e)
                    Case 1
                        f22NetButton2_Click(sender, e)
                    Case Else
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
                    Case Else
                End Select
            Case Keys.F9
                ' F9 stops speech whichever tab is selected.
                tts.StopTTS()
        End Select
    End Sub

    Private Sub dic_fa_ger_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The license assignments sit in a Try so that a failure here does not stop the form
            ' from loading.
            Softgroup.NetButton.License.LicenseKey = "YOUR_NETBUTTON_LICENSE_KEY"
            Softgroup.NetButton.License.LicenseName = "SampleLicensee"
            Softgroup.NetButton.License.LicenseUser = "licensee@company.example"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub new_butt_Click(sender As System.Object, e As System.EventArgs) Handles new_butt.Click
        ' Toggles between 455 and 608. A height that is neither above 600 nor exactly 455 (for
        ' example 500 after a manual resize) matches no case, so the click then does nothing.
        Select Case Me.Size.Height
            Case Is > 600
                Me.Size = New Size(Me.Width, 455)
            Case 455
                Me.Size = New Size(Me.Width, 608)
        End Select
    End Sub

    ''' <summary>
    ''' Clicking column 2 of DataGridViewX2 saves the pair from word_arabi and TextBox2, not the
    ''' clicked row's cells.
    ''' </summary>
    Private Sub DataGridViewX2_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX2.CellContentClick
        Dim i As Integer = e.ColumnIndex
        Dim j As Integer = e.RowIndex

        Dim word_arabi_save$ = ""
        Dim word_farsi_save$ = ""
        ' show_hide_progress(2) below is still reached after an error, because the Catch only
        ' shows the message.
        show_hide_progress(1)
        Try
        If i = 2 Then
            ' The new id is the current maximum plus one. A null maximum (an empty table) gives 0
            ' + 1 = 1, and a maximum of 41 gives 42.
            Dim max_num As Integer? = S0TableAdapter.max_num()
            Dim max_number As Integer = max_num.GetValueOrDefault() + 1
            ' A click on the header row gives RowIndex -1 and skips the save.
            If i > -1 And j > -1 Then
                word_arabi_save = word_arabi.Text
                word_farsi_save = TextBox2.Text
                ' Temporary RichTextBoxes only turn the plain text into RTF for the two RTF
                ' columns of the insert; they are disposed right after.
                Dim word_arabi_rtb = New RichTextBox()
                Dim word_farsi_rtb = New RichTextBox()

                word_arabi_rtb.Text = word_arabi_save
                word_farsi_rtb.Text = word_farsi_save

                ' Stores current_date_read twice, the time as HH:mm and as HH:mm:ss, the current
                ' user name and numeric code, settings entries 8 and 7 (the latter through Val), a
                ' fixed status string and 0.
                Dim res As Integer = (S0TableAdapter.Insert(max_number, word_arabi_save, "", word_farsi_save, current_date_read, Format(Now, "HH:mm"), "", "", "", "", "", "", "", current_user_read, CInt(current_user_code_read), current_date_read, Format(Now, "HH:mm:ss"), sett_reader2(8), Val(sett_reader2(7)), "آماده حفظ", 0, word_arabi_rtb.Rtf, word_farsi_rtb.Rtf, ""))
                word_arabi_rtb.Dispose()
                word_farsi_rtb.Dispose()
                ' The grid is only updated when the insert reports at least one affected row, so
                ' the grid never shows a pair that was not stored.
                If res > 0 Then
                    DataGridViewX3.Rows.Add()
                    Dim view_id As Integer = max_number
                    ' max_number is reused as the index of the appended row, after its id value
                    ' was kept in view_id. With 3 rows before Add, Count - 1 is 3.
                    max_number = DataGridViewX3.Rows.Count - 1
                    DataGridViewX3.Rows(max_number).Cells(0).Value = word_arabi_save
                    DataGridViewX3.Rows(max_number).Cells(1).Value = word_farsi_save
                    ' Column 2 keeps the database id that the delete handler reads back.
                    DataGridViewX3.Rows(max_number).Cells(2).Value = view_id

                End If
            End If

        End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        show_hide_progress(2)
    End Sub

    Private Sub DataGridViewX1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellContentClick

    End Sub

    ''' <summary>
    ''' Clicking column 3 of DataGridViewX3 deletes the stored pair, using the id the save handlers
    ''' put in column 2.
    ''' </summary>
    Private Sub DataGridViewX3_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX3.CellContentClick
        show_hide_progress(1)
        Try


            Dim i As Integer = e.ColumnIndex
            Dim j As Integer = e.RowIndex
            If i = 3 Then
                If j > -1 Then
                    ' Val turns the cell text into a number, and text that is not numeric yields
                    ' 0.
                    Dim view_id As Integer = Val(DataGridViewX3.Rows(j).Cells(2).Value)
                    Dim res2 As Integer = S0TableAdapter.DeleteQuery(view_id)
                    ' The row leaves the grid only when the delete affected a database row, so
                    ' grid and table stay in step.
                    If res2 > 0 Then
                        DataGridViewX3.Rows.RemoveAt(j)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        show_hide_progress(2)
    End Sub

    ''' <summary>
    ''' Save action for tab 0, also reached through F2. It reads TextBox5 and TextBox2.
    ''' </summary>
    Private Sub f21NetButton1_Click(sender As System.Object, e As System.EventArgs) Handles NetButton1.Click
        Dim form_id As Integer = 2
        Dim j As Integer

        ' With no current row, CurrentRow is Nothing and reading Index throws. j then becomes -1,
        ' which skips the save below.
        Try
            j = Me.DataGridViewX2.CurrentRow.Index
        Catch ex As Exception
            j = -1
        End Try

        Dim word_arabi_save$ = ""
        Dim word_farsi_save$ = ""

        show_hide_progress(1)
        Try
            If form_id = 2 Then
                Dim max_num As Integer? = S0TableAdapter.max_num()
                Dim max_number As Integer = max_num.GetValueOrDefault() + 1
                ' form_id is fixed at 2, so whether the save runs depends only on j.
                If form_id > -1 And j > -1 Then
                    word_arabi_save = Me.TextBox5.Text
                    word_farsi_save = TextBox2.Text
                    Dim word_arabi_rtb = New RichTextBox()
                    Dim word_farsi_rtb = New RichTextBox()

                    word_arabi_rtb.Text = word_arabi_save
                    word_farsi_rtb.Text = word_farsi_save

                    Dim res As Integer = (S0TableAdapter.Insert(max_number, word_arabi_save, "", word_farsi_save, current_date_read, Format(Now, "HH:mm"), "", "", "", "", "", "", "", current_user_read, CInt(current_user_code_read), current_date_read, Format(Now, "HH:mm:ss"), sett_reader2(8), Val(sett_reader2(7)), "آماده حفظ", 0, word_arabi_rtb.Rtf, word_farsi_rtb.Rtf, ""))
                    word_arabi_rtb.Dispose()
                    word_farsi_rtb.Dispose()
                    If res > 0 Then
                        DataGridViewX3.Rows.Add()
                        Dim view_id As Integer = max_number
                        max_number = DataGridViewX3.Rows.Count - 1
                        DataGridViewX3.Rows(max_number).Cells(0).Value = word_arabi_save
                        DataGridViewX3.Rows(max_number).Cells(1).Value = word_farsi_save
                        DataGridViewX3.Rows(max_number).Cells(2).Value = view_id

                    End If
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        show_hide_progress(2)

    End Sub

    Private Sub f61ButtonItem12_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem12.Click
        ' Reads TextBox5 aloud through voice_sett_reader with the form's tts instance (F6 on tab
        ' 0).
        voice_sett_reader(tts, TextBox5.Text)
    End Sub

    Private Sub f71ButtonItem2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem2.Click
        ' Reads TextBox2 aloud (F7 on tab 0).
        voice_sett_reader(tts, TextBox2.Text)
    End Sub

    Private Sub ButtonItem1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem1.Click
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem3.Click
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem13_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem13.Click
        ' Each click opens a new speech_setting dialog modally, so the form waits until it closes.
        Dim speech_setting As New speech_setting
        speech_setting.ShowDialog()
    End Sub

    Private Sub ButtonItem4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem4.Click
        Dim speech_setting As New speech_setting
        speech_setting.ShowDialog()
    End Sub

    ''' <summary>
    ''' Tab 1 counterpart of the tab 0 save. It needs a current row in DataGridViewX1 and saves
    ''' TextBox6 and TextBox3, but still appends the result to DataGridViewX3.
    ''' </summary>
    Private Sub f22NetButton2_Click(sender As System.Object, e As System.EventArgs) Handles NetButton2.Click
        Dim form_id As Integer = 2
        Dim j As Integer
        Try
            j = Me.DataGridViewX1.CurrentRow.Index
        Catch ex As Exception
            j = -1
        End Try
        show_hide_progress(1)
        ' These are only assigned inside the guarded branch, and only read there.
        Dim word_arabi_save$
        Dim word_farsi_save$
        Try
            If form_id = 2 Then
                Dim max_num As Integer? = S0TableAdapter.max_num()
                Dim max_number As Integer = max_num.GetValueOrDefault() + 1
                If form_id > -1 And j > -1 Then
                    word_arabi_save = Me.TextBox6.Text
                    word_farsi_save = TextBox3.Text
                    Dim word_arabi_rtb = New RichTextBox()
                    Dim word_farsi_rtb = New RichTextBox()

                    word_arabi_rtb.Text = word_arabi_save
                    word_farsi_rtb.Text = word_farsi_save

                    Dim res As Integer = (S0TableAdapter.Insert(max_number, word_arabi_save, "", word_farsi_save, current_date_read, Format(Now, "HH:mm"), "", "", "", "", "", "", "", current_user_read, CInt(current_user_code_read), current_date_read, Format(Now, "HH:mm:ss"), sett_reader2(8), Val(sett_reader2(7)), "آماده حفظ", 0, word_arabi_rtb.Rtf, word_farsi_rtb.Rtf, ""))
                    word_arabi_rtb.Dispose()
                    word_farsi_rtb.Dispose()
                    If res > 0 Then
                        DataGridViewX3.Rows.Add()
                        Dim view_id As Integer = max_number
                        max_number = DataGridViewX3.Rows.Count - 1
                        DataGridViewX3.Rows(max_number).Cells(0).Value = word_arabi_save
                        DataGridViewX3.Rows(max_number).Cells(1).Value = word_farsi_save
                        DataGridViewX3.Rows(max_number).Cells(2).Value = view_id

                    End If
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        show_hide_progress(2)
    End Sub

    Private Sub f62ButtonItem8_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem8.Click
        ' Reads TextBox6 aloud (F6 on tab 1).
        voice_sett_reader(tts, TextBox6.Text)
    End Sub

    Private Sub f72ButtonItem5_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem5.Click
        ' Reads TextBox3 aloud (F7 on tab 1).
        voice_sett_reader(tts, TextBox3.Text)
    End Sub

    Private Sub ButtonItem9_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem9.Click
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem6_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem6.Click
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem10_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem10.Click
        Dim speech_setting As New speech_setting
        speech_setting.ShowDialog()
    End Sub

    Private Sub ButtonItem7_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem7.Click
        Dim speech_setting As New speech_setting
        speech_setting.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same delete-by-id flow as DataGridViewX3, applied to DataGridViewX4 rows.
    ''' </summary>
    Private Sub DataGridViewX4_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX4.CellContentClick
        show_hide_progress(1)
        Try
            Dim i As Integer = e.ColumnIndex
            Dim j As Integer = e.RowIndex
            If i = 3 Then
                If j > -1 Then
                    Dim view_id As Integer = Val(Me.DataGridViewX4.Rows(j).Cells(2).Value)
                    Dim res2 As Integer = S0TableAdapter.DeleteQuery(view_id)
                    If res2 > 0 Then
                        Me.DataGridViewX4.Rows.RemoveAt(j)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        show_hide_progress(2)
    End Sub

    Private Sub TabControl2_SelectedTabChanged(sender As System.Object, e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles TabControl2.SelectedTabChanged
        ' Refills Dics_ds.s0 with FillBy_status_code and argument 0, but only while the outer
        ' TabControl1 is on its first tab.
        If TabControl1.SelectedIndex = 0 Then
            S0TableAdapter.FillBy_status_code(Dics_ds.s0, 0)
        End If
    End Sub

    Private Sub TabControl2_Click(sender As System.Object, e As System.EventArgs) Handles TabControl2.Click

    End Sub
End Class
