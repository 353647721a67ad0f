Imports TTSObj
Public Class dic_fa_en
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try

            If CheckBox1.Checked = True Then
                ' With the box checked, the text is wrapped in % wildcards on both sides, so it
                ' matches anywhere in the English column. Otherwise only a trailing % is added, so
                ' it matches only entries that start with it. For example, "ook" finds "book" only
                ' when the box is checked.
                Dic_en_2_farsiTableAdapter.FillByen(Dics_ds.dic_en_2_farsi, "%" & TextBox1.Text & "%")
            Else
                Dic_en_2_farsiTableAdapter.FillByen(Dics_ds.dic_en_2_farsi, TextBox1.Text & "%")
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Works like the English search, but it filters the Farsi column through FillByfa and uses
    ''' CheckBox2 for the anywhere or starts-with choice. Both searches refill the same
    ''' dic_en_2_farsi table.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Try

            If CheckBox2.Checked = True Then
                Dic_en_2_farsiTableAdapter.FillByfa(Dics_ds.dic_en_2_farsi, "%" & TextBox4.Text & "%")
            Else
                Dic_en_2_farsiTableAdapter.FillByfa(Dics_ds.dic_en_2_farsi, TextBox4.Text & "%")
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            ' Switching tabs empties the shared result table, so matches found on one tab never
            ' show up on the other.
            Dics_ds.dic_en_2_farsi.Clear()
        Catch ex As Exception

        End Try
        Try
            ' Each of the two tabs passes its own fixed code to lang_changer_selectable; any other
            ' index passes nothing.
            If TabControl1.SelectedIndex = 0 Then
                lang_changer_selectable("67699721")
            End If
            If TabControl1.SelectedIndex = 1 Then
                lang_changer_selectable("69796905")
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dic_fa_en_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The shortcut keys act on whichever tab is selected. F2 adds the current word, F6 and F7
        ' speak the two text boxes of that tab, F9 stops speech, and Escape closes the form.
        Select Case e.KeyCode

            Case Keys.Escape
                Me.Close()

            Case Keys.F2
                Select Case Me.TabControl1.SelectedIndex
                    Case 0
                        f21NetButton1_Click(sender, e)
                    Case 1
                        f22NetButton2_Click(sender, e)
                End Select


            Case Keys.F6
                Select Case Me.TabControl1.SelectedIndex

                    Case 0
                        f61ButtonItem12_Click(sender, e)
                    Case 1
                        f62ButtonItem8_Click(sender, e)
                End Select


            Case Keys.F7
                Select Case Me.TabControl1.SelectedIndex

                    Case 0
                        f71ButtonItem2_Click(sender, e)
                    Case 1
                        f72ButtonItem5_Click(sender, e)
                End Select
            Case Keys.F9
                tts.StopTTS()
        End Select
    End Sub

    Private Sub dic_fa_en_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The NetButton library license properties are set at load. Any exception here is
            ' swallowed, so the form still opens.
            Softgroup.NetButton.License.LicenseKey = "YOUR_LICENSE_KEY"
            Softgroup.NetButton.License.LicenseName = "ExampleLicensee"
            Softgroup.NetButton.License.LicenseUser = "manager@licensee.example"

        Catch ex As Exception

        End Try


        Try
            ' The form starts at height 455, which is the collapsed height that new_butt expects
            ' when it toggles.
            Me.Size = New Size(Me.Width, 455)
        Catch ex As Exception

        End Try

    End Sub


    Private Sub new_butt_Click(sender As Object, e As EventArgs) Handles new_butt.Click
        ' Toggles between 455 and 608. At 608 the first case applies because 608 > 600, so the
        ' form collapses back to 455. Any other height, such as 500 after a manual resize, matches
        ' neither case and is left unchanged.
        Select Case Me.Size.Height

            Case Is > 600
                Me.Size = New Size(Me.Width, 455)


            Case Is = 455
                Me.Size = New Size(Me.Width, 608)

        End Select
    End Sub

    ''''''انگلیسی به فارسی'''''
    Private Sub DataGridViewX2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX2.CellContentClick

        Dim columnIndex As Integer = e.ColumnIndex
        Dim rowIndex As Integer = e.RowIndex
        Dim already As String = ""

        Dim farsi_M As String = ""
        Dim eng_m As String = ""
        show_hide_progress(1)
        Try
        Dim n_a As Integer
        ' The new record id is the table's current maximum plus one. If max_num returns 41, the id
        ' is 42. An empty table returns Nothing, which gives 0 and then 1.
        Dim n As Nullable(Of Integer) = S0TableAdapter.max_num

        If n Is Nothing Then
            n_a = 0
        Else
            n_a = n
        End If

        n_a = n_a + 1


        ' Only clicks on column 2 add a word. Within that, rowIndex > -1 rejects clicks on the
        ' header row, which reports -1.
        If columnIndex = 2 Then 'add column

            If columnIndex > -1 And rowIndex > -1 Then

                eng_m = word_arabi.Text
                farsi_m = TextBox2.Text

                ' The temporary RichTextBox controls exist only to turn each plain text into its
                ' RTF form for the last text columns of the insert. They are disposed straight
                ' after.
                Dim eng_rich = New System.Windows.Forms.RichTextBox
                Dim fa_rich = New System.Windows.Forms.RichTextBox
                eng_rich.Text = eng_m
                fa_rich.Text = farsi_m

                ' The argument order must match the table adapter's Insert. It takes the new id,
                ' the English text, the Farsi text, the date with an HH:mm time, the user name and
                ' code, the date again with an HH:mm:ss time, the settings values 8 and 7 in that
                ' order, a fixed Persian status text, 0, and the two RTF strings.
                Dim res As Integer = S0TableAdapter.Insert(n_a, eng_m, "", farsi_m, current_date_read(), Format(Now(), "HH:mm"), "", "", "", "", "", "", "", current_user_read, current_user_code_read, current_date_read, Format(Now, "HH:mm:ss"), sett_reader2(8), sett_reader2(7), "آماده حفظ", 0, eng_rich.Rtf, fa_rich.Rtf, "")
                eng_rich.Dispose()
                fa_rich.Dispose()

                ' Insert returns the number of affected rows. The word is shown in DataGridViewX3
                ' only when the database accepted it.
                If res > 0 Then
                    Me.DataGridViewX3.Rows.Add()
                    Dim index As Integer = n_a
                    ' n_a is reused here as the index of the grid row just added. The database id
                    ' saved in index goes to cell 2, where the delete handlers read it back.
                    n_a = Me.DataGridViewX3.Rows.Count - 1
                    Me.DataGridViewX3.Rows(n_a).Cells(0).Value = eng_m        '--
                    Me.DataGridViewX3.Rows(n_a).Cells(1).Value = farsi_m      '--
                    Me.DataGridViewX3.Rows(n_a).Cells(2).Value = index        '--

                End If
            End If

        End If
        Catch ex As Exception
            ' Any failure is shown to the user. The progress indicator is still hidden afterwards
            ' because show_hide_progress(2) sits outside the Try.
            MessageBox.Show(ex.Message)
        End Try
        show_hide_progress(2)

    End Sub

    Private Sub DataGridViewX1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellContentClick

    End Sub

    Private Sub DataGridViewX3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX3.CellContentClick
        show_hide_progress(1)
        Try


            Dim columnIndex As Integer = e.ColumnIndex
            Dim rowIndex As Integer = e.RowIndex

            ' Column 3 is the delete column. Clicks elsewhere, or on the header row, do nothing.
            If columnIndex = 3 Then

                If rowIndex > -1 Then
                    Dim m As Integer
                    ' Val turns the stored id from cell 2 back into a number. A missing or
                    ' non-numeric value gives 0.
                    m = Val(Me.DataGridViewX3.Rows(rowIndex).Cells(2).Value)
                    ' The grid row is removed only when DeleteQuery reports at least one deleted
                    ' database row, so the grid and the table stay in step.
                    If S0TableAdapter.DeleteQuery(m) > 0 Then
                        Me.DataGridViewX3.Rows.RemoveAt(rowIndex)
                    End If

                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        show_hide_progress(2)
    End Sub
    ''' <summary>
    ''' This is the same add logic as the grid click, run from a button or F2 on tab 0. It takes the
    ''' English word from TextBox5 instead of word_arabi.
    ''' </summary>
    Private Sub f21NetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton1.Click
        Dim columnIndex = 2
        Dim rowIndex As Integer
        Try
            ' If DataGridViewX2 has no current row, CurrentRow is Nothing and the access throws.
            ' The Catch turns that into -1, so nothing is inserted unless a row is selected.
            rowIndex = Me.DataGridViewX2.CurrentRow.Index
        Catch ex As Exception
            rowIndex = -1
        End Try


        Dim already As String = ""

        Dim farsi_m As String = ""
        Dim eng_m As String = ""
        show_hide_progress(1)
        Try
            Dim n_a As Integer
            Dim n As Nullable(Of Integer) = S0TableAdapter.max_num

            If n Is Nothing Then
                n_a = 0
            Else
                n_a = n
            End If

            n_a = n_a + 1


            ' columnIndex is fixed at 2 in this method, so only the row check below can stop the
            ' insert.
            If columnIndex = 2 Then 'add column

                If columnIndex > -1 And rowIndex > -1 Then

                    eng_m = TextBox5.Text
                    farsi_m = TextBox2.Text

                    Dim eng_rich = New System.Windows.Forms.RichTextBox
                    Dim fa_rich = New System.Windows.Forms.RichTextBox
                    eng_rich.Text = eng_m
                    fa_rich.Text = farsi_m

                    Dim res As Integer = S0TableAdapter.Insert(n_a, eng_m, "", farsi_m, current_date_read(), Format(Now(), "HH:mm"), "", "", "", "", "", "", "", current_user_read, current_user_code_read, current_date_read, Format(Now, "HH:mm:ss"), sett_reader2(8), sett_reader2(7), "آماده حفظ", 0, eng_rich.Rtf, fa_rich.Rtf, "")
                    eng_rich.Dispose()
                    fa_rich.Dispose()

                    If res > 0 Then
                        Me.DataGridViewX3.Rows.Add()
                        Dim index As Integer = n_a
                        n_a = Me.DataGridViewX3.Rows.Count - 1
                        Me.DataGridViewX3.Rows(n_a).Cells(0).Value = eng_m        '--
                        Me.DataGridViewX3.Rows(n_a).Cells(1).Value = farsi_m      '--
                        Me.DataGridViewX3.Rows(n_a).Cells(2).Value = index        '--

                    End If
                End If


            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        show_hide_progress(2)
    End Sub
    Private Sub f61ButtonItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem12.Click
        ' Reads the English text of tab 0 aloud through the shared tts object, using
        ' voice_sett_reader. F6 calls this too.
        voice_sett_reader(tts, TextBox5.Text)

    End Sub

    Private Sub f71ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        ' Reads the Farsi box of tab 0 aloud; F7 reaches this on tab 0.
        voice_sett_reader(tts, TextBox2.Text)
    End Sub
    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        ' ButtonItem1, ButtonItem3, ButtonItem6 and ButtonItem9 all only stop speech, just as F9
        ' does.
        tts.StopTTS()
    End Sub
    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        tts.StopTTS()
    End Sub
    Private Sub ButtonItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem13.Click
        ' Opens the speech settings dialog modally. ButtonItem13, ButtonItem4, ButtonItem10 and
        ' ButtonItem7 all do the same.
        Dim frm As New speech_setting
        frm.ShowDialog()
    End Sub
    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Dim frm As New speech_setting
        frm.ShowDialog()
    End Sub
    ''' <summary>
    ''' This is the tab 1 version of adding a word, with TextBox6 and TextBox3 as sources. It needs
    ''' a current row in DataGridViewX1, yet it still appends the new entry to DataGridViewX3.
    ''' </summary>
    Private Sub f22NetButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton2.Click
        Dim columnIndex = 2
        Dim rowIndex As Integer
        Try
            rowIndex = Me.DataGridViewX1.CurrentRow.Index
        Catch ex As Exception
            rowIndex = -1
        End Try

        show_hide_progress(1)
        Try
            Dim n_a As Integer
            ' This builds the id the same way as on tab 0: maximum plus one, or 1 when the table
            ' is empty.
            Dim n As Nullable(Of Integer) = S0TableAdapter.max_num

            If n Is Nothing Then
                n_a = 0
            Else
                n_a = n
            End If

            n_a = n_a + 1


            If columnIndex = 2 Then 'add column

                If columnIndex > -1 And rowIndex > -1 Then
                    Dim already As String
                    Dim farsi_m As String
                    Dim eng_m As String
                    eng_m = TextBox6.Text
                    farsi_m = TextBox3.Text

                    Dim eng_rich = New System.Windows.Forms.RichTextBox
                    Dim fa_rich = New System.Windows.Forms.RichTextBox
                    eng_rich.Text = eng_m
                    fa_rich.Text = farsi_m

                    Dim res As Integer = S0TableAdapter.Insert(n_a, eng_m, "", farsi_m, current_date_read(), Format(Now(), "HH:mm"), "", "", "", "", "", "", "", current_user_read, current_user_code_read, current_date_read, Format(Now, "HH:mm:ss"), sett_reader2(8), sett_reader2(7), "آماده حفظ", 0, eng_rich.Rtf, fa_rich.Rtf, "")
                    eng_rich.Dispose()
                    fa_rich.Dispose()

                    If res > 0 Then
                        Me.DataGridViewX3.Rows.Add()
                        Dim index As Integer = n_a
                        n_a = Me.DataGridViewX3.Rows.Count - 1
                        Me.DataGridViewX3.Rows(n_a).Cells(0).Value = eng_m        '--
                        Me.DataGridViewX3.Rows(n_a).Cells(1).Value = farsi_m      '--
                        Me.DataGridViewX3.Rows(n_a).Cells(2).Value = index        '--

                    End If
                End If


            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        show_hide_progress(2)
    End Sub
    Private Sub f62ButtonItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem8.Click
        ' Speaks the TextBox6 text of tab 1; F6 calls this when tab 1 is selected.
        voice_sett_reader(tts, TextBox6.Text)
    End Sub

    Private Sub f72ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        ' Speaks the TextBox3 text of tab 1; F7 calls this when tab 1 is selected.
        voice_sett_reader(tts, TextBox3.Text)
    End Sub
    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        tts.StopTTS()
    End Sub
    Private Sub ButtonItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem6.Click
        tts.StopTTS()
    End Sub
    Private Sub ButtonItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem10.Click
        Dim frm As New speech_setting
        frm.ShowDialog()
    End Sub
    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        Dim frm As New speech_setting
        frm.ShowDialog()
    End Sub
    Private Sub DataGridViewX4_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX4.CellContentClick

        show_hide_progress(1)
        Try

            Dim columnIndex As Integer = e.ColumnIndex
            Dim rowIndex As Integer = e.RowIndex

            ' This uses the same delete rule as DataGridViewX3: column 3 deletes, and cell 2 holds
            ' the database id.
            If columnIndex = 3 Then

                If rowIndex > -1 Then
                    Dim m As Integer
                    m = Val(Me.DataGridViewX4.Rows(rowIndex).Cells(2).Value)
                    If S0TableAdapter.DeleteQuery(m) > 0 Then
                        Me.DataGridViewX4.Rows.RemoveAt(rowIndex)

                    End If

                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        show_hide_progress(2)
    End Sub
    Private Sub TabControl2_SelectedTabChanged(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles TabControl2.SelectedTabChanged


        ' Changing the inner tab strip reloads s0 with the records whose status code is 0, but
        ' only while the first main tab is selected.
        If Me.TabControl1.SelectedIndex = 0 Then
            S0TableAdapter.FillBy_status_code(Dics_ds.s0, 0)

        End If

    End Sub

    Private Sub TabControl2_Click(sender As Object, e As EventArgs) Handles TabControl2.Click

    End Sub
End Class
