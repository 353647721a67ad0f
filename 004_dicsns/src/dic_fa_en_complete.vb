' A dictionary lookup form with two tabs. Each tab searches the dic_farsi_en_complete table into
' DataSet1 as the user types, by word or by meaning, and lets the user save an entry into the s0
' table through S0TableAdapter. Saved entries are echoed into DataGridViewX3 with their new id in
' cell 2. The delete handlers read that id back to remove the row from both the table and the
' grid. Function keys route to the save and speech handlers of whichever tab is selected, and
' speech goes through the shared tts object and voice_sett_reader.
Imports System.Data.SqlClient.SqlConnection
Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class dic_fa_en_complete


    
    ''' <summary>
    ''' Live search by word, run on every edit. Text shorter than two characters returns without
    ''' querying, so the grid keeps the previous results. With CheckBox1 checked, "ab" becomes the
    ''' pattern "%ab%" and matches anywhere; otherwise "ab%" matches only words starting with "ab".
    ''' Query errors are swallowed, and Panel4 is hidden on every exit path.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Panel4.Show()
        Try
            If TextBox1.Text.Length < 2 Then
                Panel4.Hide()
                Exit Sub
            End If

            If CheckBox1.Checked Then
                Me.Dic_farsi_en_completeTableAdapter.FillByword(Me.DataSet1.dic_farsi_en_complete, "%" & TextBox1.Text & "%")

            Else
                Me.Dic_farsi_en_completeTableAdapter.FillByword(Me.DataSet1.dic_farsi_en_complete, TextBox1.Text & "%")
            End If


        Catch ex As Exception

        End Try
        Panel4.Hide()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Same flow as the word search, but it queries by meaning through FillBy_mean, with CheckBox2
    ''' choosing between a contains pattern and a prefix pattern.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Panel4.Show()
        Try
            If TextBox4.Text.Length < 2 Then
                Panel4.Hide()
                Exit Sub
            End If

            If CheckBox2.Checked Then
                Me.Dic_farsi_en_completeTableAdapter.FillBy_mean(Me.DataSet1.dic_farsi_en_complete, "%" & TextBox4.Text & "%")

            Else
                Me.Dic_farsi_en_completeTableAdapter.FillBy_mean(Me.DataSet1.dic_farsi_en_complete, TextBox4.Text & "%")
            End If


        Catch ex As Exception

        End Try
        Panel4.Hide()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Switching tabs empties the shared result table first so hits from one search direction are
    ''' not shown under the other. It then passes a fixed code per tab to
    ''' master.lang_changer_selectable. Tab indexes other than 0 and 1 only clear the table.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        Try
            Me.DataSet1.dic_farsi_en_complete.Clear()
        Catch ex As Exception

        End Try
        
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


    ''' <summary>
    ''' Escape closes the form, and F9 stops speech on either tab. F2, F6 and F7 call the save,
    ''' speak-word and speak-meaning handlers of tab 0 or tab 1 directly; with any other tab
    ''' selected they do nothing.
    ''' </summary>
    Private Sub dic_fa_en_complete_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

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

    ''' <summary>
    ''' Assigns the button library's license properties when the form loads; any failure here is
    ''' ignored.
    ''' </summary>
    Private Sub dic_fa_en_complete_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Softgroup.NetButton.License.LicenseKey = "YOUR-NETBUTTON-LICENSE-KEY"
            Softgroup.NetButton.License.LicenseName = "Sample Licensee"
            Softgroup.NetButton.License.LicenseUser = "licensee@company.example"
        Catch ex As Exception

        End Try

    End Sub


    '************************************
    'dic_fa_en
    '************************************

    Private Sub new_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_butt.Click

        ' Toggles between two fixed heights. A height of 700 shrinks to 455, and exactly 455 grows
        ' to 608. Any other height, for example 500, is left unchanged.
        Dim ss As Size
        ss = Me.Size

        If ss.Height > 600 Then
            Me.Size = New Size(Me.Width, 455)
        Else
            If ss.Height = 455 Then
                Me.Size = New Size(Me.Width, 608)
            End If
        End If
        
    End Sub

    ''' <summary>
    ''' Saves the entry only when a cell in column 2 is clicked. The saved text comes from
    ''' word_arabi and TextBox2, not from the clicked row.
    ''' </summary>
    Private Sub DataGridViewX2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX2.CellContentClick
        Dim curent_col As Integer = e.ColumnIndex
        Dim curent_inx As Integer = e.RowIndex
        Dim tmp_str1 As String = ""
        Dim tmp_str2 As String = ""
        master.show_hide_progress(1)
        Try
        If curent_col = 2 Then
            ' The new id is the table's maximum plus one. If max_num returns null,
            ' GetValueOrDefault gives 0, so the first entry gets id 1.
            Dim num As Integer = Me.S0TableAdapter.max_num().GetValueOrDefault + 1
            If curent_col > -1 And curent_inx > -1 Then
                tmp_str1 = word_arabi.Text
                tmp_str2 = TextBox2.Text
                

                ' Temporary RichTextBoxes convert the two plain strings to RTF for the rich text
                ' columns of the insert; they are disposed right after.
                Dim rt1 As New RichTextBox
                Dim rt2 As New RichTextBox

                rt1.Text = tmp_str1
                rt2.Text = tmp_str2

                Dim q As Integer = Me.S0TableAdapter.Insert(num, tmp_str1, "", tmp_str2, master.current_date_read, Format(Now, "HH:mm"), "", "", "", "", "", "", "", master.current_user_read, CType(master.current_user_code_read(), Integer), master.current_date_read, Format(Now, "HH:mm:ss"), master.sett_reader2(8), CType(Val(master.sett_reader2(7)), Integer), "آماده حفظ", 0, rt1.Rtf, rt2.Rtf, "")
                rt1.Dispose()
                rt2.Dispose()

                ' Insert returns the affected row count, so the grid is only updated when the
                ' database actually stored the row.
                If q > 0 Then
                    Dim zn As Integer = num

                    Me.DataGridViewX3.Rows.Add()
                    ' num is reused as a row index, so zn keeps the id. For example, id 42 added
                    ' to a grid of 3 rows lands at index 3 with 42 in cell 2, which the delete
                    ' handler later reads.
                    num = Me.DataGridViewX3.Rows.Count - 1
                    Me.DataGridViewX3.Rows(num).Cells(0).Value = tmp_str1
                    Me.DataGridViewX3.Rows(num).Cells(1).Value = tmp_str2
                    Me.DataGridViewX3.Rows(num).Cells(2).Value = zn

                End If

            End If


        End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Runs after the Try block, so the progress indicator is hidden whether or not the insert
        ' failed.
        master.show_hide_progress(2)
    End Sub

    Private Sub DataGridViewX1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellContentClick

    End Sub
   
    ''' <summary>
    ''' Column 3 acts as the delete button. The row's id is read from cell 2, and Val turns an empty
    ''' cell into 0.
    ''' </summary>
    Private Sub DataGridViewX3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX3.CellContentClick

        master.show_hide_progress(1)
        Try
            Dim curent_col As Integer = e.ColumnIndex
            Dim curent_inx As Integer = e.RowIndex

            If curent_col = 3 Then
                If curent_inx > -1 Then

                    Dim idd As Integer = Val(Me.DataGridViewX3.Rows(curent_inx).Cells(2).Value)
                    ' The grid row is removed only if DeleteQuery reports at least one deleted
                    ' record, which keeps the grid matching the table.
                    If Me.S0TableAdapter.DeleteQuery(idd) > 0 Then
                        Me.DataGridViewX3.Rows.RemoveAt(curent_inx)
                    End If

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        master.show_hide_progress(2)
        
    End Sub

    ''' <summary>
    ''' Keyboard and button path for saving on tab 0. Column 2 is fixed so the shared save logic
    ''' always runs.
    ''' </summary>
    Private Sub f21NetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton1.Click
        Dim curent_col As Integer = 2
        Dim curent_inx As Integer
        Try
            ' With no current row, CurrentRow is Nothing and the resulting exception sets the
            ' index to -1. That skips the insert, although max_num is still queried.
            curent_inx = Me.DataGridViewX2.CurrentRow.Index
        Catch ex As Exception
            curent_inx = -1
        End Try


        Dim tmp_str1 As String = ""
        Dim tmp_str2 As String = ""
        master.show_hide_progress(1)
        Try
            If curent_col = 2 Then
                Dim num As Integer = Me.S0TableAdapter.max_num().GetValueOrDefault + 1
                If curent_col > -1 And curent_inx > -1 Then
                    ' The saved word and meaning are taken from TextBox5 and TextBox2; the
                    ' selected grid row only acts as a guard.
                    tmp_str1 = TextBox5.Text
                    tmp_str2 = TextBox2.Text

                    Dim rt1 As New RichTextBox
                    Dim rt2 As New RichTextBox

                    rt1.Text = tmp_str1
                    rt2.Text = tmp_str2

                    Dim q As Integer = Me.S0TableAdapter.Insert(num, tmp_str1, "", tmp_str2, master.current_date_read, Format(Now, "HH:mm"), "", "", "", "", "", "", "", master.current_user_read, CType(master.current_user_code_read(), Integer), master.current_date_read, Format(Now, "HH:mm:ss"), master.sett_reader2(8), CType(Val(master.sett_reader2(7)), Integer), "آماده حفظ", 0, rt1.Rtf, rt2.Rtf, "")
                    rt1.Dispose()
                    rt2.Dispose()

                    If q > 0 Then
                        Dim zn As Integer = num

                        Me.DataGridViewX3.Rows.Add()
                        num = Me.DataGridViewX3.Rows.Count - 1
                        Me.DataGridViewX3.Rows(num).Cells(0).Value = tmp_str1
                        Me.DataGridViewX3.Rows(num).Cells(1).Value = tmp_str2
                        Me.DataGridViewX3.Rows(num).Cells(2).Value = zn

                    End If

                End If


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        master.show_hide_progress(2)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Speaks the tab 0 word through the shared tts engine; F6 reaches this handler as well.
    ''' </summary>
    Private Sub f61ButtonItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem12.Click
        voice_sett_reader(tts, TextBox5.Text)
    End Sub

    ''' <summary>
    ''' Speaks the tab 0 meaning, and is also reached through F7.
    ''' </summary>
    Private Sub f71ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        voice_sett_reader(tts, TextBox2.Text)
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        tts.StopTTS()
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        tts.StopTTS()
    End Sub

    ''' <summary>
    ''' Opens the speech settings dialog modally, so the form waits until it closes.
    ''' </summary>
    Private Sub ButtonItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem13.Click
        Dim g As New dics_ns.speech_setting
        g.ShowDialog()
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Dim g As New dics_ns.speech_setting
        g.ShowDialog()
    End Sub


    '************************************
    'dic_fa_en
    '************************************

    Private Sub f22NetButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton2.Click

        ' Same save flow as tab 0, guarded by a selected row in DataGridViewX1. The text is read
        ' from TextBox6 and TextBox3, and the result is appended to DataGridViewX3.
        Dim curent_col As Integer = 2
        Dim curent_inx As Integer
        Try
            curent_inx = Me.DataGridViewX1.CurrentRow.Index
        Catch ex As Exception
            curent_inx = -1
        End Try


        Dim tmp_str1 As String = ""
        Dim tmp_str2 As String = ""
        master.show_hide_progress(1)
        Try
            If curent_col = 2 Then
                Dim num As Integer = Me.S0TableAdapter.max_num().GetValueOrDefault + 1
                If curent_col > -1 And curent_inx > -1 Then
                    tmp_str1 = TextBox6.Text
                    tmp_str2 = TextBox3.Text

                    Dim rt1 As New RichTextBox
                    Dim rt2 As New RichTextBox

                    rt1.Text = tmp_str1
                    rt2.Text = tmp_str2

                    Dim q As Integer = Me.S0TableAdapter.Insert(num, tmp_str1, "", tmp_str2, master.current_date_read, Format(Now, "HH:mm"), "", "", "", "", "", "", "", master.current_user_read, CType(master.current_user_code_read(), Integer), master.current_date_read, Format(Now, "HH:mm:ss"), master.sett_reader2(8), CType(Val(master.sett_reader2(7)), Integer), "آماده حفظ", 0, rt1.Rtf, rt2.Rtf, "")
                    rt1.Dispose()
                    rt2.Dispose()

                    If q > 0 Then
                        Dim zn As Integer = num

                        Me.DataGridViewX3.Rows.Add()
                        num = Me.DataGridViewX3.Rows.Count - 1
                        Me.DataGridViewX3.Rows(num).Cells(0).Value = tmp_str1
                        Me.DataGridViewX3.Rows(num).Cells(1).Value = tmp_str2
                        Me.DataGridViewX3.Rows(num).Cells(2).Value = zn

                    End If

                End If


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        master.show_hide_progress(2)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Speaks the tab 1 word, and is also reached through F6.
    ''' </summary>
    Private Sub f62ButtonItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem8.Click
        voice_sett_reader(tts, TextBox6.Text)
    End Sub

    ''' <summary>
    ''' Speaks the tab 1 meaning, and is also reached through F7.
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

    Private Sub ButtonItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem10.Click
        Dim g As New dics_ns.speech_setting
        g.ShowDialog()
    End Sub

    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        Dim g As New dics_ns.speech_setting
        g.ShowDialog()
    End Sub

    ''' <summary>
    ''' Delete handler for DataGridViewX4, with the same column 3 button and cell 2 id convention as
    ''' DataGridViewX3.
    ''' </summary>
    Private Sub DataGridViewX4_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX4.CellContentClick
        master.show_hide_progress(1)
        Try
            Dim curent_col As Integer = e.ColumnIndex
            Dim curent_inx As Integer = e.RowIndex

            If curent_col = 3 Then
                If curent_inx > -1 Then

                    Dim idd As Integer = Val(Me.DataGridViewX4.Rows(curent_inx).Cells(2).Value)
                    If Me.S0TableAdapter.DeleteQuery(idd) > 0 Then
                        Me.DataGridViewX4.Rows.RemoveAt(curent_inx)
                    End If

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        master.show_hide_progress(2)

    End Sub

    ''' <summary>
    ''' Reloads s0 rows whose status code is 0 into Dics_ds, but only while TabControl1 is on its
    ''' first tab.
    ''' </summary>
    Private Sub TabControl2_SelectedTabChanged(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles TabControl2.SelectedTabChanged
        If Me.TabControl1.SelectedIndex = 0 Then
            Me.S0TableAdapter.FillBy_status_code(Me.Dics_ds.s0, 0)
        End If

    End Sub

    Private Sub TabControl2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.Click

    End Sub
   
End Class
