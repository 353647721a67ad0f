' Restores a backup archive into the folder returned by major.pathh("\"). The user picks a file
' with the configured backup extension. The start button renames it to .zip, opens it with C1Zip,
' checks that every entry path stays inside that folder, and then extracts it on a
' BackgroundWorker. The archive handle aa and the path target are form fields that the click
' handler sets before the worker reads them. When setup fails or extraction finishes, the file
' gets its backup extension back.
Imports C1.C1Zip

Public Class bak_upper_return

    Private Sub bak_returner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            Dim m As String
            If major.default_path_read(soft_title) = "True" Then
                m = major.pathh("\back_up\")
            Else
                m = major.backup_path_read(soft_title) & "back_up\"
            End If


        Catch ex As Exception

            major.msg(ex.ToString)


        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start_butt.Click
        Try


            If Me.TextBox2.Text = "" Then
                MsgBox("کاربر گرامی نام فایل را انتخاب نمایید", MsgBoxStyle.Information, "")
                Exit Sub
            Else
                Me.start_butt.Enabled = False
            End If
            Me.Panel1.Show()
            Me.Panel1.Refresh()
            target = major.pathh("\")

            ' RenameFile takes only a new file name, so the file stays in its folder; for example
            ' D:\b\data.ext becomes D:\b\data.zip.
            Dim newname As String = System.IO.Path.ChangeExtension(System.IO.Path.GetFileName(TextBox2.Text), ".zip")
            My.Computer.FileSystem.RenameFile(TextBox2.Text, newname)

            ' Rebuilds the full path of the renamed file; it matches the rename because both keep
            ' the base name and folder.
            Dim source As String = System.IO.Path.ChangeExtension(Me.TextBox2.Text, ".zip")


            If My.Computer.FileSystem.FileExists(source) = True And C1ZipFile.IsZipFile(source) = True Then
                aa.Password = "422422"
                aa.OverwriteReadOnly = True
                aa.Open(source)

                ' The check runs before the worker starts, so no file is written if any entry
                ' would land outside target.
                If Not entries_within(target) Then
                    Throw New System.IO.InvalidDataException("Backup entry path is outside the program folder.")
                End If

                ' DoWork calls returner, which reads aa and target as set above.
                BackgroundWorker1.RunWorkerAsync()
            Else
                Me.start_butt.Enabled = True
                Me.Panel1.Hide()
                restore_name()
                MsgBox("در مسیر انتخاب شده فایل پشتیبان وجود ندارد", MsgBoxStyle.Information, "هشدار")
                Exit Sub
            End If


        Catch ex As Exception
            major.msg(ex.ToString)
            ' Undoes the setup so the user can retry: the archive is closed, the file is renamed
            ' back, and the start button is enabled again.
            aa.Close()
            restore_name()
            Me.start_butt.Enabled = True
            Me.Panel1.Hide()

        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Me.oo.Filter = "فایل پشتیبانی اورانوس|*" + major.backup_extention_read()
        Me.oo.ShowDialog()

        ' A file with any other extension is rejected, and TextBox2 keeps its previous value.
        If System.IO.Path.GetExtension(Me.oo.FileName) <> major.backup_extention_read() Then
            MsgBox("کاربر گرامی:فایل انتخاب شده مجاز نیست", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Me.TextBox2.Text = Me.oo.FileName

        If Me.TextBox2.Text = "" Then
            Me.start_butt.Enabled = False
        Else
            Me.start_butt.Enabled = True
        End If

    End Sub
#Region "back up"
    Private aa As New C1ZipFile


    Private target, source As String


    Function returner()
        aa.Entries.ExtractFolder(target)

        Return ""
    End Function

    Private Sub restore_name()
        Dim zipped As String = System.IO.Path.ChangeExtension(Me.TextBox2.Text, ".zip")
        ' Renames only when the .zip exists and the original name is free, so a failure before the
        ' first rename changes nothing.
        If My.Computer.FileSystem.FileExists(zipped) AndAlso Not My.Computer.FileSystem.FileExists(Me.TextBox2.Text) Then
            My.Computer.FileSystem.RenameFile(zipped, System.IO.Path.ChangeExtension(System.IO.Path.GetFileName(TextBox2.Text), major.backup_extention_read()))
        End If
    End Sub

    Private Function entries_within(ByVal folder As String) As Boolean
        Dim root As String = System.IO.Path.GetFullPath(folder)
        ' The trailing separator stops a sibling such as C:\app2\ from matching a root of C:\app.
        If Not root.EndsWith(System.IO.Path.DirectorySeparatorChar.ToString()) Then
            root &= System.IO.Path.DirectorySeparatorChar
        End If
        For Each entry As C1ZipEntry In aa.Entries
            ' Example: root C:\app\ with entry ..\x.txt resolves to C:\x.txt, which does not start
            ' with the root, so the function returns False.
            Dim full As String = System.IO.Path.GetFullPath(System.IO.Path.Combine(root, entry.FileName))
            If Not full.StartsWith(root, StringComparison.OrdinalIgnoreCase) Then
                Return False
            End If
        Next
        Return True
    End Function

#End Region
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork


        returner()


    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        Me.Panel1.Hide()
        aa.Close()

        Dim ss, newname As String
        ss = System.IO.Path.ChangeExtension(Me.TextBox2.Text, ".zip")
        newname = System.IO.Path.ChangeExtension(System.IO.Path.GetFileName(TextBox2.Text), major.backup_extention_read())
        ' The backup extension is restored whether or not extraction raised an error.
        My.Computer.FileSystem.RenameFile(ss, newname)
        If e.Error IsNot Nothing Then
            major.msg(e.Error.ToString)
        Else
            MsgBox("دریافت اطلاعات با موفقیت به پایان رسید", MsgBoxStyle.Information, "پایان کار")
        End If

        Me.start_butt.Enabled = True
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Try


            ' Plays the help video only if the path derived from the form's Tag exists; any
            ' exception is ignored.
            If System.IO.File.Exists(major.dt_compute_to_string(Me.Tag)) Then
                major.movie_player(Me.Tag.ToString)
            Else

                MsgBox("فایل راهنما برای این قسمت  در دسترس نیست", MsgBoxStyle.Information, "")
            End If
        Catch ex As Exception

        End Try

    End Sub
End Class
