''' <summary>
''' A two-tab dictionary form that looks up word pairs as the user types and saves chosen pairs as
''' new records through S0TableAdapter. Each search box refills DataSet1.dic_swe2far by one column,
''' and switching tabs clears those results. Saving asks the table for its highest number, inserts a
''' row under the next one, and on success appends it to DataGridViewX3, where that number in cell 2
''' is the key its delete column passes to DeleteQuery. Function keys route to each tab's save and
''' speech buttons, and every database action is wrapped in show_hide_progress(1) and
''' show_hide_progress(2).
''' </summary>
Public Class dic_fa_swe

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Errors from the query are swallowed, so a failed lookup leaves the grid showing the
        ' previous results.
        Try

            ' Checked means a contains-match and unchecked a starts-with match: typing "ab" gives
            ' "%ab%" or "ab%" respectively.
            If CheckBox1.Checked = True Then
                Me.Dic_swe2farTableAdapter.FillByswe(Me.DataSet1.dic_swe2far, "%" & TextBox1.Text & "%")
            Else
                Me.Dic_swe2farTableAdapter.FillByswe(Me.DataSet1.dic_swe2far, TextBox1.Text & "%")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Try
            ' Same pattern as the first search box, but it fills through FillByfa and is driven by
            ' CheckBox2.
            If CheckBox2.Checked = True Then
                Me.Dic_swe2farTableAdapter.FillByfa(Me.DataSet1.dic_swe2far, "%" & TextBox4.Text & "%")
            Else
                Me.Dic_swe2farTableAdapter.FillByfa(Me.DataSet1.dic_swe2far, TextBox4.Text & "%")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            ' Emptying the shared result table first keeps one tab's matches from appearing under
            ' the other tab.
            Me.DataSet1.dic_swe2far.Clear()
        Catch ex As Exception
        End Try
        Try

            ' Each tab index passes its own fixed code to lang_changer_selectable; indexes other
            ' than 0 and 1 change nothing.
            If Me.TabControl1.SelectedIndex = 0 Then

                lang_changer_selectable("67699721")

            End If
            If Me.TabControl1.SelectedIndex = 1 Then

                lang_changer_selectable("69796905")

            End If


        Catch ex As Exception
        End Try
    End Sub

    Private Sub dic_fa_swe_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' F2, F6 and F7 call the handlers of whichever tab is selected, so tab 0 and tab 1 each
        ' keep their own save and read-aloud buttons; F9 stops speech on either tab.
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
                tts.StopTTS()
        End Select

    End Sub

    Private Sub dic_fa_swe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The license properties are set before anything else on the form is used, and any error
        ' from them is ignored so loading still finishes.
        Try
            Softgroup.NetButton.License.LicenseKey = "YOUR_LICENSE_KEY"
            Softgroup.NetButton.License.LicenseName = "SampleCo"
            Softgroup.NetButton.License.LicenseUser = "licensing@sampleco.example"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub new_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_butt.Click
        ' Toggles between two heights: anything over 600 becomes 455, exactly 455 becomes 608, and
        ' any other height is left as it is.
        Select Case Me.Size.Height
            Case Is > 600
                Me.Size = New Size(Me.Width, 455)
            Case 455
                Me.Size = New Size(Me.Width, 608)
        End Select

    End Sub

    Private Sub DataGridViewX2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX2.CellContentClick
        Dim colIndex = e.ColumnIndex
        Dim rowIndex = e.RowIndex
        Dim arabic As String = ""
        Dim farsi As String = ""
        Dim maximum_num As Integer
        Dim added_status As Integer
        Dim count_rows As Integer
        show_hide_progress(1)
        Try
        ' Only clicks in column 2 save a pair; the row check below also drops header clicks, which
        ' report row index -1.
        If colIndex = 2 Then
            ' GetValueOrDefault turns a null maximum (empty table) into 0, so the first record
            ' gets number 1; with a maximum of 41 the new record gets 42.
            maximum_num = S0TableAdapter.max_num.GetValueOrDefault + 1
            If colIndex > -1 And rowIndex > -1 Then
                arabic = word_arabi.Text
                farsi = TextBox2.Text
                ' The temporary RichTextBoxes convert the plain texts into RTF, which is stored
                ' alongside the plain columns; both are disposed right after the insert.
                Dim rtb1 As New RichTextBox
                Dim rtb2 As New RichTextBox
                rtb1.Text = arabic
                rtb2.Text = farsi
                ' The entry and edit times are stamped with the current clock, once as "HH:mm" and
                ' once as "HH:mm:ss". The row also takes the current user and settings values 8
                ' and 7, a fixed status string and a 0.
                added_status = S0TableAdapter.Insert(CType(maximum_num, Integer?), arabic, "", farsi, current_date_read, Format(Now, "HH:mm"), _
                                                     "", "", "", "", "", "", "", _
                                                     current_user_read, CType(current_user_code_read, Integer?), current_date_read, Format(Now, "HH:mm:ss"), _
                                                     sett_reader2(8), CType(Val(sett_reader2(7)), Integer?), "آماده حفظ", 0, _
                                                     rtb1.Rtf, rtb2.Rtf, "")
                rtb1.Dispose()
                rtb2.Dispose()

                ' Insert returns the number of affected rows, so only a stored record is mirrored
                ' in the grid.
                If added_status > 0 Then
                    DataGridViewX3.Rows.Add()
                    ' The saved record number is kept in count_rows because maximum_num is then
                    ' reused as the index of the newly added grid row.
                    count_rows = maximum_num
                    maximum_num = DataGridViewX3.Rows.Count - 1
                    DataGridViewX3.Rows(maximum_num).Cells.Item(0).Value = arabic
                    DataGridViewX3.Rows(maximum_num).Cells.Item(1).Value = farsi
                    ' Cell 2 holds the database number that the delete handler of DataGridViewX3
                    ' reads back.
                    DataGridViewX3.Rows(maximum_num).Cells.Item(2).Value = count_rows

                End If
            End If
        End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Runs after the Catch as well, so the progress indicator is hidden even when the insert
        ' fails.
        show_hide_progress(2)
    End Sub

    Private Sub DataGridViewX1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellContentClick

    End Sub

    Private Sub DataGridViewX3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX3.CellContentClick
        show_hide_progress(1)
        Try
            Dim indexOfColumn = e.ColumnIndex
            Dim indexOfRow = e.RowIndex
            ' Column 3 acts as the delete button. The record is found by the number in cell 2, and
            ' Val turns a missing or non-numeric value into 0.
            If indexOfColumn = 3 Then
                If indexOfRow > -1 Then
                    Dim ddd = CType(Val(DataGridViewX3.Rows(indexOfRow).Cells(2).Value), Integer)
                    ' The grid row is removed only when the database reports a deleted row, so
                    ' grid and table stay in step.
                    If S0TableAdapter.DeleteQuery(ddd) > 0 Then
                        DataGridViewX3.Rows.RemoveAt(indexOfRow)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        show_hide_progress(2)
    End Sub

    Private Sub f21NetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton1.Click
        Dim currentRowIndex As Integer
        Dim kind_board As Integer = 2
        Try
            ' With no current row, CurrentRow is Nothing, the access throws, and -1 makes the save
            ' below skip the insert.
            currentRowIndex = DataGridViewX2.CurrentRow.Index
        Catch ex As Exception
            currentRowIndex = -1
        End Try
        Dim arabic As String = ""
        Dim farsi As String = ""
        Dim maximum_num As Integer
        Dim added_status As Integer
        Dim count_rows As Integer
        show_hide_progress(1)
        Try
            If kind_board = 2 Then
                ' The maximum is queried before the row check, so it costs one query even when
                ' nothing is then inserted.
                maximum_num = S0TableAdapter.max_num.GetValueOrDefault + 1
                If kind_board > -1 And currentRowIndex > -1 Then
                    ' On the first tab the pair is taken from TextBox5 and TextBox2, the same
                    ' boxes that F6 and F7 read aloud.
                    arabic = TextBox5.Text
                    farsi = TextBox2.Text
                    Dim rtb1 As New RichTextBox
                    Dim rtb2 As New RichTextBox
                    rtb1.Text = arabic
                    rtb2.Text = farsi
                    added_status = S0TableAdapter.Insert(CType(maximum_num, Integer?), arabic, "", farsi, current_date_read, Format(Now, "HH:mm"), _
                                                         "", "", "", "", "", "", "", _
                                                         current_user_read, CType(current_user_code_read, Integer?), current_date_read, Format(Now, "HH:mm:ss"), _
                                                         sett_reader2(8), CType(Val(sett_reader2(7)), Integer?), "آماده حفظ", 0, _
                                                         rtb1.Rtf, rtb2.Rtf, "")
                    rtb1.Dispose()
                    rtb2.Dispose()

                    If added_status > 0 Then
                        DataGridViewX3.Rows.Add()
                        count_rows = maximum_num
                        maximum_num = DataGridViewX3.Rows.Count - 1
                        DataGridViewX3.Rows(maximum_num).Cells.Item(0).Value = arabic
                        DataGridViewX3.Rows(maximum_num).Cells.Item(1).Value = farsi
                        DataGridViewX3.Rows(maximum_num).Cells.Item(2).Value = count_rows
                    End If
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        show_hide_progress(2)

    End Sub

    Private Sub f61ButtonItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem12.Click

        ' The text is spoken through master.tts using whatever voice_sett_reader applies.
        voice_sett_reader(master.tts, TextBox5.Text)
    End Sub

    Private Sub f71ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click

        voice_sett_reader(master.tts, TextBox2.Text)
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        ' The stop buttons and F9 all end speech through the same tts object.
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem13.Click
        ' The speech settings dialog is modal, so the form waits until it is closed.
        Dim sett_option As New speech_setting
        sett_option.ShowDialog()
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Dim sett_option As New speech_setting
        sett_option.ShowDialog()
    End Sub

    Private Sub f22NetButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton2.Click
        Dim currentRowIndex As Integer
        Dim kind_board As Integer = 2
        Try
            ' The second tab saves only when DataGridViewX1 has a current row, and it takes its
            ' texts from TextBox6 and TextBox3.
            currentRowIndex = DataGridViewX1.CurrentRow.Index
        Catch ex As Exception
            currentRowIndex = -1
        End Try

        show_hide_progress(1)
        Try
            If kind_board = 2 Then
                Dim maximum_num As Integer = S0TableAdapter.max_num.GetValueOrDefault + 1
                If kind_board > -1 And currentRowIndex > -1 Then
                    Dim arabic As String = TextBox6.Text
                    Dim farsi As String = TextBox3.Text
                    Dim rtb1 As New RichTextBox
                    Dim rtb2 As New RichTextBox
                    rtb1.Text = arabic
                    rtb2.Text = farsi
                    Dim added_status As Integer = S0TableAdapter.Insert(CType(maximum_num, Integer?), arabic, "", farsi, current_date_read, Format(Now, "HH:mm"), _
                                                         "", "", "", "", "", "", "", _
                                                         current_user_read, CType(current_user_code_read, Integer?), current_date_read, Format(Now, "HH:mm:ss"), _
                                                         sett_reader2(8), CType(Val(sett_reader2(7)), Integer?), "آماده حفظ", 0, _
                                                         rtb1.Rtf, rtb2.Rtf, "")
                    rtb1.Dispose()
                    rtb2.Dispose()
                    If added_status > 0 Then
                        ' Pairs saved on the second tab are also appended to DataGridViewX3, with
                        ' the record number in cell 2.
                        DataGridViewX3.Rows.Add()
                        Dim count_rows As Integer = maximum_num
                        maximum_num = DataGridViewX3.Rows.Count - 1
                        DataGridViewX3.Rows(maximum_num).Cells.Item(0).Value = arabic
                        DataGridViewX3.Rows(maximum_num).Cells.Item(1).Value = farsi
                        DataGridViewX3.Rows(maximum_num).Cells.Item(2).Value = count_rows

                    End If
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        show_hide_progress(2)
    End Sub

    Private Sub f62ButtonItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem8.Click
        ' These two buttons read the second tab's boxes aloud, and F6 and F7 reach them when that
        ' tab is selected.
        voice_sett_reader(master.tts, TextBox6.Text)
    End Sub

    Private Sub f72ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        voice_sett_reader(master.tts, TextBox3.Text)
    End Sub

    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem6.Click
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem10.Click
        Dim sett_option As New speech_setting
        sett_option.ShowDialog()
    End Sub

    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        Dim sett_option As New speech_setting
        sett_option.ShowDialog()
    End Sub

    Private Sub DataGridViewX4_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX4.CellContentClick
        show_hide_progress(1)
        Try
            Dim indexOfColumn = e.ColumnIndex
            Dim indexOfRow = e.RowIndex
            ' Same delete rule as DataGridViewX3: column 3 deletes the record numbered in cell 2
            ' and removes the row only if the delete succeeded.
            If indexOfColumn = 3 Then
                If indexOfRow > -1 Then
                    Dim ddd = CType(Val(DataGridViewX4.Rows(indexOfRow).Cells(2).Value), Integer)
                    If S0TableAdapter.DeleteQuery(ddd) > 0 Then
                        DataGridViewX4.Rows.RemoveAt(indexOfRow)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        show_hide_progress(2)
    End Sub

    Private Sub TabControl2_SelectedTabChanged(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles TabControl2.SelectedTabChanged
        ' Changing the inner tab reloads Dics_ds.s0 with the records whose status code is 0, but
        ' only while the first outer tab is showing.
        If TabControl1.SelectedIndex = 0 Then
            Me.S0TableAdapter.FillBy_status_code(Me.Dics_ds.s0, 0)
        End If
    End Sub

    Private Sub TabControl2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.Click

    End Sub
End Class
