' Runs a two-tab dictionary lookup window and lets the user save looked-up words into the s0 word
' list. Typing in TextBox1 or TextBox4 refills the shared DataSet1.dic_fin2far table by one of two
' columns; each tab has its own search box and checkbox. The save handlers insert the chosen word
' and meaning through S0TableAdapter and echo each saved row into DataGridViewX3, whose delete
' column later removes that record by the number stored in cell 2. Function keys route to the
' current tab's save and speak handlers, and speech goes through the shared tts object.
Imports TTSObj
Imports dics_ns.master
Public Class dic_fa_fin

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try

            ' When the checkbox is ticked the text may match anywhere ("%ab%"); otherwise it must
            ' match from the start ("ab%"). Any failure, such as a lost connection, is swallowed,
            ' so the grid keeps its last results.
            If CheckBox1.Checked = True Then
                Dic_fin2farTableAdapter.FillByfin(Me.DataSet1.dic_fin2far, "%" & TextBox1.Text & "%")
            Else
                Dic_fin2farTableAdapter.FillByfin(Me.DataSet1.dic_fin2far, TextBox1.Text & "%")
            End If

        Catch ex As Exception

        End Try
    End Sub




    ''' <summary>
    ''' Same search as TextBox1 but through FillByfa with CheckBox2, so both tabs fill the same
    ''' dic_fin2far table.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Try
            ' Ticked gives a contains match ("%text%"); unticked gives a prefix match ("text%").
            If CheckBox2.Checked = True Then
                Dic_fin2farTableAdapter.FillByfa(Me.DataSet1.dic_fin2far, "%" & TextBox4.Text & "%")
            Else
                Dic_fin2farTableAdapter.FillByfa(Me.DataSet1.dic_fin2far, TextBox4.Text & "%")
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            ' Both tabs share dic_fin2far, so it is emptied here so the new tab does not show the
            ' other tab's search results.
            Me.DataSet1.dic_fin2far.Clear()

        Catch ex As Exception

        End Try

        Try
            ' Each tab passes its own fixed code to lang_changer_selectable; indexes other than 0
            ' and 1 leave the setting unchanged.
            If TabControl1.SelectedIndex = 0 Then


                lang_changer_selectable("67699721")
            End If

            If TabControl1.SelectedIndex = 1 Then
                lang_changer_selectable("69796905")
            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub dic_fa_fin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' F2, F6 and F7 do the current tab's save, speak-word and speak-meaning actions by calling
        ' the matching click handlers directly. Tab indexes other than 0 and 1 do nothing.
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

    Private Sub dic_fa_fin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Sets the NetButton library's license properties when the form loads. A failure here
            ' is ignored so the form still opens.
            Softgroup.NetButton.License.LicenseKey = "YOUR_NETBUTTON_LICENSE_KEY"
            Softgroup.NetButton.License.LicenseName = "Sample Licensee"
            Softgroup.NetButton.License.LicenseUser = "licensee@mail.example"
        Catch ex As Exception

        End Try
    End Sub


    Private Sub new_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_butt.Click
        ' Toggles between two heights. A height above 600 shrinks to 455, and exactly 455 grows to
        ' 608. Any other height, such as 500 after a manual resize, matches neither case and is
        ' left as it is.
        Select Case Me.Size.Height
            Case Is > 600
                Me.Size = New Size(Me.Width, 455)

            Case 455
                Me.Size = New Size(Me.Width, 608)
        End Select
    End Sub

    ''' <summary>
    ''' Clicking column 2 saves the text now in word_arabi and TextBox2 as a new s0 record. The
    ''' clicked row only needs a valid index, and its own cell values are not read.
    ''' </summary>
    Private Sub DataGridViewX2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX2.CellContentClick
        Dim column As Integer = e.ColumnIndex
        Dim row As Integer = e.RowIndex
        Dim val1 As String = ""
        Dim val2 As String = ""
        Dim counter As Integer
        Dim counter2 As Integer
        Dim Temp_rtb1 As Windows.Forms.RichTextBox
        Dim Temp_rtb2 As Windows.Forms.RichTextBox
        ' Progress is shown with 1 here and hidden with 2 after the Try block, so the indicator is
        ' cleared even when an error is reported by MsgBox.
        master.show_hide_progress(1)
        Try

        If column = 2 Then

            ' The new record number is one more than the current maximum. An empty table gives
            ' GetValueOrDefault 0, so the first number is 1.
            counter = S0TableAdapter.max_num.GetValueOrDefault + 1
            If column > -1 And row > -1 Then

                val1 = word_arabi.Text
                val2 = TextBox2.Text
                ' These RichTextBoxes are never shown. Assigning Text to them produces the RTF
                ' versions of the word and meaning that the insert stores alongside the plain
                ' text.
                Temp_rtb1 = New Windows.Forms.RichTextBox 'Word
                Temp_rtb2 = New Windows.Forms.RichTextBox 'Mean
                Temp_rtb1.Text = val1
                Temp_rtb2.Text = val2

                ' Fills the record with the plain and RTF text, the current user and date from
                ' master, and two clock formats. It also passes settings entries 8 and 7 (the
                ' second converted with Val), a fixed status text and 0. Insert returns the number
                ' of rows written.
                Dim f1 As Integer = S0TableAdapter.Insert(counter, val1, _
                                                "", val2, master.current_date_read() _
                                               , Format(Now, "HH:mm"), "", "", "", "" _
                                               , "", "", "", master.current_user_read() _
                                               , current_user_code_read(), current_date_read(), Format(Now, "HH:mm:ss"), sett_reader2(8) _
                                               , Val(sett_reader2(7)), "آماده حفظ", 0, Temp_rtb1.Rtf, Temp_rtb2.Rtf, "")


                Temp_rtb1.Dispose()
                Temp_rtb2.Dispose()

                ' The grid is only updated when the insert wrote a row, so DataGridViewX3 lists
                ' only records that exist in s0.
                If f1 > 0 Then
                    Me.DataGridViewX3.Rows.Add()
                    counter2 = counter
                    ' counter is reused. counter2 keeps the record number, and counter becomes the
                    ' new row's index. For example, a maximum of 41 gives record 42, and if the
                    ' grid then has 3 rows, row 2 gets 42 in cell 2.
                    counter = DataGridViewX3.Rows.Count - 1
                    DataGridViewX3.Rows(counter).Cells(0).Value = val1
                    DataGridViewX3.Rows(counter).Cells(1).Value = val2
                    DataGridViewX3.Rows(counter).Cells(2).Value = counter2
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
    ''' Column 3 acts as a delete button. Cell 2 holds the record number written when the row was
    ''' added, and the grid row is removed only if DeleteQuery reports at least one deleted record.
    ''' </summary>
    Private Sub DataGridViewX3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX3.CellContentClick
        Dim column As Integer
        Dim row As Integer
        master.show_hide_progress(1)
        Try
            column = e.ColumnIndex
            row = e.RowIndex
            If column = 3 Then
                If row > -1 Then
                    ' Val turns an empty or non-numeric cell into 0.
                    Dim num As Integer = Val(DataGridViewX3.Rows(row).Cells(2).Value)
                    If S0TableAdapter.DeleteQuery(num) > 0 Then

                        DataGridViewX3.Rows.RemoveAt(row)

                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        master.show_hide_progress(2)
    End Sub
    ''' <summary>
    ''' Saves TextBox5 and TextBox2 as a new s0 record and lists it in DataGridViewX3; F2 also calls
    ''' it on the first tab. current_tab and column are fixed at 2, so the only real condition is
    ''' that DataGridViewX2 has a current row.
    ''' </summary>
    Private Sub f21NetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton1.Click
        Dim current_tab As Integer = 2
        Dim row As Integer
        Try
            ' CurrentRow is Nothing when the grid has no selection, so reading Index throws. That
            ' case is turned into -1, which skips the save.
            row = DataGridViewX2.CurrentRow.Index
        Catch ex As Exception
            row = -1
        End Try
        Dim column As Integer = current_tab
        Dim counter As Integer
        Dim counter2 As Integer
        Dim val1 As String = ""
        Dim val2 As String = ""
        Dim Temp_rtb1 As Windows.Forms.RichTextBox
        Dim Temp_rtb2 As Windows.Forms.RichTextBox
        master.show_hide_progress(1)
        Try
            If current_tab = 2 Then

                ' Same numbering as the other save paths: the highest number plus one, or 1 on an
                ' empty table.
                counter = S0TableAdapter.max_num.GetValueOrDefault + 1

                If column > -1 And row > -1 Then
                    val1 = TextBox5.Text
                    val2 = TextBox2.Text
                    Temp_rtb1 = New Windows.Forms.RichTextBox 'Word
                    Temp_rtb2 = New Windows.Forms.RichTextBox 'Mean
                    Temp_rtb1.Text = val1
                    Temp_rtb2.Text = val2

                    Dim f1 As Integer = S0TableAdapter.Insert(counter, val1, _
                                                    "", val2, master.current_date_read() _
                                                   , Format(Now, "HH:mm"), "", "", "", "" _
                                                   , "", "", "", master.current_user_read() _
                                                   , current_user_code_read(), current_date_read(), Format(Now, "HH:mm:ss"), sett_reader2(8) _
                                                   , Val(sett_reader2(7)), "آماده حفظ", 0, Temp_rtb1.Rtf, Temp_rtb2.Rtf, "")
                    Temp_rtb1.Dispose()
                    Temp_rtb2.Dispose()


                    ' The echoed row stores the record number in cell 2 so the DataGridViewX3
                    ' delete column can find it later.
                    If f1 > 0 Then
                        Me.DataGridViewX3.Rows.Add()
                        counter2 = counter
                        counter = DataGridViewX3.Rows.Count - 1
                        DataGridViewX3.Rows(counter).Cells(0).Value = val1
                        DataGridViewX3.Rows(counter).Cells(1).Value = val2
                        DataGridViewX3.Rows(counter).Cells(2).Value = counter2
                    End If


                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        master.show_hide_progress(2)
    End Sub

    Private Sub f61ButtonItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem12.Click
        ' Speaks the word box on the first tab through the shared tts object. F6 on tab 0 also
        ' runs this.
        voice_sett_reader(tts, TextBox5.Text)
    End Sub

    Private Sub f71ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        ' Speaks the meaning box on the first tab; F7 on tab 0 also runs this.
        voice_sett_reader(tts, TextBox2.Text)
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem13.Click
        ' Opens the speech settings window modally. Settings are read again the next time text is
        ' spoken.
        Dim sett_form As New speech_setting
        sett_form.ShowDialog()
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Dim sett_form As New speech_setting
        sett_form.ShowDialog()

    End Sub

    ''' <summary>
    ''' Second-tab version of the save. It takes TextBox6 and TextBox3, requires a current row in
    ''' DataGridViewX1, and also adds the result to DataGridViewX3.
    ''' </summary>
    Private Sub f22NetButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton2.Click
        Dim current_tab As Integer = 2
        Dim row As Integer
        Try
            row = DataGridViewX1.CurrentRow.Index
        Catch ex As Exception
            row = -1
        End Try
        Dim column As Integer = current_tab
        Dim counter As Integer
        Dim counter2 As Integer
        Dim val1 As String = ""
        Dim val2 As String = ""
        Dim Temp_rtb1 As Windows.Forms.RichTextBox
        Dim Temp_rtb2 As Windows.Forms.RichTextBox
        master.show_hide_progress(1)
        Try
            If current_tab = 2 Then

                ' Numbers are taken from the same s0 maximum as the first tab, so both tabs share
                ' one sequence.
                counter = S0TableAdapter.max_num.GetValueOrDefault + 1

                If column > -1 And row > -1 Then
                    val1 = TextBox6.Text
                    val2 = TextBox3.Text
                    Temp_rtb1 = New Windows.Forms.RichTextBox 'Word
                    Temp_rtb2 = New Windows.Forms.RichTextBox 'Mean
                    Temp_rtb1.Text = val1
                    Temp_rtb2.Text = val2

                    Dim f1 As Integer = S0TableAdapter.Insert(counter, val1, _
                                                    "", val2, master.current_date_read() _
                                                   , Format(Now, "HH:mm"), "", "", "", "" _
                                                   , "", "", "", master.current_user_read() _
                                                   , current_user_code_read(), current_date_read(), Format(Now, "HH:mm:ss"), sett_reader2(8) _
                                                   , Val(sett_reader2(7)), "آماده حفظ", 0, Temp_rtb1.Rtf, Temp_rtb2.Rtf, "")
                    Temp_rtb1.Dispose()
                    Temp_rtb2.Dispose()


                    ' Row index and record number are split across counter and counter2 exactly as
                    ' in the first-tab save.
                    If f1 > 0 Then
                        Me.DataGridViewX3.Rows.Add()
                        counter2 = counter
                        counter = DataGridViewX3.Rows.Count - 1
                        DataGridViewX3.Rows(counter).Cells(0).Value = val1
                        DataGridViewX3.Rows(counter).Cells(1).Value = val2
                        DataGridViewX3.Rows(counter).Cells(2).Value = counter2
                    End If


                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        master.show_hide_progress(2)
    End Sub

    Private Sub f62ButtonItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem8.Click
        ' Speaks the second tab's word box; F6 on tab 1 also runs this.
        voice_sett_reader(tts, TextBox6.Text)
    End Sub

    Private Sub f72ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        ' Speaks the second tab's meaning box; F7 on tab 1 also runs this.
        voice_sett_reader(tts, TextBox3.Text)
    End Sub

    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        ' Stops any speech in progress, the same as F9.
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem6.Click
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem10.Click
        Dim sett_form As New speech_setting
        sett_form.ShowDialog()
    End Sub

    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        Dim sett_form As New speech_setting
        sett_form.ShowDialog()

    End Sub

    ''' <summary>
    ''' Same delete pattern as DataGridViewX3: column 3 deletes the s0 record whose number is in
    ''' cell 2, and the grid row is removed only after the delete succeeds.
    ''' </summary>
    Private Sub DataGridViewX4_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX4.CellContentClick
        Dim column As Integer
        Dim row As Integer
        master.show_hide_progress(1)
        Try
            column = e.ColumnIndex
            row = e.RowIndex
            If column = 3 Then
                If row > -1 Then
                    Dim num As Integer = Val(DataGridViewX4.Rows(row).Cells(2).Value)
                    If S0TableAdapter.DeleteQuery(num) > 0 Then

                        DataGridViewX4.Rows.RemoveAt(row)

                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        master.show_hide_progress(2)
    End Sub

    Private Sub TabControl2_SelectedTabChanged(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles TabControl2.SelectedTabChanged
        ' Reloads s0 with status code 0 rows on each inner tab change, but only while the outer
        ' TabControl1 is on its first tab.
        If TabControl1.SelectedIndex = 0 Then
            S0TableAdapter.FillBy_status_code(Me.Dics_ds.s0, 0)
        End If
    End Sub

    Private Sub TabControl2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.Click

    End Sub
End Class
