''' <summary>
''' Form that searches the dic_ar2far and dic_far2ar tables as the user types, copies an entry into
''' the s0 table through S0TableAdapter, and reads text aloud through master.tts. Typing in TextBox1
''' or TextBox4 refills a dictionary table with a search pattern whose shape depends on the matching
''' checkbox. Each add handler (a DataGridViewX2 click, NetButton1, NetButton2, or F2) numbers the
''' new s0 record one past max_num, inserts it, and appends a DataGridViewX3 row whose column 2
''' keeps that number. The delete handlers for DataGridViewX3 and DataGridViewX4 read column 2 back
''' as the key for DeleteQuery. Every database handler wraps its work in
''' master.show_hide_progress(1) and (2).
''' </summary>
Public Class dic_fa_ar

    ''' <summary>
    ''' Runs on every keystroke, so each change queries dic_ar2far again; any query error is
    ''' silently ignored.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' With CheckBox1 ticked the text may match anywhere: typing "ab" sends "%ab%". When
            ' unticked it sends "ab%", which matches only entries that start with "ab". An empty
            ' box sends "%%" or "%".
            If CheckBox1.Checked = True Then
                Me.Dic_ar2farTableAdapter.FillBy_ar(Me.Dics_ds.dic_ar2far, "%" & Me.TextBox1.Text & "%")

            Else
                Me.Dic_ar2farTableAdapter.FillBy_ar(Me.Dics_ds.dic_ar2far, Me.TextBox1.Text & "%")


            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Try
            ' Same pattern rule as TextBox1, driven by CheckBox2 and applied to dic_far2ar.
            If CheckBox2.Checked = True Then
                Me.Dic_far2arTableAdapter.Fillby_fa(Me.Dics_ds.dic_far2ar, "%" & Me.TextBox4.Text & "%")


            Else

                Me.Dic_far2arTableAdapter.Fillby_fa(Me.Dics_ds.dic_far2ar, Me.TextBox4.Text & "%")
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            ' Both result tables are emptied so a newly selected tab does not show results left
            ' over from the other direction.
            Me.Dics_ds.dic_ar2far.Clear()
            Me.Dics_ds.dic_far2ar.Clear()
        Catch ex As Exception

        End Try


        Try

            ' Each tab passes its own fixed code to master.lang_changer_selectable. Any tab index
            ' other than 0 or 1 makes no call.
            If TabControl1.SelectedIndex = 0 Then master.lang_changer_selectable("67699721")
            If TabControl1.SelectedIndex = 1 Then Call master.lang_changer_selectable("69796905")

        Catch ex As Exception

        End Try

    End Sub

    Private Sub dic_fa_ar_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form. F2 runs the add path of the current tab: tab 0 uses the
        ' DataGridViewX2 selection and tab 1 uses the DataGridViewX1 selection.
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

                    Case 1


                End Select
            Case Keys.F7
                Select Case TabControl1.SelectedIndex
                    Case 0

                    Case 1


                End Select
            Case Keys.F9


        End Select
    End Sub

    Private Sub dic_fa_ar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The button library's license properties are set when the form loads; any failure is
        ' ignored so loading continues.
        Try
            Softgroup.NetButton.License.LicenseKey = "YOUR_LICENSE_KEY"
            Softgroup.NetButton.License.LicenseName = "Sample Licensee"
            Softgroup.NetButton.License.LicenseUser = "licensee@company.example"
        Catch ex As Exception

        End Try

    End Sub

    Private Sub new_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_butt.Click
        ' Toggles between two heights: a height above 600 becomes 455, and exactly 455 becomes
        ' 608. Any other height is left unchanged, so 500 stays 500.
        Select Case Me.Size.Height
            Case Is > 600

                Me.Size = New Size(Me.Width, 455)
            Case 455
                Me.Size = New Size(Me.Width, 608)

        End Select
    End Sub

    ''' <summary>
    ''' Adds a record only when column 2 is clicked on a real row; the header row gives index -1.
    ''' The word is taken from word_arabi and the meaning from TextBox2, not from the cells of the
    ''' clicked row.
    ''' </summary>
    Private Sub DataGridViewX2_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX2.CellContentClick
        Dim columnIndex As Integer = e.ColumnIndex
        Dim rowIndex = e.RowIndex
        Dim word As String = ""
        Dim mean As String = ""
        Call master.show_hide_progress(1)
        Try

        If columnIndex = 2 Then
            Dim firstShown As Integer = 0
            ' max_num returns a nullable value, so an empty table gives 0 and the first record
            ' gets number 1. If the highest number is 41, the new record gets 42.
            firstShown = Me.S0TableAdapter.max_num().GetValueOrDefault()
            Dim first_shown_number As Integer = firstShown + 1
            Dim notshown As Integer
            If ((columnIndex > -1) And (rowIndex > -1)) Then
                word = Me.word_arabi.Text
                mean = TextBox2.Text

                ' The hidden RichTextBoxes turn the plain text into RTF, which is stored in the
                ' two RTF columns beside the plain text. Both controls are disposed right after
                ' use.
                Dim RichTextBox1 As New RichTextBox
                Dim RichTextBox2 As New RichTextBox

                RichTextBox1.Text = word
                RichTextBox2.Text = mean
                ' Insert returns the count of affected rows. The status text and the 0 after it
                ' are fixed for every record added from this form.
                Dim ii As Integer = Me.S0TableAdapter.Insert(first_shown_number, word, "", mean, master.current_date_read, Format(Now(), "HH:mm"), "", "", "", "", "", "", "", master.current_user_read(), CInt(master.current_user_code_read()), master.current_date_read(), Format((Now()), "HH:mm:ss"), master.sett_reader2(8), CInt(Val(master.sett_reader2(7))), "آماده حفظ", 0, RichTextBox1.Rtf, RichTextBox2.Rtf, "")
                RichTextBox1.Dispose()
                RichTextBox2.Dispose()

                ' The grid row is added only after the database reports a successful insert, so
                ' the grid never shows an unsaved record.
                If ii > 0 Then

                    Me.DataGridViewX3.Rows.Add()
                    notshown = first_shown_number
                    ' The variable is reused here as the index of the new row, while notshown
                    ' keeps the record number. Column 2 receives that number (for example 42),
                    ' which the delete handler later passes to DeleteQuery.
                    first_shown_number = Me.DataGridViewX3.Rows.Count - 1
                    Me.DataGridViewX3.Rows(first_shown_number).Cells(0).Value = word
                    Me.DataGridViewX3.Rows(first_shown_number).Cells(1).Value = mean
                    Me.DataGridViewX3.Rows(first_shown_number).Cells(2).Value = notshown

                End If
            End If
        End If
        Catch ex As Exception
            ' Errors are shown to the user rather than rethrown, so the progress indicator is
            ' still reset below.
            MessageBox.Show(ex.Message)
        End Try
        Call master.show_hide_progress(2)
    End Sub

    Private Sub DataGridViewX1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellContentClick

    End Sub

    ''' <summary>
    ''' Deletes the record when column 3 is clicked. The key comes from column 2 of that row.
    ''' </summary>
    Private Sub DataGridViewX3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX3.CellContentClick
        master.show_hide_progress(1)
        Try
            Dim columnindex As Integer = e.ColumnIndex
            Dim rowIndex As Integer = e.RowIndex
            If columnindex = 3 Then
                If rowIndex > -1 Then
                    ' Val turns a non-numeric or empty cell into 0, which becomes the key passed
                    ' to DeleteQuery.
                    Dim index_message As Integer = CInt(Val(Me.DataGridViewX3.Rows(rowIndex).Cells(2).Value))
                    ' The grid row is removed only when the database reports a deletion, which
                    ' keeps the grid and the s0 table in step.
                    If Me.S0TableAdapter.DeleteQuery(index_message) > 0 Then

                        Me.DataGridViewX3.Rows.RemoveAt(rowIndex)

                    End If
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Call master.show_hide_progress(2)
    End Sub

    Private Sub f21NetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton1.Click
        Dim columnIndex As Integer = 2
        Dim rowIndex As Integer
        Try
            ' When no row is selected, CurrentRow is Nothing and reading Index throws. Setting -1
            ' makes the check below skip the insert, though max_num is still queried.
            rowIndex = Me.DataGridViewX2.CurrentRow.Index
        Catch ex As Exception
            rowIndex = -1
        End Try

        Dim word As String = ""
        Dim mean As String = ""
        Call master.show_hide_progress(1)
        Try

            ' columnIndex is fixed at 2, so this check always passes. The selection in
            ' DataGridViewX2 only gates the insert; the saved text comes from TextBox5 and
            ' TextBox2.
            If columnIndex = 2 Then

                Dim firstShown As Integer = 0
                firstShown = Me.S0TableAdapter.max_num().GetValueOrDefault()
                Dim first_shown_number As Integer = firstShown + 1
                Dim notshown As Integer
                If ((columnIndex > -1) And (rowIndex > -1)) Then

                    word = Me.TextBox5.Text
                    mean = TextBox2.Text

                    Dim RichTextBox1 As New RichTextBox
                    Dim RichTextBox2 As New RichTextBox

                    RichTextBox1.Text = word
                    RichTextBox2.Text = mean
                    Dim ii As Integer = Me.S0TableAdapter.Insert(first_shown_number, word, "", mean, master.current_date_read, Format(Now(), "HH:mm"), "", "", "", "", "", "", "", master.current_user_read(), CInt(master.current_user_code_read()), master.current_date_read(), Format((Now()), "HH:mm:ss"), master.sett_reader2(8), CInt(Val(master.sett_reader2(7))), "آماده حفظ", 0, RichTextBox1.Rtf, RichTextBox2.Rtf, "")
                    RichTextBox1.Dispose()
                    RichTextBox2.Dispose()

                    If ii > 0 Then

                        Me.DataGridViewX3.Rows.Add()
                        notshown = first_shown_number
                        first_shown_number = Me.DataGridViewX3.Rows.Count - 1
                        Me.DataGridViewX3.Rows(first_shown_number).Cells(0).Value = word
                        Me.DataGridViewX3.Rows(first_shown_number).Cells(1).Value = mean
                        Me.DataGridViewX3.Rows(first_shown_number).Cells(2).Value = notshown
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Call master.show_hide_progress(2)
    End Sub

    Private Sub f61ButtonItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem12.Click
        ' Speaks the TextBox5 text through master.tts using the voice settings applied by
        ' master.voice_sett_reader.
        master.voice_sett_reader(master.tts, Me.TextBox5.Text)
    End Sub

    Private Sub f71ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        master.voice_sett_reader(master.tts, Me.TextBox2.Text)
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        ' Stops any speech that master.tts is producing.
        master.tts.StopTTS()

    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        master.tts.StopTTS()
    End Sub

    Private Sub ButtonItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem13.Click
        ' Opens the speech settings as a modal dialog, so the form waits until it closes.
        Dim setting As New speech_setting
        setting.ShowDialog()
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Dim setting As New speech_setting
        setting.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same add path as f21NetButton1_Click, but gated on the DataGridViewX1 selection and taking
    ''' its text from TextBox6 and TextBox3.
    ''' </summary>
    Private Sub f22NetButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton2.Click
        Dim columnIndex As Integer = 2
        Dim rowIndex As Integer
        Try
            rowIndex = Me.DataGridViewX1.CurrentRow.Index
        Catch ex As Exception
            rowIndex = -1
        End Try

        Dim word As String = ""
        Dim mean As String = ""
        Call master.show_hide_progress(1)
        Try

            If columnIndex = 2 Then

                Dim firstShown As Integer = 0
                firstShown = Me.S0TableAdapter.max_num().GetValueOrDefault()
                Dim first_shown_number As Integer = firstShown + 1
                Dim notshown As Integer
                If ((columnIndex > -1) And (rowIndex > -1)) Then

                    word = Me.TextBox6.Text
                    mean = TextBox3.Text

                    Dim RichTextBox1 As New RichTextBox
                    Dim RichTextBox2 As New RichTextBox

                    RichTextBox1.Text = word
                    RichTextBox2.Text = mean
                    Dim ii As Integer = Me.S0TableAdapter.Insert(first_shown_number, word, "", mean, master.current_date_read, Format(Now(), "HH:mm"), "", "", "", "", "", "", "", master.current_user_read(), CInt(master.current_user_code_read()), master.current_date_read(), Format((Now()), "HH:mm:ss"), master.sett_reader2(8), CInt(Val(master.sett_reader2(7))), "آماده حفظ", 0, RichTextBox1.Rtf, RichTextBox2.Rtf, "")
                    RichTextBox1.Dispose()
                    RichTextBox2.Dispose()

                    If ii > 0 Then

                        Me.DataGridViewX3.Rows.Add()
                        notshown = first_shown_number
                        first_shown_number = Me.DataGridViewX3.Rows.Count - 1
                        Me.DataGridViewX3.Rows(first_shown_number).Cells(0).Value = word
                        Me.DataGridViewX3.Rows(first_shown_number).Cells(1).Value = mean
                        Me.DataGridViewX3.Rows(first_shown_number).Cells(2).Value = notshown
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Call master.show_hide_progress(2)
    End Sub

    Private Sub f62ButtonItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem8.Click
        ' Speaks the TextBox6 text through master.tts.
        master.voice_sett_reader(master.tts, Me.TextBox6.Text)
    End Sub

    Private Sub f72ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        ' Speaks the TextBox3 text through master.tts.
        master.voice_sett_reader(master.tts, Me.TextBox3.Text)
    End Sub

    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        master.tts.StopTTS()
    End Sub

    Private Sub ButtonItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem6.Click
        master.tts.StopTTS()
    End Sub

    Private Sub ButtonItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem10.Click
        Dim setting As New speech_setting
        setting.ShowDialog()
    End Sub

    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        Dim setting As New speech_setting
        setting.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same delete rule as DataGridViewX3: a click in column 3 deletes the record whose number is
    ''' in column 2, and the row is removed only after a successful delete.
    ''' </summary>
    Private Sub DataGridViewX4_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX4.CellContentClick
        Call master.show_hide_progress(1)
        Try
            Dim columnindex As Integer = e.ColumnIndex
            Dim rowIndex As Integer = e.RowIndex
            If columnindex = 3 Then
                If rowIndex > -1 Then
                    Dim index_message As Integer = CInt(Val(Me.DataGridViewX4.Rows(rowIndex).Cells(2).Value))
                    If Me.S0TableAdapter.DeleteQuery(index_message) > 0 Then

                        Me.DataGridViewX4.Rows.RemoveAt(rowIndex)

                    End If
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Call master.show_hide_progress(2)
    End Sub

    Private Sub TabControl2_SelectedTabChanged(sender As System.Object, e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles TabControl2.SelectedTabChanged
        ' Whenever TabControl2 changes tab while TabControl1 is on its first tab, s0 is refilled
        ' with the rows whose status code is 0. On any other TabControl1 tab nothing is reloaded.
        If TabControl1.SelectedIndex = 0 Then
            Me.S0TableAdapter.FillBy_status_code(Me.Dics_ds.s0, 0)

        End If
    End Sub

    Private Sub TabControl2_Click(sender As System.Object, e As System.EventArgs) Handles TabControl2.Click

    End Sub
End Class
