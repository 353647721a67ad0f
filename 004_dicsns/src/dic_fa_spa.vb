''' <summary>
''' Runs a two-tab lookup window over the shared dic_spa2far table and lets the user turn entries
''' into new rows of the s0 card table. Typing in TextBox1 or TextBox4 refills dic_spa2far with a
''' wildcard match on its spa or fa side, and switching tabs clears it. The add paths (a click in
''' column 2 of DataGridViewX2, NetButton1, NetButton2, or F2) get the next number from
''' S0TableAdapter.max_num and insert a row holding plain and RTF copies of two texts. A successful
''' insert is mirrored into DataGridViewX3, whose number cell lets the delete handlers remove the
''' card again. Inserts and deletes are wrapped in show_hide_progress(1) and show_hide_progress(2),
''' and the speech buttons share the tts object.
''' </summary>
Public Class dic_fa_spa

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            If CheckBox1.Checked = True Then
                ' With CheckBox1 ticked the text may appear anywhere: typing "abc" gives "%abc%".
                ' Unticked, it gives "abc%", a prefix match. A failing fill is swallowed, so the
                ' user sees no message.
                Dic_spa2farTableAdapter.FillByspa(Me.DataSet1.dic_spa2far, "%" + TextBox1.Text + "%")
            Else
                Dic_spa2farTableAdapter.FillByspa(Me.DataSet1.dic_spa2far, TextBox1.Text + "%")
            End If

        Catch ex As Exception

        End Try
       
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Try
            If CheckBox2.Checked = True Then
                ' Same pattern rule as the TextBox1 search, controlled by CheckBox2 and applied
                ' through FillByfa to the fa side of the same table.
                Dic_spa2farTableAdapter.FillByfa(Me.DataSet1.dic_spa2far, "%" + TextBox4.Text + "%")
            Else
                Dic_spa2farTableAdapter.FillByfa(Me.DataSet1.dic_spa2far, TextBox4.Text + "%")
            End If
        Catch ex As Exception

        End Try
        
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            ' Both search boxes fill this one table, so clearing it drops whatever the other tab's
            ' search left behind.
            Me.DataSet1.dic_spa2far.Clear()
        Catch ex As Exception

        End Try

        Try
            ' Each tab index passes its own fixed code to lang_changer_selectable. Any index other
            ' than 0 or 1 changes nothing.
            If TabControl1.SelectedIndex = 0 Then
                lang_changer_selectable("67699721")
            End If
            If TabControl1.SelectedIndex = 1 Then
                lang_changer_selectable("69796905")
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dic_fa_spa_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Escape closes the form. F2, F6 and F7 go to the add, first-speak and second-speak
        ' handlers of whichever tab is selected. F9 stops speech on either tab.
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

    Private Sub dic_fa_spa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' License properties for the Softgroup NetButton controls are set at load. Any exception
        ' there is ignored, so the form still opens.
        Try
            ' Set your license key and license name
            Softgroup.NetButton.License.LicenseKey = "YOUR_LICENSE_KEY"
            Softgroup.NetButton.License.LicenseName = "Example Licensee"
            Softgroup.NetButton.License.LicenseUser = "licensee@licensee.example"
        Catch ex As Exception

        End Try
    End Sub
    Private Sub new_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_butt.Click
        ' Toggles between two heights. For example, 608 is above 600 and shrinks to 455, and
        ' exactly 455 grows to 608. Any other height, such as 500, is left unchanged.
        Select Case Size.Height
            Case Is > 600
                Me.Size = New Size(Me.Width, 455)
            Case 455
                Me.Size = New Size(Me.Width, 608)
        End Select
    End Sub

    ''' <summary>
    ''' Adds a card when the cell in column 2 of DataGridViewX2 is clicked. The word comes from
    ''' word_arabi and the meaning from TextBox2, not from the clicked row.
    ''' </summary>
    Private Sub DataGridViewX2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX2.CellContentClick
        Dim column As Integer = e.ColumnIndex
        Dim row As Integer = e.RowIndex
        Dim exist As Integer
        Dim num As Integer
        Dim spa As String = ""
        Dim far As String = ""
        show_hide_progress(1)
        Try

        If column = 2 Then
            ' max_num is queried before the row check, so a header click still reads the table but
            ' inserts nothing. An empty table yields Nothing and therefore number 1.
            Dim num_max As Nullable(Of Integer) = S0TableAdapter.max_num()
            num = num_max.GetValueOrDefault + 1

            ' RowIndex is -1 for header clicks, and those are skipped here.
            If column > -1 And row > -1 Then
                spa = word_arabi.Text
                far = TextBox2.Text

                ' Hidden RichTextBox controls turn the plain texts into RTF for the two rich
                ' columns of the insert. They are disposed right after the insert.
                Dim word_richtextbox As New RichTextBox
                Dim mean_richtextbox As New RichTextBox

                word_richtextbox.Text = spa
                mean_richtextbox.Text = far

                ' Argument order: number, word, an empty field, meaning, current date with HH:mm
                ' time, seven empty fields, user name and user code, date again with HH:mm:ss
                ' time, sett_reader2 index 8 as read and index 7 through Val, a fixed status text,
                ' zero, the two RTF strings, and an empty string.
                exist = S0TableAdapter.Insert(num, spa, "", far, current_date_read, _
                    Format(Now, "HH:mm"), "", "", "", "", "", "", "", current_user_read, _
                    current_user_code_read, _
                    current_date_read, Format(Now, "HH:mm:ss"), _
                    sett_reader2(8), Val(sett_reader2(7)), "آماده حفظ", 0, _
                    word_richtextbox.Rtf, mean_richtextbox.Rtf, "")
                word_richtextbox.Dispose()
                mean_richtextbox.Dispose()

                ' Insert returns the affected row count, and only a positive count lists the card.
                ' Cell 2 keeps num so the DataGridViewX3 delete handler can find the row again.
                If exist > 0 Then
                    DataGridViewX3.Rows.Add()
                    Dim ex As Integer = num
                    Dim t As Integer = DataGridViewX3.Rows.Count() - 1

                    DataGridViewX3.Rows(t).Cells(0).Value = spa
                    DataGridViewX3.Rows(t).Cells(1).Value = far
                    DataGridViewX3.Rows(t).Cells(2).Value = ex

                End If


            End If

        End If

        Catch ex As Exception
            ' Errors are shown in a message box. show_hide_progress(2) sits outside the Try, so
            ' the progress display is closed after success or failure.
            MsgBox(ex.Message)
        End Try
        show_hide_progress(2)

    End Sub

    Private Sub DataGridViewX1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellContentClick
        

    End Sub

    ''' <summary>
    ''' Column 3 is the delete cell. The number stored in cell 2 at insert time (for example 42)
    ''' goes to DeleteQuery. The grid row is removed only when at least one database row was
    ''' deleted, so the grid and the table stay in step.
    ''' </summary>
    Private Sub DataGridViewX3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX3.CellContentClick
        show_hide_progress(1)
        Try
            Dim column As Integer = e.ColumnIndex
            Dim row As Integer = e.RowIndex

            If column = 3 Then
                If row > -1 Then
                    Dim code As Integer = Val(DataGridViewX3.Rows(row).Cells(2).Value)
                    Dim delete_query As Integer = S0TableAdapter.DeleteQuery(code)
                    If delete_query > 0 Then
                        DataGridViewX3.Rows.RemoveAt(row)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        show_hide_progress(2)
    End Sub

    Private Sub f21NetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton1.Click
        ' column is fixed at 2, so only the row check can stop the insert in this copy of the
        ' cell-click logic.
        Dim column As Integer = 2
        Dim row As Integer
        Dim num As Integer


        ' With no current row, CurrentRow is Nothing and reading Index throws. The catch turns
        ' that into -1, which later blocks the insert.
        Try
            row = DataGridViewX2.CurrentRow.Index
        Catch ex As Exception
            row = -1
        End Try

        Dim spa As String = ""
        Dim far As String = ""
        show_hide_progress(1)
        Try
            If column = 2 Then
                Dim num_max As Nullable(Of Integer) = S0TableAdapter.max_num()
                ' The new card number is one past the largest existing num; for example, max 41
                ' gives 42. While the card table is empty, max_num is Nothing and the first card gets 1.
                num = num_max.GetValueOrDefault + 1

                If column > -1 And row > -1 Then
                    ' Unlike the cell-click path, this path takes the word from TextBox5.
                    spa = TextBox5.Text
                    far = TextBox2.Text

                    Dim word_richtextbox As New RichTextBox
                    Dim mean_richtextbox As New RichTextBox

                    word_richtextbox.Text = spa
                    mean_richtextbox.Text = far

                    Dim exist As Integer = S0TableAdapter.Insert(num, spa, "", far, current_date_read, _
                        Format(Now, "HH:mm"), "", "", "", "", "", "", "", current_user_read, _
                        current_user_code_read, _
                        current_date_read, Format(Now, "HH:mm:ss"), _
                        sett_reader2(8), Val(sett_reader2(7)), "آماده حفظ", 0, _
                        word_richtextbox.Rtf, mean_richtextbox.Rtf, "")
                    word_richtextbox.Dispose()
                    mean_richtextbox.Dispose()



                    ' As in the cell-click path, only a positive row count from Insert adds the
                    ' card to DataGridViewX3 with its number in cell 2.
                    If exist > 0 Then
                        DataGridViewX3.Rows.Add()
                        Dim ex As Integer = num
                        Dim t As Integer = DataGridViewX3.Rows.Count() - 1

                        DataGridViewX3.Rows(t).Cells(0).Value = spa
                        DataGridViewX3.Rows(t).Cells(1).Value = far
                        DataGridViewX3.Rows(t).Cells(2).Value = ex

                    End If

                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        show_hide_progress(2)

    End Sub

    ''' <summary>
    ''' F6 on the first tab lands here and reads TextBox5 aloud through the shared tts object.
    ''' </summary>
    Private Sub f61ButtonItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem12.Click
        voice_sett_reader(tts, TextBox5.Text)
    End Sub

    ''' <summary>
    ''' F7 on the first tab lands here and reads the meaning in TextBox2.
    ''' </summary>
    Private Sub f71ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        voice_sett_reader(tts, TextBox2.Text)
    End Sub

    ''' <summary>
    ''' Stops the shared tts object, so speech started from either tab is halted.
    ''' </summary>
    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        tts.StopTTS()
    End Sub

    ''' <summary>
    ''' Opens speech_setting modally, which blocks this form until the dialog closes.
    ''' </summary>
    Private Sub ButtonItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem13.Click
        Dim fa As New speech_setting
        fa.ShowDialog()
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Dim fa As New speech_setting
        fa.ShowDialog()
    End Sub

    ''' <summary>
    ''' Second-tab counterpart of f21NetButton1_Click. It needs a current row in DataGridViewX1 and
    ''' takes its texts from TextBox6 and TextBox3, yet it still lists the new card in
    ''' DataGridViewX3.
    ''' </summary>
    Private Sub f22NetButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton2.Click
        Dim column As Integer = 2
        Dim row As Integer
        Dim num As Integer


        Try
            row = DataGridViewX1.CurrentRow.Index
        Catch ex As Exception
            row = -1
        End Try

        show_hide_progress(1)

        Try
            If column = 2 Then
                Dim num_max As Nullable(Of Integer) = S0TableAdapter.max_num()
                ' Numbering matches the first tab: one past max_num, or 1 when max_num is Nothing.
                ' Both tabs therefore draw from one sequence.
                num = num_max.GetValueOrDefault + 1

                If column > -1 And row > -1 Then
                    Dim spa As String = TextBox6.Text
                    Dim far As String = TextBox3.Text

                    Dim word_richtextbox As New RichTextBox
                    Dim mean_richtextbox As New RichTextBox

                    word_richtextbox.Text = spa
                    mean_richtextbox.Text = far

                    Dim exist As Integer = S0TableAdapter.Insert(num, spa, "", far, current_date_read, _
                        Format(Now, "HH:mm"), "", "", "", "", "", "", "", current_user_read, _
                        current_user_code_read, _
                        current_date_read, Format(Now, "HH:mm:ss"), _
                        sett_reader2(8), Val(sett_reader2(7)), "آماده حفظ", 0, _
                        word_richtextbox.Rtf, mean_richtextbox.Rtf, "")
                    word_richtextbox.Dispose()
                    mean_richtextbox.Dispose()

                    If exist > 0 Then
                        DataGridViewX3.Rows.Add()
                        Dim ex As Integer = num
                        Dim t As Integer = DataGridViewX3.Rows.Count() - 1

                        DataGridViewX3.Rows(t).Cells(0).Value = spa
                        DataGridViewX3.Rows(t).Cells(1).Value = far
                        DataGridViewX3.Rows(t).Cells(2).Value = ex

                    End If

                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        show_hide_progress(2)
    End Sub

    ''' <summary>
    ''' F6 on the second tab lands here and reads TextBox6 aloud.
    ''' </summary>
    Private Sub f62ButtonItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem8.Click
        voice_sett_reader(tts, TextBox6.Text)
    End Sub

    ''' <summary>
    ''' F7 on the second tab lands here and reads TextBox3.
    ''' </summary>
    Private Sub f72ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        voice_sett_reader(tts, TextBox3.Text)
    End Sub

    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem6.Click
        tts.StopTTS()
    End Sub

    ''' <summary>
    ''' Same modal speech_setting dialog as on the first tab.
    ''' </summary>
    Private Sub ButtonItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem10.Click
        Dim fa As New speech_setting
        fa.ShowDialog()
    End Sub

    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        Dim fa As New speech_setting
        fa.ShowDialog()
    End Sub


    ''' <summary>
    ''' Same delete rule as for DataGridViewX3, applied to DataGridViewX4: column 3 deletes the card
    ''' whose number is in cell 2. The row leaves the grid only after a positive DeleteQuery count.
    ''' </summary>
    Private Sub DataGridViewX4_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX4.CellContentClick
        show_hide_progress(1)
        Try
            Dim column As Integer = e.ColumnIndex
            Dim row As Integer = e.RowIndex

            If column = 3 Then
                If row > -1 Then
                    Dim code As Integer = Val(DataGridViewX4.Rows(row).Cells(2).Value)
                    Dim delete_query As Integer = S0TableAdapter.DeleteQuery(code)
                    If delete_query > 0 Then
                        DataGridViewX4.Rows.RemoveAt(row)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        show_hide_progress(2)
    End Sub

    ''' <summary>
    ''' While the first outer tab is showing, each inner-tab change reloads Dics_ds.s0 through
    ''' FillBy_status_code with status code 0. On the second outer tab, nothing is reloaded.
    ''' </summary>
    Private Sub TabControl2_SelectedTabChanged(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles TabControl2.SelectedTabChanged
        If TabControl1.SelectedIndex = 0 Then
            S0TableAdapter.FillBy_status_code(Dics_ds.s0, 0)
        End If
    End Sub

    Private Sub TabControl2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.Click

    End Sub
End Class
