' Manages the files attached to one parent record. Users add files by browsing or scanning, rename
' or remove them, view, print or open them with the shell, and save them all into a
' password-protected zip whose contents can be exported to a folder. The form's Tag supplies the
' parent name and number, which also name the zip, plus a versioning flag read on load. Edits live
' only in ThumbnailView1 until att_saver rebuilds the archive. An enabled save_butt marks unsaved
' work, and save_checker uses it to block most item actions until a save.
Imports Atalasoft.Imaging

Public Class attachment_new
    ''' <summary>
    ''' Archive shared by att_saver and coppier: att_saver creates and opens it, then coppier adds
    ''' each entry to it.
    ''' </summary>
    Dim ff As New C1.C1Zip.C1ZipFile
    Dim fs As New galretia.ini_reader.IniReader("")

    ''' <summary>
    ''' Adds one user-picked file: asks for a title, then shows images as real thumbnails and other
    ''' files as generated text thumbnails.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button12.Click
        oo.ShowDialog()
        Try
            If oo.FileName <> "" Then
                Dim file_add As String = oo.FileName
                If IO.File.Exists(file_add) Then
                    pic_name_title.title_TextBox1.Text = ""
                    ' Clears the title and preselects the last ComboBox1 entry so every add starts
                    ' from the same defaults.
                    pic_name_title.ComboBox1.SelectedIndex = pic_name_title.ComboBox1.Items.Count - 1
100:
                    ' Label 100 reshows the title dialog until a non-empty title is entered;
                    ' cancelling leaves the list unchanged.
                    pic_name_title.ShowDialog()
                    If pic_name_title.DialogResult = Windows.Forms.DialogResult.OK Then
                        If pic_name_title.title_TextBox1.Text = "" Then
                            MsgBox("کاربر گرامی عنوان فایل ضمیمه را انتخاب نکرده اید", MsgBoxStyle.Information)
                            GoTo 100
                        End If
                    Else
                        Exit Sub
                    End If
                    ' The extension is lowercased, so "Scan.JPG" gives ".jpg" and is handled as an
                    ' image.
                    Dim etn As String = IO.Path.GetExtension(file_add).ToLower
                    If etn = ".jpg" Or etn = ".jpeg" Or etn = ".png" Or etn = ".bmp" Or etn = ".gif" Or etn = ".tiff" Or etn = ".tif" Then
                        ThumbnailView1.Items.Add(oo.FileName, 0, pic_name_title.title_TextBox1.Text)
                    Else
                        ' Non-images get a picture drawn by pic_text_writer from the extension
                        ' over a template png. The real file path is passed as the third argument,
                        ' which att_saver and the open handler later read back from the item's
                        ' ToolTip.
                        ThumbnailView1.Items.Add(AtalaImage.FromBitmap(pic_text_writer(etn, major.pathh("\data\temp\ptt\ptt.png"), 5, 60)), pic_name_title.title_TextBox1.Text, oo.FileName)
                    End If
                    ' Enabling save marks unsaved changes; save_checker and the closing handler
                    ' both key off this state.
                    save_butt.Enabled = True
                End If
            End If
        Catch ex As Exception
            MsgBox("فایل انتخاب شده مجاز نیست" & ex.ToString, MsgBoxStyle.Information, "اخطار")
        End Try
    End Sub
    Private Sub تغییرنامضمیمهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rename_ToolStripMenuItem.Click
        If save_checker() = False Then Exit Sub
        Try
            If ThumbnailView1.FocusedItem Is Nothing = True Then
                MsgBox("کاربر گرامی: برای تغییر نام ضمیمه ای را انتخاب نکرده اید", MsgBoxStyle.Information)
                Exit Sub
            End If
            ' Prefills the dialog with the current title so the user edits rather than retypes it.
            pic_name_title.title_TextBox1.Text = ThumbnailView1.FocusedItem.Text
100:
            pic_name_title.ShowDialog()
            If pic_name_title.DialogResult = Windows.Forms.DialogResult.OK Then
                If pic_name_title.title_TextBox1.Text = "" Then
                    MsgBox("کاربر گرامی عنوان فایل ضمیمه را انتخاب نکرده اید", MsgBoxStyle.Information)
                    GoTo 100
                End If
            Else
                Exit Sub
            End If
            ' Only the displayed title changes; the underlying file and its path stay as they
            ' were.
            ThumbnailView1.FocusedItem.Text = pic_name_title.title_TextBox1.Text
            save_butt.Enabled = True
        Catch ex As Exception
            MsgBox("فایل انتخاب شده مجاز نیست" & ex.ToString, MsgBoxStyle.Information, "اخطار")
        End Try
    End Sub
    Private Sub حذفاینضمیمهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delete_ToolStripMenuItem.Click
        If save_checker() = False Then Exit Sub
        Try
            If ThumbnailView1.FocusedItem Is Nothing = True Then
                MsgBox("کاربر گرامی: ضمیمه ای را که می خواهید حذف کنید انتخاب کنید", MsgBoxStyle.Information, "توجه")
                Exit Sub
            End If
            ' The path is read before Remove, because afterwards the focused item no longer refers
            ' to it.
            Dim file_add As String = ThumbnailView1.FocusedItem.FilePath
            ThumbnailView1.Items.Remove(ThumbnailView1.FocusedItem)
            If IO.File.Exists(file_add) Then
                ' Deletes permanently, bypassing the recycle bin, shows only error dialogs, and
                ' ignores a user cancel.
                My.Computer.FileSystem.DeleteFile(file_add, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            Else

            End If
            save_butt.Enabled = True
        Catch ex As Exception
            MsgBox("فایل انتخاب شده مجاز نیست" & ex.ToString, MsgBoxStyle.Information, "اخطار")
        End Try
    End Sub
   
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim scaner As New scanner_form
        scaner.ShowDialog()
        If scaner.DialogResult = Windows.Forms.DialogResult.OK Then
            scaner_pic_loader()
        End If
    End Sub
    ''' <summary>
    ''' Adds the scanner's temp image, or a placeholder picture when no scan file exists, using
    ''' whatever title pic_name_title last held.
    ''' </summary>
    Sub scaner_pic_loader()
        major.show_hide_progress(1, "در حال آماده سازی تصویر اسکن شده")
        Try
            Dim scaner_temp As String = major.pathh("\data\temp\scaner_temp.jpg")
            If IO.File.Exists(scaner_temp) Then
                ThumbnailView1.Items.Add(scaner_temp, 0, pic_name_title.title_TextBox1.Text, "")
            Else
                scaner_temp = major.pathh("\data\pics\no_scan.jpg")
                If IO.File.Exists(scaner_temp) Then
                    ThumbnailView1.Items.Add(scaner_temp, 0, pic_name_title.title_TextBox1.Text, "")
                End If
            End If
            ThumbnailView1.Refresh()
            save_butt.Enabled = True
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        ' Pairs with the progress call at the start so the indicator is dismissed even after an
        ' error.
        major.show_hide_progress(2, "در حال آماده سازی تصویر اسکن شده")
        Try
            major.memory_reducer()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' If save_butt shows pending work, offers to save before closing. It then clears temp data and
    ''' stores the final item count for the parent record.
    ''' </summary>
    Private Sub attachment_new_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If save_butt.Enabled = True Then
            If MsgBox("کاربر گرامی: تغییرات داده شده ذخیره نشده است.آیا می خواهید آنها را ذخیره کنید و خارج شوید؟", MsgBoxStyle.OkCancel, "") = MsgBoxResult.Ok Then
                save_Button_Click(sender, e)
            Else

            End If
        End If
        del_temp_zamimeh()
        Try
            major.memory_reducer()
        Catch ex As Exception

        End Try
        major.show_hide_progress(2, "در حال آماده سازی فایل جهت اجرا")
        major.show_hide_progress(2, "در حال ذخیره فایل انتخاب شده")
        ' Runs after any save so the recorded count matches what is now in the list.
        doc_count_zamimeh(parent_name, parent_num, ThumbnailView1.Items.Count)
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reads the Tag context, sets the versioning state, loads the saved thumbnails and lets the
    ''' versioning helpers adjust the buttons and menu items.
    ''' </summary>
    Private Sub attachment_new_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mem_ar() As String
        Dim full_versioning As String
        Try
            ' Tag is expected as name@number@versioning@title@section. Fewer than five parts
            ' throws, so the later fields are skipped after the error message.
            mem_ar = Me.Tag.ToString.Split("@"c)
            parent_name = mem_ar(0)
            parent_num = mem_ar(1)
            If (mem_ar(3) Is Nothing) = False Then
                parent_form_title = mem_ar(3)
            Else
                parent_form_title = ""
            End If
            If String.IsNullOrEmpty(mem_ar(4)) = False Then
                section_name = mem_ar(4)
            End If
            Me.Text = Me.Text & "  " & parent_form_title
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        Try
            ' If the Split above failed, mem_ar is unset and the catch falls back to "false".
            If (mem_ar(2) Is Nothing) = False Then
                full_versioning = mem_ar(2)
            Else
                full_versioning = "false"
            End If
        Catch ex As Exception
            full_versioning = "false"
        End Try
        Try
            ' Example: "false12" is not full version and yields ver_number 12 via Val. "TRUE"
            ' gives full version. A value containing neither word leaves both fields untouched.
            If full_versioning.ToLower.Contains("true") Then
                att_full_version = True
            ElseIf full_versioning.ToLower.Contains("false") Then
                att_full_version = False
                Dim only_vers As String = full_versioning.ToLower.Replace("false", "")
                ver_number = CInt(Val(only_vers))
            End If
        Catch ex As Exception
            att_full_version = False
            ' Fallback when parsing fails, e.g. when full_versioning is Nothing.
            ver_number = 422
        End Try
        thumbnail_loader(ThumbnailView1, parent_name, parent_num)
        Try
            versioning_sub_button(Button1, PictureBox3)
            versioning_sub_button(Button2, PictureBox2)
            versioning_sub_button(Button9, PictureBox1)
            versioning_sub_toolstrip(dddToolStripMenuItem)
            versioning_sub_toolstrip(bbbStripMenuItem)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the parent's zip from the current list. Each item's file becomes an entry, and the
    ''' titles are written to list.stt, which is archived too.
    ''' </summary>
    Sub att_saver()
        Try
            Me.Refresh()
            Dim zip As String = net_select("\data\base\zip_data\" & parent_name & parent_num & ".zip")
            Dim k As String
            Dim addd As String
            Dim etn As String
            major.show_hide_progress(1, "در حال ذخیره فایل انتخاب شده")
            ' The old archive is deleted first so removed or renamed items do not survive in it.
            If IO.File.Exists(zip) Then
                IO.File.Delete(zip)
            End If
            ff.Create(zip)
            ff.Password = "422422"
            ff.CompressionLevel = -1
            ff.Open(zip)
            For i As Integer = 0 To ThumbnailView1.Items.Count - 1
                Try
                    ' Items whose FileInfo cannot be read are given "other", which routes them to
                    ' the ToolTip path.
                    etn = IO.Path.GetExtension(ThumbnailView1.Items(i).FileInfo.FullName).ToLower
                Catch ex As Exception
                    etn = "other"
                End Try
                If etn = ".jpg" Or etn = ".jpeg" Or etn = ".png" Or etn = ".bmp" Or etn = ".gif" Or etn = ".tiff" Or etn = ".tif" Then
                    addd = ThumbnailView1.Items(i).FileInfo.FullName
                    ' Titles are keyed from 1 while entry names use the 0-based index: the third
                    ' item is stored under key 3 but as file data\2 plus its extension.
                    major.sett_writer2_all(i + 1, ThumbnailView1.Items(i).Text, "data\temp\thb\list")
                Else
                    major.sett_writer2_all(i + 1, ThumbnailView1.Items(i).Text, "data\temp\thb\list")
                    addd = ThumbnailView1.Items(i).ToolTip
                End If
                If IO.File.Exists(addd) Then
                    ' Example: index 0 holding "a.PNG" becomes entry "data\0.png".
                    k = "data" & "\" & i.ToString & IO.Path.GetExtension(addd).ToLower
                    coppier(addd, k)
                End If
            Next
            ' Adds the title list written in the loop above, stored as data\list.stt alongside the
            ' files.
            addd = major.pathh("\data\temp\thb\list.stt")
            If IO.File.Exists(addd) Then
                k = "data\list.stt"
                coppier(addd, k)
            End If
            save_butt.Enabled = False
        Catch ex As Exception
            major.show_hide_progress(2, "در حال ذخیره فایل انتخاب شده")
            major.msg(ex.ToString)
            ff.Close()
        End Try
        major.show_hide_progress(2, "در حال ذخیره فایل انتخاب شده")
    End Sub
    ''' <summary>
    ''' Adds one file to ff under the name pl. Missing files are skipped without a message, and add
    ''' errors are reported without stopping the save loop.
    ''' </summary>
    Sub coppier(ByVal f_name As String, ByVal pl As String)
        Try
            If IO.File.Exists(f_name) Then
                ff.Entries.Add(f_name, pl)
            End If
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub
    Private Sub save_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles save_butt.Click
        ' Reloads the view from the archive just written so the display matches what was saved.
        att_saver()
        thumbnail_loader(ThumbnailView1, parent_name, parent_num)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim picv As New pic_fullscreen
        If save_checker() = False Then Exit Sub
        Try
            picv.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If save_checker() = False Then Exit Sub
        Try
            ' Prints the focused item's file; any error, including having no focused item, is
            ' silently ignored.
            image_print(Image.FromFile(ThumbnailView1.FocusedItem.FilePath), "p")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns False and warns while save_butt is enabled, so callers act only on saved data.
    ''' </summary>
    Function save_checker() As Boolean
        If save_butt.Enabled = True Then
            MsgBox("گاربر گرامی ابتدا باید تغییرات را ذخیره نمایید:", MsgBoxStyle.Information)
            Return False
        Else
            Return True
        End If
    End Function
    Private Sub چاپضمیمهانتخابشدهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dddToolStripMenuItem.Click
        If save_checker() = False Then Exit Sub
        Button1_Click(sender, e)
    End Sub

    Private Sub بزرگنماییتصاویرToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بزرگنماییتصاویرToolStripMenuItem.Click
        If save_checker() = False Then Exit Sub
        Button10_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Opens the focused item with its shell-associated program. Images use their file path, other
    ''' files the path kept in ToolTip, and then a modal progress form is shown.
    ''' </summary>
    Private Sub اجرایاینضمیمهتوسطویندوزToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bbbStripMenuItem.Click
        Dim addd As String
        Dim p As New progress
        If save_checker() = False Then Exit Sub
        Dim etn As String
        Try
            Try
                etn = IO.Path.GetExtension(ThumbnailView1.FocusedItem.FileInfo.FullName).ToLower
            Catch ex As Exception
                etn = "other"
            End Try
            If etn = ".jpg" Or etn = ".jpeg" Or etn = ".png" Or etn = ".bmp" Or etn = ".gif" Or etn = ".tiff" Or etn = ".tif" Then
                addd = ThumbnailView1.FocusedItem.FileInfo.FullName
            Else
                addd = ThumbnailView1.FocusedItem.ToolTip
            End If
            Process.Start(addd)
            p.ShowDialog()
        Catch ex As Exception
            MsgBox("با عرض پوزش :قادر به اجرای این فایل نیستم" & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Extracts every entry of the parent's archive, read from the application startup folder, into
    ''' sp. Nothing happens if the archive does not exist.
    ''' </summary>
    Sub pic_export(ByVal sp As String)
        Dim zip_file As New C1.C1Zip.C1ZipFile()
        major.show_hide_progress(1, "در حال آماده سازی فایل جهت انتقال")
        Try
            Dim file_name As String = Application.StartupPath & "\data\base\zip_data\" & parent_name & parent_num & ".zip"
            If IO.File.Exists(file_name) Then
                zip_file.Close()
                zip_file.Password = "422422"
                zip_file.OverwriteReadOnly = True
                zip_file.CompressionLevel = -1
                zip_file.Open(file_name)
                ' Entries keep their stored folder, so files land under sp\data with index-based
                ' names.
                zip_file.Entries.ExtractFolder(sp)
            Else
            End If
        Catch ex As Exception
            zip_file.Close()
        End Try
        zip_file.Close()
        major.show_hide_progress(2, "در حال آماده سازی فایل جهت اجرا")
    End Sub
    ''' <summary>
    ''' Exports the archive to a user-chosen folder. A cancelled dialog gives an empty path, which
    ''' fails the Exists check and shows the error message.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim fold_login As New FolderBrowserDialog
        fold_login.ShowDialog()
        Dim sp As String = fold_login.SelectedPath
        Try
            If IO.Directory.Exists(sp) Then
                pic_export(sp)
                MsgBox("انتقال یافت" & sp & "کاربر گرامی :فایل انتخابی شما در مسیر درخواستی خود", MsgBoxStyle.OkOnly, "پیغام انتقال")
            Else
                MsgBox("کاربر گرامی: مسیر انتخاب شده در دسترس نیست", MsgBoxStyle.Information, "بروز خطا")
            End If
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub
End Class
