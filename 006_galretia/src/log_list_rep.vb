''' <summary>
''' A form that reports log_list rows within a date range and can print them. Loading restores the
''' grid layout and binds DataGridView2 to Cyvoro4.log_list through Log_listBindingSource, and
''' closing saves the layout again under the form's name. F9 or Button1 checks the two date boxes
''' and calls customer_data_loader. That method clears the table, merges the rows matched by the SQL
''' filter, sorts them by log_date and shows the row count. F8 or Button2 prints what that method
''' loaded.
''' </summary>
Public Class log_list_rep

    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any failure while saving the grid layout is ignored, so the form still closes.
        Try
            major.grid_sett_saver(DataGridView2, Me.Name)
        Catch ex As Exception

        End Try
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F9 and F8 run the same handlers as their buttons, so each key does the same checks as a
        ' click.
        Select Case e.KeyCode
            Case Keys.F9
                f9Button1_Click(sender, e)
            Case Keys.F8
                f8Button2_Click(sender, e)
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub me_rep_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The form name is the key, so the layout saved in me_FormClosing is restored here.
            major.grid_sett_loader(DataGridView2, Me.Name, Cyvoro4.log_list, True, Log_listBindingSource)
        Catch ex As Exception

        End Try

        ' Index 0 makes customer_data_loader filter only by date, with no action_type condition.
        ComboBox1.SelectedIndex = 0

    End Sub

    Private Sub f8Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim param1 As String, param2 As String, param3 As String, param4 As String
        ' An empty grid shows a message and returns before the print dialog is built.
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", vbInformation + vbOKOnly, "")
            Exit Sub
        End If

        Dim ps As New print_select
        param1 = "از تاریخ: " & from_date.Text
        param2 = "تا تاریخ: " & to_date.Text
        param3 = "تاریخ گزارش: " & major.current_date_read("olampus")
        param4 = "گزارش " & Me.Text

        ' The print settings go in the Tag as eleven fields joined by "@", so their order matters.
        ps.Tag = Cyvoro4.log_list.TableName & "@" & "ID<1100" & "@" & My.Settings.mainConnectionString & "@" & param4 & "@" & "p" & "@" & "True" & "@" & param1 & "@" & param2 & "@" & param3 & "@" & "True" & "@" & "ASC,num"
        major.grid_print_data_to_xml(Cyvoro4, Cyvoro4.log_list.TableName)
        major.sett_writer2_all(26, "\data\help\movie\data\tutorial\1002\5.wmv", "olampus")
        ps.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        from_date.Text = major.current_date_read(soft_title)
        to_date.Text = major.current_date_read(soft_title)
    End Sub
    Private Sub f9Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Or evaluates both checks, and one bad box is enough to stop the load.
        If major.date_mask_is_full(from_date.Text) = False Or major.date_mask_is_full(to_date.Text) = False Then
            MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", vbInformation + vbOKOnly, "")
            Exit Sub
        End If

        customer_data_loader(from_date.Text, to_date.Text)
    End Sub
    Public Sub customer_data_loader(ByVal d1 As String, ByVal d2 As String)
        Dim b As String
        major.show_hide_progress(1, "در حال پردازش اطلاعات")
        ' Clearing first means Merge gives only the rows for the current range, with none left
        ' over from an earlier search.
        Cyvoro4.log_list.Clear()

        Try
            If ComboBox1.SelectedIndex = 0 Then
                ' Quotes are doubled inside each literal, so an input of a'b becomes 'a''b'.
                b = "([log_date] BETWEEN  '" & Replace(d1, "'", "''") & "'  AND  '" & Replace(d2, "'", "''") & "')"
            Else
                b = "([log_date] BETWEEN  '" & Replace(d1, "'", "''") & "'  AND  '" & Replace(d2, "'", "''") & "')" & "  AND  (action_type ='" & Replace(ComboBox1.Text, "'", "''") & "')"
            End If
            Cyvoro4.log_list.Merge(major.sql_table_return_query("log_list", "log_list.*", b, My.Settings.mainConnectionString))

        Catch ex As Exception
            ' The progress display is hidden and the error is shown, but execution goes on to the
            ' sort and the count.
            major.show_hide_progress(2, "در حال پردازش اطلاعات")
            major.msg(ex.ToString)

        End Try
        Try

            ' This sort still runs when the query failed, and then it works on the cleared table.
            major.dt_datatable_merger(Cyvoro4.log_list, "log_date ASC", "")
        Catch ex As Exception
            major.show_hide_progress(2, "در حال پردازش اطلاعات")
            major.msg(ex.ToString)


        End Try
        row_countt.Text = "تعداد ردیف: " & Cyvoro4.log_list.Rows.Count.ToString
        major.show_hide_progress(2, "در حال پردازش اطلاعات")
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' Checked fixes the range from the constant start date to the current date and locks
            ' the date inputs and Button4.
            from_date.Text = "1301/01/01"
            to_date.Text = major.current_date_read("olampus")
            from_date.Enabled = False
            to_date.Enabled = False
            Button4.Enabled = False
        Else
            from_date.Text = "1300/00/00"
            to_date.Text = "1300/00/00"
            from_date.Enabled = True
            to_date.Enabled = True
            Button4.Enabled = True
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            ' Plays the movie only if the path computed from the Tag exists, and ignores any
            ' exception.
            If IO.File.Exists(major.dt_compute_to_string(Me.Tag)) Then
                major.movie_player(Me.Tag.ToString)
            Else
                MsgBox("فایل راهنما برای این قسمت  در دسترس نیست", vbInformation + vbOKOnly, "")
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
