' Module-wide state and helpers shared by the forms, with one galretia.master instance doing path
' resolution, progress display and messages. The path helpers read the application config to
' choose between the program folder and a network root, and the attachment loaders use that choice
' to find a per-record zip archive. In each archive the last entry is an index list extracted to
' the temp folder, and its keys 1..n label entries 0..n-1. The version helpers disable menu items
' and buttons while att_full_version is False, and the print helpers fit an image into a report
' and show it modally.
Imports galretia


Public Module public_objects

    ''' <summary>
    ''' Single shared instance; every path, progress and message call in this module goes through
    ''' it.
    ''' </summary>
    Public major As New galretia.master
    Public bb As Boolean
    '---------------------------
    Public parent_num As String
    Public parent_name As String
    Public parent_form_title As String
    Public section_name As String
    ''' <summary>
    ''' Passed to major.version_image to pick the image shown on features that are locked.
    ''' </summary>
    Public ver_number As Integer
    ''' <summary>
    ''' Read only through vesion_is_2011; False puts every versioning helper into its locked branch.
    ''' </summary>
    Public att_full_version As Boolean

    '=====================
    Public sd As New galretia.save_dialoge
    Public dc As New galretia.date_chooser
    ''' <summary>
    ''' Built when the module is first touched, so the grid layout file is opened from the program
    ''' folder even in network mode.
    ''' </summary>
    Public ini_reader_grid As New galretia.ini_reader.IniReader(major.pathh("\data\base\grid_layout\grid_info.mdf"))

    ''' <summary>
    ''' Returns False when "|DataDirectory|" appears after the first character of the config text.
    ''' That means local data under the program folder. When the marker is absent, IndexOf gives -1
    ''' and the result is True, which means network data.
    ''' </summary>
    Public Function net_view() As Boolean
        Dim lines As String = System.IO.File.ReadAllText(major.pathh("\briderex_pro.exe.config"))
        Dim numm As Integer = lines.IndexOf("|DataDirectory|")
        Dim res As Boolean
        If numm > 0 Then
            res = False
        Else
            res = True
        End If
        Return res
    End Function

    ''' <summary>
    ''' Takes the network root from the connection string in the config. It is the text that starts
    ''' 12 characters after "Data Source=", which skips that literal, and ends where
    ''' "\data\base\main.mdf" begins. For example "Data Source=X:\app\data\base\main.mdf" gives
    ''' "X:\app". When the local marker is present, it returns an empty string.
    ''' </summary>
    Public Function net_path() As String
        Dim net_bool As Boolean
        Dim lines As String = ""
        Dim sub_path As String = ""
        lines = System.IO.File.ReadAllText(major.pathh("\briderex_pro.exe.config"))
        If lines.Contains("|DataDirectory|") Then
            net_bool = False
        Else
            net_bool = True
            Dim startindex As Integer = (lines.IndexOf("Data Source=") + 12)
            Dim endindex As Integer = lines.IndexOf("\data\base\main.mdf")
            Dim len As Integer = endindex - startindex
            sub_path = lines.Substring(startindex, len)
        End If
        Return sub_path
    End Function

    ''' <summary>
    ''' Resolves a relative path such as "\data\base\zip_data\a1.zip". In local mode major.pathh
    ''' resolves it. In network mode it is appended to the net_path root, giving
    ''' "X:\app\data\base\zip_data\a1.zip" in the example above. Every call reads the config file
    ''' twice.
    ''' </summary>
    Public Function net_select(ByVal p As String) As String
        Dim y As Boolean = True
        Dim path As String = ""
        Dim rs As Boolean = net_view()
        If rs = False Then
            path = major.pathh(p)
        ElseIf rs = y Then
            path = net_path() & p
        End If
        Return path
    End Function


    ''' <summary>
    ''' Keeps the form's width and sets one of four heights that step by 35: index 0 gives 377, 1
    ''' gives 412, 2 gives 447 and 3 gives 482.
    ''' </summary>
    Public Sub f_sizer(ByVal ff As Form, ByVal size_index As Integer)
        Dim s As Size
        s = New Size()
        s.Width = ff.Width

        Select Case size_index
            Case 0
                s.Height = 377
            Case 1
                s.Height = 412
            Case 2
                s.Height = 447
            Case 3
                s.Height = 482
        End Select
        ff.Size = s
    End Sub

    '======================================versioning
    Public Sub versioning_sub(ByVal cm As ContextMenuStrip)
        Dim i, j, c1 As Integer
        Dim version_flag As Boolean = False
        Dim _master1_menu As New ToolStripMenuItem
        version_flag = vesion_is_2011()
        Try
            For i = 0 To cm.Items.Count - 1
                ' Separators and other non-menu items are skipped, both here and for the drop-down
                ' entries below, because they cannot be cast to ToolStripMenuItem.
                If cm.Items(i).GetType Is GetType(ToolStripMenuItem) Then
                    If version_flag = False Then
                        ' In locked mode every menu item reached needs a Tag. Tag.ToString on a
                        ' missing tag throws, and the catch below ends the whole pass.
                        If cm.Items(i).Tag.ToString = "2011" Then
                            cm.Items(i).Image = major.version_image(ver_number)
                            cm.Items(i).Enabled = False
                        End If
                    Else
                    End If
                    _master1_menu = cm.Items(i)
                    j = _master1_menu.DropDownItems.Count
                    For c1 = 0 To j - 1
                        If _master1_menu.DropDownItems(c1).GetType Is GetType(ToolStripMenuItem) Then

                            If version_flag = False Then
                                If _master1_menu.DropDownItems(c1).Tag.ToString = "2011" Then
                                    _master1_menu.DropDownItems(c1).Image = major.version_image(ver_number)
                                    _master1_menu.DropDownItems(c1).Enabled = False
                                End If
                            Else

                            End If
                        End If
                    Next

                End If

            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Either disables the control and shows the version image in the picture box, or re-enables
    ''' the control and hides the box. The same call can be repeated after the flag changes.
    ''' </summary>
    Public Sub versioning_sub_button(ByVal bt As Control, ByVal pic_box As PictureBox)
        Dim version_flag As Boolean = False
        version_flag = vesion_is_2011()
        Try
            If version_flag = False Then
                bt.Enabled = False
                pic_box.Image = major.version_image(ver_number)
                pic_box.Show()
            Else
                bt.Enabled = True
                pic_box.Hide()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as above, but the version image is drawn on the button itself. In full mode the
    ''' image is left as it is.
    ''' </summary>
    Public Sub versioning_sub_button_only(ByVal bt As Button)
        Dim version_flag As Boolean = False
        version_flag = vesion_is_2011()
        Try
            If version_flag = False Then
                bt.Enabled = False
                bt.Image = major.version_image(ver_number)
            Else
                bt.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Public Sub versioning_sub_button_strip(ByVal btc As ToolStripButton)
        Dim version_flag As Boolean = False
        version_flag = vesion_is_2011()
        Try
            If version_flag = False Then
                btc.Enabled = False
                btc.Image = major.version_image(ver_number)
            Else
                btc.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Public Sub versioning_sub_toolstrip(ByVal bt As ToolStripMenuItem)
        Dim version_flag As Boolean = False
        version_flag = vesion_is_2011()
        Try
            If version_flag = False Then
                bt.Enabled = False
                bt.Image = major.version_image(ver_number)
            Else
                bt.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Despite the name, this only returns att_full_version, so True means full access.
    ''' </summary>
    Public Function vesion_is_2011() As Boolean
        Return att_full_version
    End Function

    Public Sub doc_count_zamimeh(ByVal parent_namee As String, ByVal parent_num As String, ByVal z_count As Integer)

    End Sub

    Public Sub doc_count_word_doc(ByVal parent_namee As String, ByVal parent_num As String)


    End Sub


    Public Sub send_att_count_to_grid(ByVal doc_type As String)

    End Sub

    '================
    Public Function pic_text_writer(ByVal textt As String, ByVal pathh As String, ByVal xloc As Integer, ByVal yloc As Integer) As Bitmap
        Dim PathImage As String = IO.Path.GetFullPath(pathh)
        Dim MyPic As New Bitmap(PathImage)
        Dim g As Graphics = Graphics.FromImage(MyPic)
        Dim ff As New Font("tahoma", 11, FontStyle.Bold)
        Try
            g.DrawString(textt, ff _
                         , Brushes.Maroon, New Point(xloc, yloc))
        Catch ex As Exception

        End Try
        ff.Dispose()
        g.Dispose()

        Return MyPic
    End Function

    ''' <summary>
    ''' Permanently deletes every file in the temp folder that the attachment loaders extract into.
    ''' A failure shows the exception text and stops the remaining deletions.
    ''' </summary>
    Public Sub del_temp_zamimeh()
        Try
            Try
                Dim pp As String
                Dim fileEntries As String() = IO.Directory.GetFiles(major.pathh("\data\temp\thb\"))
                For Each pp In fileEntries
                    My.Computer.FileSystem.DeleteFile(pp, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                Next
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        Catch ex2 As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Fills the thumbnail view from the record's archive, named p_name followed by p_num. Image
    ''' entries are shown from their extracted files. Any other entry gets a placeholder with its
    ''' extension written on it. If the archive is missing, the view is just left empty.
    ''' </summary>
    Public Sub thumbnail_loader(ByVal th As Atalasoft.Imaging.WinControls.ThumbnailView, ByVal p_name As String, ByVal p_num As String)
        Dim i As Integer
        Dim items_count As Integer
        Dim zip_path As String
        Dim zz As New C1.C1Zip.C1ZipFile

        Dim entry_name As String
        Dim entry_extention As String
        Dim out_put_path As String
        Dim zip_index As String
        ' Mode 1 shows the progress display and mode 2, at the end, hides it; both calls always
        ' use the same message text.
        major.show_hide_progress(1, "در حال آماده سازی تصاویر ")
        Try
            th.Items.Clear()
            zip_path = net_select("\data\base\zip_data\" & p_name & p_num & ".zip")
            If IO.File.Exists(zip_path) Then
                ' Closing before setup lets the password and options be set on a closed archive
                ' before Open.
                zz.Close()
                zz.Password = "422422"
                zz.OverwriteReadOnly = True
                zz.CompressionLevel = C1.C1Zip.CompressionLevelEnum.DefaultCompression
                zz.Open(zip_path)
                items_count = zz.Entries.Count
                out_put_path = major.pathh("\data\temp\thb\list.stt")
                ' The last entry is the index list. Extracting it to list.stt is required before
                ' the sett_reader2_all lookups below. An archive with no entries makes this
                ' Extract(-1) throw, which lands in the catch.
                zz.Entries.Extract(items_count - 1, out_put_path)
                ' Stops one short of the list entry. With 4 entries, entries 0 to 2 are shown and
                ' their labels are read from keys 1 to 3.
                For i = 0 To items_count - 2
                    entry_name = zz.Entries(i).FileName
                    entry_extention = IO.Path.GetExtension(entry_name).ToLower
                    zip_index = major.sett_reader2_all(i + 1, "data\temp\thb\list")
                    ' Extracted files are named by entry position plus extension, so entry 2 of a
                    ' .png becomes "2.png" in the temp folder.
                    out_put_path = major.pathh("\data\temp\thb\" & i.ToString & entry_extention)
                    If (entry_extention = ".jpg") Or (entry_extention = ".jpeg") Or (entry_extention = ".png") Or (entry_extention = ".bmp") Or (entry_extention = ".gif") Or (entry_extention = ".tiff") Or (entry_extention = ".tif") Then
                        ' An earlier extraction with the same name is removed first, so the
                        ' thumbnail comes from this archive.
                        If IO.File.Exists(out_put_path) Then
                            My.Computer.FileSystem.DeleteFile(out_put_path, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                        End If
                        zz.Entries.Extract(i, out_put_path)
                        th.Items.Add(out_put_path, 0, zip_index, "")
                    Else
                        zz.Entries.Extract(i, out_put_path)
                        ' Writes the extension, for example ".pdf", onto the placeholder picture
                        ' at (5, 60). The extracted file's path is stored with the item.
                        th.Items.Add(Atalasoft.Imaging.AtalaImage.FromBitmap(pic_text_writer(entry_extention, major.pathh("\data\temp\ptt\ptt.png"), 5, 60)), zip_index, out_put_path)

                    End If


                Next
            End If

        Catch ex As Exception
            zz.Close()
            major.msg(ex.ToString)
        End Try
        zz.Close()
        major.show_hide_progress(2, "در حال آماده سازی تصاویر ")
    End Sub

    ''' <summary>
    ''' Same archive scan, but it stops at the first entry whose label contains att_name as a
    ''' substring, loads that file through major.pic_loader and returns the bitmap. A missing
    ''' archive, no match or an error each return My.Resources.no. The progress display is hidden on
    ''' every exit path.
    ''' </summary>
    Public Function att_selectable_loader(ByVal p_name As String, ByVal p_num As String, ByVal att_name As String) As Bitmap
        Dim i As Integer
        Dim items_count As Integer
        Dim zip_path As String
        Dim zz As New C1.C1Zip.C1ZipFile
        Dim att_pic As Bitmap = Nothing
        Dim entry_name As String
        Dim entry_extention As String
        Dim out_put_path As String
        Dim zip_index As String
        major.show_hide_progress(1, "در حال آماده سازی تصاویر ")
        Try

            zip_path = net_select("\data\base\zip_data\" & p_name & p_num & ".zip")
            If IO.File.Exists(zip_path) Then
                zz.Close()
                zz.Password = "422422"
                zz.OverwriteReadOnly = True
                zz.CompressionLevel = C1.C1Zip.CompressionLevelEnum.DefaultCompression
                zz.Open(zip_path)
                items_count = zz.Entries.Count
                out_put_path = major.pathh("\data\temp\thb\list.stt")
                zz.Entries.Extract(items_count - 1, out_put_path)
                ' DoEvents here and in the loop keeps the window painting while a large archive is
                ' scanned.
                System.Windows.Forms.Application.DoEvents()
                For i = 0 To items_count - 2
                    System.Windows.Forms.Application.DoEvents()
                    entry_name = zz.Entries(i).FileName
                    entry_extention = IO.Path.GetExtension(entry_name).ToLower
                    zip_index = major.sett_reader2_all(i + 1, "data\temp\thb\list")

                    If Not String.IsNullOrEmpty(zip_index) Then
                        ' Contains is a substring test, so a label "cab" also matches att_name
                        ' "ab". The earliest entry wins.
                        If zip_index.Contains(att_name) Then

                            out_put_path = major.pathh("\data\temp\thb\" & i.ToString & entry_extention)
                            If (entry_extention = ".jpg") Or (entry_extention = ".jpeg") Or (entry_extention = ".png") Or (entry_extention = ".bmp") Or (entry_extention = ".gif") Or (entry_extention = ".tiff") Or (entry_extention = ".tif") Then
                                zz.Entries.Extract(i, out_put_path)
                            End If
                            att_pic = major.pic_loader(out_put_path, False)
                            ' The archive is closed and progress hidden before the early return,
                            ' because the cleanup after the Try is skipped on this path.
                            zz.Close()
                            major.show_hide_progress(2, "در حال آماده سازی تصاویر ")
                            Return att_pic
                        End If
                    End If

                Next
            Else
                major.show_hide_progress(2, "در حال آماده سازی تصاویر ")
                Return My.Resources.no
            End If


        Catch ex As Exception
            zz.Close()
            major.show_hide_progress(2, "در حال آماده سازی تصاویر ")
            major.msg(ex.ToString)
        End Try
        zz.Close()
        major.show_hide_progress(2, "در حال آماده سازی تصاویر ")
        Return My.Resources.no
    End Function


    ''' <summary>
    ''' Like att_selectable_loader, but it returns the extracted file's path. A missing archive
    ''' gives the fixed no_customer.jpg path, while no match or an error gives the caller's
    ''' no_pic_path.
    ''' </summary>
    Public Function att_selectable_loader_filename(ByVal p_name As String, ByVal p_num As String, ByVal att_name As String, ByVal no_pic_path As String) As String
        Dim i As Integer
        Dim items_count As Integer
        Dim zip_path As String
        Dim zz As New C1.C1Zip.C1ZipFile
        Dim att_pic As Bitmap = Nothing
        Dim entry_name As String
        Dim entry_extention As String
        Dim out_put_path As String
        Dim zip_index As String
        major.show_hide_progress(1, "در حال آماده سازی تصاویر ")
        Try

            zip_path = net_select("\data\base\zip_data\" & p_name & p_num & ".zip")
            If IO.File.Exists(zip_path) Then
                zz.Close()
                zz.Password = "422422"
                zz.OverwriteReadOnly = True
                zz.CompressionLevel = C1.C1Zip.CompressionLevelEnum.DefaultCompression
                zz.Open(zip_path)
                items_count = zz.Entries.Count
                out_put_path = major.pathh("\data\temp\thb\list.stt")
                zz.Entries.Extract(items_count - 1, out_put_path)
                System.Windows.Forms.Application.DoEvents()
                For i = 0 To items_count - 2
                    System.Windows.Forms.Application.DoEvents()
                    entry_name = zz.Entries(i).FileName
                    entry_extention = IO.Path.GetExtension(entry_name).ToLower
                    zip_index = major.sett_reader2_all(i + 1, "data\temp\thb\list")

                    If Not String.IsNullOrEmpty(zip_index) Then
                        If zip_index.Contains(att_name) Then

                            out_put_path = major.pathh("\data\temp\thb\" & i.ToString & entry_extention)
                            If (entry_extention = ".jpg") Or (entry_extention = ".jpeg") Or (entry_extention = ".png") Or (entry_extention = ".bmp") Or (entry_extention = ".gif") Or (entry_extention = ".tiff") Or (entry_extention = ".tif") Then
                                zz.Entries.Extract(i, out_put_path)
                            End If
                            zz.Close()
                            major.show_hide_progress(2, "در حال آماده سازی تصاویر ")
                            Return out_put_path
                        End If
                    End If

                Next
            Else
                major.show_hide_progress(2, "در حال آماده سازی تصاویر ")
                Return major.pathh("\data\pics\no_customer.jpg")
            End If


        Catch ex As Exception
            zz.Close()
            major.show_hide_progress(2, "در حال آماده سازی تصاویر ")
            major.msg(ex.ToString)
        End Try
        zz.Close()
        major.show_hide_progress(2, "در حال آماده سازی تصاویر ")
        Return no_pic_path
    End Function

    ''' <summary>
    ''' Loads the report template pic_print_p.mrt or pic_print_l.mrt, depending on po. It lays the
    ''' image out, disposes the caller's image and then shows the preview modally. The caller must
    ''' not use im after this call. The preview form is disposed once the dialog closes.
    ''' </summary>
    Public Sub image_print(ByVal im As Image, ByVal po As String)
        major.show_hide_progress(1, "درحال آماده سازی اطلاعات")
        Try

            ' The template must be loaded before image_print_sub, because the layout looks up
            ' "Page1" and "Image1" by name in it.
            pic_print_preview.StiReport1.Load(major.pathh("\data\rep\pic_print_" & po & ".mrt"))
            major.show_hide_progress(2, "درحال آماده سازی اطلاعات")
            image_print_sub(im, po)
            im.Dispose()
            image_print_formm()
            pic_print_preview.Dispose()
        Catch ex As Exception
            MsgBox("بروز خطا" & ex.ToString)
        End Try
        major.show_hide_progress(2, "درحال آماده سازی اطلاعات")
    End Sub

    ''' <summary>
    ''' Both orientations use the same layout. The image fills the printable width, its height
    ''' follows its aspect ratio, and it is centred vertically in the printable height. Example: a
    ''' page of width 21 and height 29.7 with margins of 1 gives width 19 and height 28, because the
    ''' Integer assignment rounds 29.7 to 30. An 800x600 image then gives p_w 0.75, height
    ''' Round(14.25) = 14 and Top (28 - 14) \ 2 = 7. Any other po skips the layout and only renders.
    ''' </summary>
    Public Sub image_print_sub(ByVal im As Image, ByVal po As String)
        Dim im_page As Stimulsoft.Report.Components.StiPage = New Stimulsoft.Report.Components.StiPage
        im_page = pic_print_preview.StiReport1.GetComponentByName("Page1")
        Dim max_page As Integer
        Dim image_width As Integer
        Dim im_hight As Integer

        Dim p_w As Double
        If po = "p" Then

            max_page = im_page.Page.PageWidth
            max_page = max_page - im_page.Page.Margins.Left - im_page.Page.Margins.Right
            Dim page_height1 As Integer = im_page.Page.Height
            page_height1 = page_height1 - im_page.Page.Margins.Top - im_page.Page.Margins.Bottom
            image_width = im.Width
            im_hight = im.Height
            ' The height-to-width ratio is taken in Double, because dividing Integers with / gives
            ' a Double in VB.
            p_w = im_hight / image_width

            Dim ima As Stimulsoft.Report.Components.StiImage = pic_print_preview.StiReport1.GetComponentByName("Image1")
            ima.Width = max_page
            ima.Height = Math.Round(max_page * (p_w))
            ima.Image = im
            ima.Top = ((page_height1 - ima.Height) \ 2)
            ima.Left = 0
        End If

        If po = "l" Then
            max_page = im_page.Page.PageWidth
            max_page = max_page - im_page.Page.Margins.Left - im_page.Page.Margins.Right
            Dim page_height1 As Integer = im_page.Page.Height
            page_height1 = page_height1 - im_page.Page.Margins.Top - im_page.Page.Margins.Bottom
            image_width = im.Width
            im_hight = im.Height
            p_w = im_hight / image_width

            Dim ima As Stimulsoft.Report.Components.StiImage = pic_print_preview.StiReport1.GetComponentByName("Image1")
            ima.Width = max_page
            ima.Height = Math.Round(max_page * (p_w))
            ima.Image = im
            ima.Top = ((page_height1 - ima.Height) \ 2)
            ima.Left = 0
        End If

        ' Rendering happens here, before image_print disposes the image.
        pic_print_preview.StiViewerControl1.Report.Render()
    End Sub

    ''' <summary>
    ''' Blocks until the preview window is closed.
    ''' </summary>
    Public Sub image_print_formm()
        pic_print_preview.ShowDialog()

    End Sub

End Module
