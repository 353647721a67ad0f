''' <summary>
''' Shows the alarm_book table of the Cyvoro dataset through Alarm_bookBindingSource and drives a
''' new, edit, delete, save and cancel cycle from toolbar buttons and function keys. Each action
''' switches the buttons through major.butt_show_hide: "new_edit" when work starts and "save_cancel"
''' when it ends. Saving is the only path that writes rows back through Alarm_bookTableAdapter.
''' Loading, reloading and new rows all first call major.user_info4 to refresh the operator labels,
''' whose text then feeds the fill queries and the new row's masked box.
''' </summary>
Public Class alarm_book
    Private Sub f2ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_button.Click
        ' Takes the highest stored number from max_nummm, or 0 when the query returns no value. It
        ' is passed to major.newbutt with the constant 1001 to fill NumTextBox of the added row.
        Dim ii As Integer = Alarm_bookTableAdapter.max_nummm().GetValueOrDefault()
        major.newbutt(Alarm_bookBindingSource, Cyvoro.alarm_book, NumTextBox, ii, 1001)
        major.butt_show_hide(new_button, True, edit_button, True, delete_butt, True, save_button, True, cancel_button, True, GroupBox1, True, "new_edit")
        ' The new handler and the edit handler both reset this box to "no", so editing an existing
        ' row overwrites whatever it showed before.
        AlarmTextBox.Text = "no"
        MaskedTextBox1.Text = ""
        ' user_info4 must run before the copy below, so the masked box gets the label's refreshed
        ' text rather than what the label held since load.
        major.user_info4(Operator_name, Operator_num, Label1, Label2)
        MaskedTextBox1.Text = Label1.Text
        MaskedTextBox1.Focus()
    End Sub
    Private Sub f3ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_button.Click
        major.butt_show_hide(new_button, True, edit_button, True, delete_butt, True, save_button, True, cancel_button, True, GroupBox1, True, "new_edit")
        AlarmTextBox.Text = "no"
        ' The buttons are switched before major.editbutt receives the binding source and table.
        major.editbutt(Alarm_bookBindingSource, Cyvoro.alarm_book)
    End Sub
    Private Sub f6ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_button.Click
        major.butt_show_hide(new_button, True, edit_button, True, delete_butt, True, save_button, True, cancel_button, True, GroupBox1, True, "save_cancel")
        ' The buttons go back to "save_cancel" before major.cancelbutt receives the binding source
        ' and table.
        major.cancelbutt(Alarm_bookBindingSource, Cyvoro.alarm_book)
    End Sub
    Private Sub f5ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_button.Click
        ' Mode 1 is paired with mode 2 at the end of the handler. Because the Catch handles every
        ' exception, mode 2 runs whether the save succeeds or fails.
        major.show_hide_progress(1)
        Try

            ' Nothing is written unless AllowNew is true. This handler clears the flag at its end,
            ' so a second save writes nothing unless something sets it again.
            If Alarm_bookBindingSource.AllowNew Then
                ' Every bound box and label is written into the row first, as EndEdit does on Windows
                ' (Mono's writes only the boxes that were left, not the key or the user's labels).
                For Each b As Binding In Alarm_bookBindingSource.CurrencyManager.Bindings
                    b.WriteValue()
                Next
                Alarm_bookBindingSource.EndEdit()
                ' GetChanges returns Nothing when no row is added, modified or deleted, so the
                ' database round trip is skipped.
                If Cyvoro.alarm_book.GetChanges IsNot Nothing Then
                    Alarm_bookTableAdapter.Update(Cyvoro.alarm_book)
                    ' After Update, the rows are marked unchanged, so a later RejectChanges cannot
                    ' roll them back.
                    Cyvoro.alarm_book.AcceptChanges()
                    bb = True '''''''''bacrup be true 
                End If
            End If
        Catch ex As Exception
            major.msg(ex.ToString)
            ' Any failure drops every pending change in the table and restores the original
            ' values, not only the row being saved.
            Cyvoro.alarm_book.RejectChanges()
        End Try

        ' This runs after success and failure alike, returning the buttons to their idle
        ' "save_cancel" state.
        major.butt_show_hide(new_button, True, edit_button, True, delete_butt, True, save_button, True, cancel_button, True, GroupBox1, True, "save_cancel")
        Alarm_bookBindingSource.AllowNew = False
        major.show_hide_progress(2)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New alarm_shower
        frm.Show()
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so these keys reach the form first. They call the handlers directly; F2 to
    ''' F6 act only while the matching toolbar button is enabled.
    ''' </summary>
    Private Sub alarm_book_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                If new_button.Enabled Then f2ToolStripButton4_Click(sender, e)
            Case Keys.F3
                If edit_button.Enabled Then f3ToolStripButton1_Click(sender, e)
            Case Keys.F4
                If delete_butt.Enabled Then f4ToolStripButton1_Click(sender, e)
            Case Keys.F5
                If save_button.Enabled Then f5ToolStripButton2_Click(sender, e)
            Case Keys.F6
                If cancel_button.Enabled Then f6ToolStripButton3_Click(sender, e)
            Case Keys.F7
                f7ToolStripDropDownButton1_Click(sender, e)
            Case Keys.Escape
                Me.Close()
        End Select
        ' Runs after every key, including those handled above and Escape after Close. It is passed
        ' the group box, the focused control and the two colours.
        major.foco(e, Me.GroupBox1, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))
    End Sub


    Private Sub alarm_book_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            major.user_info4(Operator_name, Operator_num, Label1, Label2)
            ' Val turns non-numeric text such as "-" into 0. Any failure is reported and leaves
            ' the grid as it was.
            Alarm_bookTableAdapter.FillBy_load(Cyvoro.alarm_book, Label1.Text, CInt(Val(Operator_num.Text)))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub


    Private Sub f4ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delete_butt.Click

        ' Rows.Count also counts rows already marked deleted but not yet saved.
        If Cyvoro.alarm_book.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای حذف وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        If MsgBox("آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟", MsgBoxStyle.YesNo, "اخطار جدی") = MsgBoxResult.Yes Then
            ' Delete switches to the same "new_edit" mode that new and edit use.
            major.butt_show_hide(new_button, True, edit_button, True, delete_butt, True, save_button, True, cancel_button, True, GroupBox1, True, "new_edit")

            major.deletebutt(Alarm_bookBindingSource, Cyvoro.alarm_book, delete_butt)

            ' After the deletion, the input group is locked until another action re-enables it.
            GroupBox1.Enabled = False
        Else
            Exit Sub
        End If
    End Sub


    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Overwrites whatever the new handler copied from Label1.
        MaskedTextBox1.Text = major.current_date_read("caltevex")
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            major.user_info4(Operator_name, Operator_num, Label1, Label2)
            ' Repeats the load query on demand, so the grid reflects the operator labels as they
            ' are now.
            Alarm_bookTableAdapter.FillBy_load(Cyvoro.alarm_book, Label1.Text, CInt(Val(Operator_num.Text)))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            major.user_info4(Operator_name, Operator_num, Label1, Label2)
            ' Unlike the load query, this fill passes only the operator number and not Label1's
            ' text.
            Alarm_bookTableAdapter.FillBy_user_all(Cyvoro.alarm_book, CInt(Val(Operator_num.Text)))

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub
    Private Sub f7ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.Click
        ' An enabled save button is taken as a sign of unsaved work, and printing is refused until
        ' it is saved.
        If save_button.Enabled Then
            MsgBox("کاربر گرامی: ابتدا اطلاعات را ذخیره نمایید", MsgBoxStyle.Information, "")
            Exit Sub
        ElseIf DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim frm As New print_select
        ' The Tag is one "@"-separated string: "alarm_book@num<1100@" then the connection string,
        ' then "@ لیست قرار ها @p@true@vch_2012_1".
        frm.Tag = Cyvoro.alarm_book.TableName + "@num<1100@" + My.Settings.mainConnectionString + "@ لیست قرار ها " + "@p" + "@true" + "@vch_" + "2012_1"
        ' The table's data is written out before the print dialog opens, so the dialog is shown
        ' after the export.
        major.grid_print_data_to_xml(Cyvoro, Cyvoro.alarm_book.TableName)
        ' Setting 26 is written before the dialog is shown.
        major.sett_writer2_all(26, "\data\help\movie\data\tutorial\1006\p2p_6_2_report_generator_desc.wmv", "caltevex")
        frm.ShowDialog()
    End Sub
    '---------------------------------------------------------
End Class
