Imports System.IO
Imports Xunit

''' <summary>The attachments of a record, from attachment_new with the record in its Tag (as cyvabex.exe "record" starts it).</summary>
Public Class CyvabexTests
    ''' <summary>
    ''' A scratch folder under the temp path holds the test's input files. The constructor creates
    ''' it, and every test reuses it.
    ''' </summary>
    Private Shared ReadOnly work As String = Path.Combine(Path.GetTempPath, "t_attach")
    Private Shared ReadOnly picture As String = Path.Combine(work, "photo.png")
    Private Shared ReadOnly scan As String = Path.Combine(work, "scan.png")

    ''' <summary>
    ''' Rewrites both pictures before each test so every test starts from the same images.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(work)
        ' Blue, with a red top-left quarter, so that a flip shows where that corner went.
        Using b As New Bitmap(40, 20), g = Graphics.FromImage(b)
            g.Clear(Color.Blue)
            g.FillRectangle(Brushes.Red, 0, 0, 20, 10)
            b.Save(picture, Imaging.ImageFormat.Png)
        End Using
        Using b As New Bitmap(30, 30)
            b.Save(scan, Imaging.ImageFormat.Png)
        End Using
    End Sub

    ''' <summary>
    ''' The record text in Tag is split on @. Its first two parts, table and number, name the
    ''' archive zip_data\t_case&lt;number&gt;.zip that Saved deletes. Any message box shown while
    ''' loading fails the test, with the messages as the failure text.
    ''' </summary>
    Private Shared Function Open(ByVal record As String) As cyvabex.attachment_new
        Dim f As New cyvabex.attachment_new With {.Tag = record}
        Dim said = Answering(Sub() f.Show())
        Assert.True(said.Count = 0, String.Join(vbLf, said))
        Return f
    End Function

    ''' <summary>
    ''' The file chooser is answered with Open (its file name is set before), once its folder listing had time to finish
    ''' (Mono's dialog hangs when closed while it still lists); the title dialog gets a typed title.
    ''' </summary>
    Private Shared Function Titled(ByVal title As String) As Func(Of Form, String, DialogResult)
        ' MaxValue means "not seen yet". The closure keeps this date across the repeated calls
        ' made while the chooser stays open, so the 1.5 seconds are counted from its first
        ' sighting.
        Dim chooser_seen As Date = Date.MaxValue
        Return Function(d, m)
                   ' Returning None leaves the dialog open, so it is asked about again on a later
                   ' call.
                   If d.GetType.Name = "DialogForm" Then
                       If chooser_seen = Date.MaxValue Then chooser_seen = Now
                       If Now < chooser_seen.AddSeconds(1.5) Then Return DialogResult.None
                       Buttons(d).First(Function(b) b.Text.Contains("Open")).PerformClick()
                       Return DialogResult.None
                   End If
                   ' Every dialog except the title dialog is accepted with OK.
                   If d.Name <> "pic_name_title" Then Return DialogResult.OK
                   Dim combo = Find(Of ComboBox)(d, "ComboBox1")
                   ' Chooses the combo's last item, then types the title.
                   combo.SelectedIndex = combo.Items.Count - 1
                   Find(Of TextBox)(d, "title_TextBox1").Text = title
                   Return DialogResult.OK
               End Function
    End Function

    ''' <summary>
    ''' Searches every level of child controls and does not look inside a button itself.
    ''' </summary>
    Private Shared Function Buttons(ByVal c As Control) As IEnumerable(Of Button)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) If(TypeOf x Is Button, {CType(x, Button)}, Buttons(x)))
    End Function

    ''' <summary>
    ''' The chooser's file name is set before Button12 opens it, so the answer only has to press
    ''' Open and type the title.
    ''' </summary>
    Private Shared Sub Add(ByVal f As Form, ByVal file As String, ByVal title As String)
        Member(Of OpenFileDialog)(f, "oo").FileName = file
        Answering(Sub() Click(f, "Button12"), Titled(title))
    End Sub

    Private Shared Function Thumbs(ByVal f As Form) As Atalasoft.Imaging.WinControls.ThumbnailView
        Return Find(Of Atalasoft.Imaging.WinControls.ThumbnailView)(f, "ThumbnailView1")
    End Function

    ''' <summary>A record with two saved pictures, "عکس" (40 x 20) and "سند" (30 x 30).</summary>
    Private Shared Function Saved(ByVal num As String) As cyvabex.attachment_new
        ' Deleting the archive makes the record start with no attachments.
        File.Delete(Path.Combine(Application.StartupPath, "data", "base", "zip_data", "t_case" & num & ".zip"))
        Dim f = Open("t_case@" & num & "@true@پرونده@customer")
        Add(f, picture, "عکس")
        Add(f, scan, "سند")
        Dim said = Answering(Sub() Click(f, "save_butt"))
        Assert.True(said.Count = 0, String.Join(vbLf, said))
        Return f
    End Function

    Private Shared Function Module_call(ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return GetType(cyvabex.attachment_new).Assembly.GetType("cyvabex.public_objects").GetMethod(name).Invoke(Nothing, args)
    End Function

    <Fact>
    Public Sub Attachments_are_added_with_titles_saved_reopened_and_found_by_title()
        Dim f = Saved("1")
        Assert.Equal({"عکس", "سند"}, Thumbs(f).Items.Cast(Of Atalasoft.Imaging.WinControls.Thumbnail).Select(Function(t) t.Text))
        ' After saving, Save stays disabled until something changes.
        Assert.False(Find(Of Button)(f, "save_butt").Enabled)
        f.Dispose()

        Dim again = Open("t_case@1@true@پرونده@customer")
        Dim items = Thumbs(again).Items
        Assert.Equal(2, items.Count)
        Assert.Equal("عکس", items(0).Text)
        Assert.Equal("سند", items(1).Text)
        Using b = New Bitmap(items(0).FilePath)
            Assert.Equal(40, b.Width)
        End Using
        Dim notes = Path.Combine(work, "notes.txt")
        File.WriteAllText(notes, "یادداشت مشتری")
        ' A text file can also be an attachment. After saving and reopening it is the third item
        ' and its text is unchanged.
        Add(again, notes, "متن")
        Dim said = Answering(Sub() Click(again, "save_butt"))
        Assert.True(said.Count = 0, String.Join(vbLf, said))
        again.Dispose()

        Dim third = Open("t_case@1@true@پرونده@customer")
        Assert.Equal(3, Thumbs(third).Items.Count)
        Assert.Equal("متن", Thumbs(third).Items(2).Text)
        ' The tooltip holds the stored file path. Backslashes become forward slashes so the path
        ' opens on a Unix file system.
        Assert.Equal("یادداشت مشتری", File.ReadAllText(Thumbs(third).Items(2).ToolTip.Replace("\", "/")))
        third.Dispose()

        ' Both calls find an attachment by table, record and title. One returns the picture and
        ' the other its file path.
        Dim found = CType(Module_call("att_selectable_loader", "t_case", "1", "عکس"), Bitmap)
        Assert.Equal(40, found.Width)
        Using b = New Bitmap(CStr(Module_call("att_selectable_loader_filename", "t_case", "1", "سند", "")).Replace("\", "/"))
            Assert.Equal(30, b.Width)
        End Using
    End Sub

    <Fact>
    Public Sub Rename_and_delete_work_on_the_chosen_attachment()
        Saved("2").Dispose()
        Dim f = Open("t_case@2@true@پرونده@customer")
        Dim view = Thumbs(f)
        ' Cast to ListView so the item can be selected, because rename and delete act on the
        ' selected item.
        CType(view, ListView).Items(0).Selected = True
        Answering(Sub() Member(Of ToolStripMenuItem)(f, "rename_ToolStripMenuItem").PerformClick(), Titled("عکس تازه"))
        Assert.Equal("عکس تازه", view.Items(0).Text)
        Click(f, "save_butt")

        CType(view, ListView).Items(0).Selected = True
        ' The paths are saved before the delete, because the delete removes the item.
        Dim first_file As String = view.Items(0).FilePath, second_file As String = view.Items(1).FilePath
        Dim said = Answering(Sub() Member(Of ToolStripMenuItem)(f, "delete_ToolStripMenuItem").PerformClick())
        Assert.Empty(said)
        Assert.Equal(1, view.Items.Count)
        Assert.Equal("سند", view.Items(0).Text)
        Assert.False(File.Exists(first_file))
        Assert.True(File.Exists(second_file))
        Click(f, "save_butt")
        f.Dispose()
        Assert.Equal(1, Thumbs(Open("t_case@2@true@پرونده@customer")).Items.Count)
    End Sub

    <Fact>
    Public Sub Enlarged_picture_flips_rotates_zooms_and_prints_through_the_preview()
        Saved("3").Dispose()
        ' Removes the print image left by an earlier run.
        File.Delete(Path.Combine(Application.StartupPath, "data", "temp", "thb", "print_imagee.jpg"))
        Dim f = Open("t_case@3@true@پرونده@customer")
        ' These are filled inside the answer while the full-screen dialog is open, and checked
        ' after Answering returns.
        Dim red_corner As New List(Of Boolean), sizes As New List(Of Size), zoom As String = ""
        Dim printed As Image = Nothing, ticks As Integer = 0
        Answering(Sub() Click(f, "Button10"),
                  Function(d, m)
                      If d.Name = "pic_print_preview" Then
                          printed = CType(Member(Of Stimulsoft.Report.StiReport)(d, "StiReport1").GetComponentByName("Image1"), Stimulsoft.Report.Components.StiImage).Image
                          Return DialogResult.OK
                      End If
                      If d.Name <> "pic_fullscreen" Then Return DialogResult.Cancel
                      Dim viewer = Find(Of Atalasoft.Imaging.WinControls.WorkspaceViewer)(d, "WorkspaceViewer1")
                      ' A tick can come while the view still loads (its progress form lets messages run): wait for the picture.
                      If ticks = 0 AndAlso viewer.Image Is Nothing Then Return DialogResult.None
                      ' The first call after the picture loads does all the checks. Later calls
                      ' keep the dialog open until the preview has captured the image, or cancel
                      ' it once ticks passes 149.
                      ticks += 1
                      If ticks > 1 Then Return If(printed Is Nothing And ticks < 150, DialogResult.None, DialogResult.Cancel)
                      ' Red pixels have R 255 and blue pixels R 0, so the threshold 128 separates
                      ' them.
                      Dim red As Func(Of Integer, Integer, Boolean) = Function(x, y) viewer.Image.ToBitmap.GetPixel(x, y).R > 128
                      ' Trace: (0,0) starts red. Button5 flips left to right: (0,0) is not red and
                      ' (39,0) is red. Button6 flips top to bottom: (39,0) is not red and (39,19)
                      ' is red. Button1 rotates the 40 by 20 picture to 20 by 40.
                      red_corner.Add(red(0, 0))
                      Click(d, "Button5")
                      red_corner.AddRange({red(0, 0), red(39, 0)})
                      Click(d, "Button6")
                      red_corner.AddRange({red(39, 0), red(39, 19)})
                      Click(d, "Button1")
                      sizes.Add(New Size(viewer.Image.Width, viewer.Image.Height))
                      Find(Of ComboBox)(d, "ComboBox1").SelectedIndex = 0
                      Click(d, "Button8")
                      zoom = Find(Of Label)(d, "zoom_Label1").Text
                      ' Print (چاپ تصویر) opens the preview from this view; it is clicked once this answer returns.
                      d.BeginInvoke(Sub() Click(d, "Button10"))
                      Return DialogResult.None
                  End Function)
        Assert.Equal({True, False, True, False, True}, red_corner)
        Assert.Equal({New Size(20, 40)}, sizes)
        Assert.Equal("105 % ", zoom)
        Assert.NotNull(printed)
        Assert.True(f.Visible)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Archive_is_exported_and_a_picture_printed_through_the_preview()
        Saved("4").Dispose()
        Dim f = Open("t_case@4@true@پرونده@customer")
        Dim target As String = Path.Combine(work, "export")
        ' Recreating an empty target means the files checked below can only come from this export.
        If Directory.Exists(target) Then Directory.Delete(target, True)
        Directory.CreateDirectory(target)
        ' Each attachment is written as data\<index>.png, next to list.stt.
        f.pic_export(target)
        Assert.True(File.Exists(Path.Combine(target, "data", "0.png")))
        Assert.True(File.Exists(Path.Combine(target, "data", "1.png")))
        Assert.True(File.Exists(Path.Combine(target, "data", "list.stt")))

        CType(Thumbs(f), ListView).Items(0).Selected = True
        Dim printed As Image = Nothing, width As Double
        Dim said = Answering(Sub() Run(f, "Button1_Click", f, EventArgs.Empty),
                             Function(d, m)
                                 If d.Name = "pic_print_preview" Then printed = CType(Member(Of Stimulsoft.Report.StiReport)(d, "StiReport1").GetComponentByName("Image1"), Stimulsoft.Report.Components.StiImage).Image
                                 width = CType(Member(Of Stimulsoft.Report.StiReport)(d, "StiReport1").GetComponentByName("Image1"), Stimulsoft.Report.Components.StiImage).Width
                                 Return DialogResult.OK
                             End Function)
        ' Each entry in the answered list begins with the dialog's name and a colon.
        Assert.Contains(said, Function(s) s.StartsWith("pic_print_preview:"))
        Assert.NotNull(printed)
        ' The picture fills the printable width of the template's page (21 less the margins).
        Assert.Equal(19.0, width)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Limited_edition_disables_print_export_scan_and_open_with()
        ' With "false3" in the third part, the print, export, scan and open-with controls are
        ' disabled. With "true", scan is enabled.
        Dim f = Open("t_case@5@false3@پرونده@customer")
        For Each b In {"Button1", "Button2", "Button9"}
            Assert.False(Find(Of Button)(f, b).Enabled, b)
        Next
        Assert.False(Member(Of ToolStripMenuItem)(f, "dddToolStripMenuItem").Enabled)
        Assert.False(Member(Of ToolStripMenuItem)(f, "bbbStripMenuItem").Enabled)
        f.Dispose()
        f = Open("t_case@5@true@پرونده@customer")
        Assert.True(Find(Of Button)(f, "Button9").Enabled)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Scan_adds_the_scanned_page_which_is_saved_with_the_record()
        ' Deletes the archive and any scanner image left over, so the count and width below come
        ' only from this scan.
        File.Delete(Path.Combine(Application.StartupPath, "data", "base", "zip_data", "t_case6.zip"))
        File.Delete(Path.Combine(Application.StartupPath, "data", "temp", "scaner_temp.jpg"))
        Dim f = Open("t_case@6@true@پرونده@customer")
        ' Cancelling the scanner form adds nothing. Distinct.Single shows that every answer came
        ' from that form.
        Dim said = Answering(Sub() Click(f, "Button9"), DialogResult.Cancel)
        Assert.StartsWith("scanner_form:", said.Distinct.Single)
        Assert.Equal(0, Thumbs(f).Items.Count)

        Dim scanning As Boolean = False
        said = Answering(Sub() Click(f, "Button9"),
                  Function(d, m)
                      If d.Name <> "scanner_form" Then Return DialogResult.OK
                      ' Queues one click on the scan button. Later calls return the form's own
                      ' DialogResult, so it stays open until the scan sets a result.
                      If Not scanning Then d.BeginInvoke(Sub() Buttons(d).First(Function(b) b.Text = "اسکن").PerformClick())
                      scanning = True
                      Return d.DialogResult
                  End Function)
        Assert.True(Thumbs(f).Items.Count = 1, String.Join(vbLf, said))
        said = Answering(Sub() Click(f, "save_butt"))
        Assert.True(said.Count = 0, String.Join(vbLf, said))
        f.Dispose()

        Dim again = Open("t_case@6@true@پرونده@customer")
        Assert.Equal(1, Thumbs(again).Items.Count)
        Using b = New Bitmap(Thumbs(again).Items(0).FilePath)
            Assert.Equal(827, b.Width)
        End Using
        again.Dispose()
    End Sub

    <Fact>
    Public Sub A_missing_record_shows_the_programs_error_message()
        ' An empty Tag makes the load fail, and the form shows the program's error message box.
        Dim f As New cyvabex.attachment_new With {.Tag = ""}
        Dim said = Answering(Sub() f.Show())
        Assert.Contains(said, Function(s) s.Contains("بروز خطا"))
        f.Dispose()
    End Sub
End Class
