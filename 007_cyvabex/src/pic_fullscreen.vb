' Runs a full-screen image editing form where an image is picked from a thumbnail strip, a scanner
' dialog or a file dialog. The image is then rotated, flipped, zoomed, annotated, saved or printed
' in an Atalasoft WorkspaceViewer. Editing and saving go through one shared file,
' major.pathh("\data\temp\scaner_temp.jpg"): the save handlers write the viewer image there as
' JPEG, and scaner_pic_loader reads it back after the scanner dialog returns OK. Long operations
' are bracketed by major.show_hide_progress, called with 1 before the work and 2 after it.
Imports Atalasoft.Imaging.WinControls
Imports Atalasoft.Imaging
Imports C1.C1Zip

Public Class pic_fullscreen
    Dim aa As New C1.C1Zip.C1ZipFile
    ''' <summary>
    ''' One dialog instance is kept for the form's lifetime and reopened by each ShowDialog call, so
    ''' its DialogResult is read after the call returns.
    ''' </summary>
    Private scanner_form As New scanner_form
    Private pic_name_title As New pic_name_title

    Public Sub pic_saver()
        ' The progress indicator opens with code 1 and closes with code 2, the pairing the save
        ' and load routines here use.
        major.show_hide_progress(1, "در حال ذخیره تصویر اسکن شده")
        Try
            Dim save_path = major.pathh("\data\temp\scaner_temp.jpg")
        Catch ex As Exception
            MsgBox("قادر به ذخیره فایل اسکن شده نیستم" + ex.ToString)
        End Try
        major.show_hide_progress(2, "در حال ذخیره تصویر اسکن شده")

    End Sub

    ''' <summary>
    ''' Each cleanup step has its own Try, so a failure in memory_reducer does not stop the Dispose
    ''' call.
    ''' </summary>
    Private Sub scanner_pics_editor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            major.memory_reducer()
        Catch ex As Exception
        End Try
        Try
            Call MyBase.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub scanner_pics_editor_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Fills the thumbnail strip from parent_name and parent_num before the first item is shown
        ' in the viewer.
        thumbnail_loader(ThumbnailView1, parent_name, parent_num)
        Try
            If ThumbnailView1.Items.Count > 0 Then
                Dim pic_path As String = ThumbnailView1.Items(0).FilePath
                If IO.File.Exists(pic_path) Then
                    WorkspaceViewer1.Image = Atalasoft.Imaging.AtalaImage.FromBitmap(major.pic_loader(pic_path, False))
                Else
                    ' If the first thumbnail's file is missing, the viewer shows this placeholder
                    ' instead of staying empty.
                    pic_path = major.pathh("\data\temp\no.jpg")
                    WorkspaceViewer1.Image = Atalasoft.Imaging.AtalaImage.FromBitmap(major.pic_loader(pic_path, False))

                End If
            End If
        Catch ex As Exception

        End Try
        Try
            ' Setting index 1 raises ComboBox1_SelectedIndexChanged, which applies auto-zoom and
            ' disables the manual zoom buttons from the start.
            ComboBox1.SelectedIndex = 1
        Catch ex As Exception
        End Try
        Try
            versioning_sub_button(Button10, PictureBox1)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            ' A minus sign rotates the other way from Button1's +90. Without an image,
            ' ApplyCommand throws and the click does nothing.
            WorkspaceViewer1.ApplyCommand(New Atalasoft.Imaging.ImageProcessing.Transforms.RotateCommand(-90))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            WorkspaceViewer1.ApplyCommand(New Atalasoft.Imaging.ImageProcessing.Transforms.RotateCommand(90))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            WorkspaceViewer1.ApplyCommand(New Atalasoft.Imaging.ImageProcessing.Transforms.FlipCommand(FlipDirection.Horizontal))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            WorkspaceViewer1.ApplyCommand(New Atalasoft.Imaging.ImageProcessing.Transforms.FlipCommand(FlipDirection.Vertical))
        Catch ex As Exception
        End Try

    End Sub
    Public Sub zoom_calc()
        Try
            ' Zoom is a scale factor, so 1.0 shows "100 % " and 0.95 shows "95 % ", rounded to
            ' whole percent.
            zoom_Label1.Text = Math.Round(WorkspaceViewer1.Zoom * 100).ToString + " % "
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Try
            ' Each click steps the factor by 0.05, five percentage points; for example 1.0 becomes
            ' 0.95 and the label reads "95 % ".
            WorkspaceViewer1.Zoom -= 0.05
            zoom_calc()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Try
            WorkspaceViewer1.Zoom += 0.05
            zoom_calc()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        'add text
        Dim writer As New Atalasoft.Imaging.Drawing.Canvas(WorkspaceViewer1.Image)
        ' Add text
        WorkspaceViewer1.Undos.Add("Draw Text", True)
        Dim fill As Atalasoft.Imaging.Drawing.SolidFill = New Atalasoft.Imaging.Drawing.SolidFill
        fill.Color = Color.Yellow
        writer.DrawText("شرکت نمونه", New Point(100, 100), New Font("b titr", 18, FontStyle.Bold), fill)
        ' The canvas draws straight into the image, so the viewer is refreshed to repaint it.
        WorkspaceViewer1.Refresh()
        ' Refresh the workspace viewer to show the new text.
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs)
        scanner_form.ShowDialog()
        If scanner_form.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Only an OK result loads the scan; cancelling leaves the current image in the viewer.
            scaner_pic_loader()
        End If
    End Sub
    Public Sub scaner_pic_loader()
        major.show_hide_progress(1, "در حال آماده سازی تصویر اسکن شده")
        Dim pic_path As String
        Try
            pic_path = major.pathh("\data\temp\scaner_temp.jpg")
            If IO.File.Exists(pic_path) Then
                WorkspaceViewer1.Image = Atalasoft.Imaging.AtalaImage.FromBitmap(major.pic_loader(pic_path, False))
            Else
                ' If neither the scan file nor this placeholder exists, the viewer keeps whatever
                ' image it already had.
                pic_path = major.pathh("\data\pics\no_scan.jpg")
                If IO.File.Exists(pic_path) Then
                    WorkspaceViewer1.Image = Atalasoft.Imaging.AtalaImage.FromBitmap(major.pic_loader(pic_path, False))
                End If
            End If

            WorkspaceViewer1.Refresh()
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        major.show_hide_progress(2, "در حال آماده سازی تصویر اسکن شده")

        Try
            ' Runs after the progress indicator closes and in its own Try, so a failure here does
            ' not affect the loaded image.
            major.memory_reducer()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub چاپمستقیمToolStripMenuItem_Click(sender As Object, e As EventArgs)

        ImagePrintDocument1.Image = WorkspaceViewer1.Image
        ImagePrintDocument1.Center = True
        ImagePrintDocument1.Print()
        'Print the document
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs)
        image_print(WorkspaceViewer1.Image.ToBitmap, "p")

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' The selected index becomes the AutoZoom value, so the combo items must stay in the
            ' same order as that setting's values. Index 0 is the only one that leaves manual zoom
            ' enabled.
            WorkspaceViewer1.AutoZoom = ComboBox1.SelectedIndex
            If ComboBox1.SelectedIndex > 0 Then
                Button7.Enabled = False
                Button8.Enabled = False
            Else
                Button7.Enabled = True
                Button8.Enabled = True
            End If
        Catch ex As Exception
        End Try
        zoom_calc()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs)
        oo.ShowDialog()
        Try
            ' An empty file name skips loading, and any load failure is ignored, leaving the
            ' current image in place.
            If Not oo.FileName = "" Then
                WorkspaceViewer1.Image = AtalaImage.FromBitmap(major.pic_loader(oo.FileName, False))
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs)
        Try
            If MsgBox("آیا میخواهید فایل تصویر را حذف نمایید؟", MsgBoxStyle.OkCancel, "اخطار حذف فایل") = MsgBoxResult.Ok Then
                ' The viewer is cleared before the shared scan file is deleted, so it no longer
                ' shows the removed image.
                WorkspaceViewer1.Image = Nothing
                Dim save_path = major.pathh("\data\temp\scaner_temp.jpg")
                IO.File.Delete(save_path)
            End If
        Catch ex As Exception
            MsgBox("قادر به حذف فایل تصویر نیستم ", MsgBoxStyle.OkCancel, "")
        End Try
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs)
        major.show_hide_progress(1, "در حال ذخیره سازی")
        Try
            ' Writing to the shared scan path is what hands the edited image to scaner_pic_loader.
            Dim save_path = major.pathh("\data\temp\scaner_temp.jpg")
            Dim _ImageEncoder As Atalasoft.Imaging.Codec.ImageEncoder = New Atalasoft.Imaging.Codec.JpegEncoder
            WorkspaceViewer1.Image.Save(save_path, _ImageEncoder, Nothing)
        Catch ex As Exception
            MsgBox("قادر به ذخیره فایل تصویر نیستم" + ex.ToString, MsgBoxStyle.Exclamation, "اخطار")
        End Try
        major.show_hide_progress(2, "در حال ذخیره سازی")
        Try
            ' The form closes with OK after the progress indicator is hidden, whatever the save
            ' step's outcome was.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
        End Try

    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs)
        pic_name_title.ShowDialog()
        If pic_name_title.DialogResult = Windows.Forms.DialogResult.OK Then
            Try
                Dim pic_path As String = major.pathh("\data\temp\no_big.jpg")
                ' Each added item is a placeholder image under the title typed in pic_name_title.
                ' The tools panel is enabled so the new item can be edited.
                ThumbnailView1.ThumbnailSize = New Size(148, 148)
                ThumbnailView1.Items.Add(pic_path, 0, pic_name_title.title_TextBox1.Text)
                tools_Panel2.Enabled = True
                WorkspaceViewer1.Image = AtalaImage.FromBitmap(major.pic_loader(pic_path, False))
            Catch ex As Exception
            End Try

        End If
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs)
        major.show_hide_progress(1, "در حال ذخیره سازی")
        Try
            Dim save_path = major.pathh("\data\temp\scaner_temp.jpg")
            Dim _ImageEncoder As Atalasoft.Imaging.Codec.ImageEncoder = New Atalasoft.Imaging.Codec.JpegEncoder
            ' Same JPEG save as Button11_Click, but the form stays open afterwards.
            WorkspaceViewer1.Image.Save(save_path, _ImageEncoder, Nothing)
        Catch ex As Exception
            MsgBox("قادر به ذخیره فایل تصویر نیستم" + ex.ToString, MsgBoxStyle.Exclamation, "اخطار")
        End Try
        major.show_hide_progress(2, "در حال ذخیره سازی")

    End Sub

    Private Sub ThumbnailView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ThumbnailView1.SelectedIndexChanged
        ' Deselection also raises this event, so an empty selection is skipped. With several items
        ' selected, only the first is shown.
        If ThumbnailView1.SelectedIndices.Length > 0 Then
            Dim index As Integer
            index = ThumbnailView1.SelectedIndices(0)
            WorkspaceViewer1.Image = AtalaImage.FromBitmap(major.pic_loader(ThumbnailView1.Items(index).FilePath, False))
        End If
    End Sub

    Private Sub Button10_Click_1(sender As Object, e As EventArgs) Handles Button10.Click
        Dim _ImageEncoder As Atalasoft.Imaging.Codec.JpegEncoder = New Atalasoft.Imaging.Codec.JpegEncoder
        ' Printing goes through a JPEG copy written to disk rather than through the in-memory
        ' image, under its full path (libgdiplus does not see backslash paths).
        Dim save_path = IO.Path.GetFullPath(major.pathh("\data\temp\thb\print_imagee.jpg"))
        Try
            ' If this save fails, the handler shows a message and returns without printing.
            WorkspaceViewer1.Image.Save(save_path, _ImageEncoder, Nothing)
        Catch ex As Exception
            MsgBox("به دلیل ناسازگاری فایل شما قادر به چاپ نیستم.برای چاپ می توانید از صفحه قبلی اینکار را بکنید. یا در صفحه قبل و اجرا در ویندوز آنرا با برنامه دلخواه خودتان اجرا کنید" + ex.ToString)
            Return

        End Try
        ' The printed bitmap is read back from the file just written, with "p" passed to
        ' image_print.
        image_print(Image.FromFile(save_path), "p")
    End Sub

    Private Sub Button11_Click_1(sender As Object, e As EventArgs) Handles Button11.Click

    End Sub
End Class
