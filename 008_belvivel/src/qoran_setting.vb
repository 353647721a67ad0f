''' <summary>
''' Lets the user choose fonts for three labels plus four colours (text colours for those labels and
''' one shared background), and stores them through major.sett_writer2 under numbered slots. On
''' load, data_loder reads the same slots with major.sett_reader2, rebuilds each font through
''' font_style and applies fonts and colours to the labels, font dialogs and colour pickers. The
''' font buttons and colour pickers only change the labels as a preview. Nothing is written until
''' NetButton1 saves and closes the form, while NetButton5 closes without writing. NetButton6 copies
''' a default settings file into place and reloads the controls from it.
''' </summary>
Public Class qoran_setting
    ''' <summary>
    ''' Joins name, size and style with " / ", so a 12-point bold Arial gives "Arial / 12 / Bold".
    ''' </summary>
    Function ff(ByVal fon As Font) As String
        Dim s As String
        s = fon.Name.ToString() + " / " + fon.Size.ToString() + " / " + fon.Style.ToString()
        Return s
    End Function
    Private Sub NetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton1.Click
        ' Progress is shown with 1 here and hidden with 2 after both Try blocks, so it is hidden
        ' even when a write throws.
        major.show_hide_progress(1)
        ' Fonts use slots 11–19, three per label (name, size, style). An exception skips the
        ' remaining font writes, but the colour block below still runs.
        Try

            If Label1.Font.Name <> "" Then
                major.sett_writer2(11, Label1.Font.Name)
                ' Invariant culture keeps the decimal point as a period, so 10.5 is stored as
                ' "10.5". Val in data_loder reads it back without depending on the locale.
                major.sett_writer2(12, Label1.Font.Size.ToString(System.Globalization.CultureInfo.InvariantCulture))
                ' Style text such as "Bold, Italic" is the enum name form that font_style parses
                ' back.
                major.sett_writer2(13, Label1.Font.Style.ToString)
            End If
            If Label2.Font.Name <> "" Then
                major.sett_writer2(14, Label2.Font.Name)
                major.sett_writer2(15, Label2.Font.Size.ToString(System.Globalization.CultureInfo.InvariantCulture))
                major.sett_writer2(16, Label2.Font.Style.ToString)
            End If
            If Label5.Font.Name <> "" Then
                major.sett_writer2(17, Label5.Font.Name)
                major.sett_writer2(18, Label5.Font.Size.ToString(System.Globalization.CultureInfo.InvariantCulture))
                major.sett_writer2(19, Label5.Font.Style.ToString)
            End If
        Catch ex As Exception
        End Try
        Try

            If ColorPickerButton1.SelectedColor.ToString <> "" Then
                ' ToArgb gives a signed integer, so opaque white is stored as "-1".
                ' Color.FromArgb(-1) in data_loder restores it.
                major.sett_writer2(20, ColorPickerButton1.SelectedColor.ToArgb.ToString)
            End If
            If ColorPickerButton2.SelectedColor.ToString <> "" Then
                major.sett_writer2(21, ColorPickerButton2.SelectedColor.ToArgb.ToString)
            End If
            If ColorPickerButton3.SelectedColor.ToString <> "" Then
                major.sett_writer2(22, ColorPickerButton3.SelectedColor.ToArgb.ToString)
            End If
            If ColorPickerButton4.SelectedColor.ToString <> "" Then
                ' Slot 24 holds the background colour shared by all three labels.
                major.sett_writer2(24, ColorPickerButton4.SelectedColor.ToArgb.ToString)
            End If
            
        Catch ex As Exception
        End Try
        major.show_hide_progress(2)
        Me.Close()
    End Sub
   
    Private Sub NetButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton3.Click

        ' The dialog is seeded with the label's current font, so if the user cancels, the same
        ' font is reassigned and the label does not change.
        FontDialog2.Font = Label2.Font
        FontDialog2.ShowDialog()
        If FontDialog2.Font.Name <> "" Then
            Label2.Font = FontDialog2.Font
        End If
    End Sub

    Private Sub NetButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton2.Click
        FontDialog1.Font = Label1.Font
        FontDialog1.ShowDialog()
        If FontDialog1.Font.Name <> "" Then
            Label1.Font = FontDialog1.Font
        End If

    End Sub
    Private Sub NetButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton4.Click
        FontDialog3.Font = Label5.Font
        FontDialog3.ShowDialog()
        If FontDialog3.Font.Name <> "" Then
            Label5.Font = FontDialog3.Font
        End If
    End Sub
    ''' <summary>
    ''' Each font has its own Try, so one bad entry leaves only that label with its designer font.
    ''' All four colours share one Try, so a failure there stops the colours after it.
    ''' </summary>
    Sub data_loder()
        Dim ch1 As String
        Dim ch2 As String
        Dim ch3 As String
        Dim ch4 As String
        Dim cl As Color
        Try

            ch1 = major.sett_reader2(11)
            ch2 = major.sett_reader2(12)
            ch3 = major.sett_reader2(13)
            ' An empty or non-numeric size makes Val return 0. A zero font size throws, and the
            ' catch keeps the existing font.
            Label1.Font = New System.Drawing.Font(ch1, CSng(Val(ch2)), font_style(ch3))
            FontDialog1.Font = Label1.Font
        Catch ex As Exception
        End Try
        Try

            ch1 = major.sett_reader2(14)
            ch2 = major.sett_reader2(15)
            ch3 = major.sett_reader2(16)
            Label2.Font = New System.Drawing.Font(ch1, CSng(Val(ch2)), font_style(ch3))
            FontDialog2.Font = Label2.Font
        Catch ex As Exception
        End Try
        Try

            ch1 = major.sett_reader2(17)
            ch2 = major.sett_reader2(18)
            ch3 = major.sett_reader2(19)
            Label5.Font = New System.Drawing.Font(ch1, CSng(Val(ch2)), font_style(ch3))
            FontDialog3.Font = Label5.Font
        Catch ex As Exception
        End Try
        Try
            ch1 = major.sett_reader2(20)
            ch2 = major.sett_reader2(21)
            ch3 = major.sett_reader2(22)
            ch4 = major.sett_reader2(24)
            cl = Color.FromArgb(CInt(Val(ch1)))
            Label1.ForeColor = cl
            ColorPickerButton1.SelectedColor = cl
            cl = Color.FromArgb(CInt(Val(ch2)))
            Label2.ForeColor = cl
            ColorPickerButton2.SelectedColor = cl
            cl = Color.FromArgb(CInt(Val(ch3)))
            Label5.ForeColor = cl
            ColorPickerButton3.SelectedColor = cl
            ' The fourth colour goes to the picker and becomes the background of every label,
            ' matching ColorPickerButton4_SelectedColorChanged.
            cl = Color.FromArgb(CInt(Val(ch4)))
            ColorPickerButton4.SelectedColor = cl
            Label1.BackColor = cl
            Label2.BackColor = cl
            Label5.BackColor = cl

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' TryParse ignores case and accepts names such as "bold, italic". If it fails, Val gives a
    ''' number instead: "" becomes 0, which is Regular.
    ''' </summary>
    Function font_style(ByVal st As String) As FontStyle
        Dim fs As FontStyle
        If Not [Enum].TryParse(st, True, fs) Then
            fs = CInt(Val(st))
        End If
        Return fs
    End Function
    Private Sub qoran_setting_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The form disposes itself while closing, so each opening needs a new instance.
            Dispose()
        Catch ex As Exception
        End Try
    End Sub
   
    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Softgroup.NetButton.License.LicenseKey = "YOUR-LICENSE-KEY"
            Softgroup.NetButton.License.LicenseName = "briderex"
            Softgroup.NetButton.License.LicenseUser = "licensee@company.example"
        Catch ex As Exception
            ' A licensing error is only reported, and data_loder still runs afterwards.
            major.msg(ex.ToString)
        End Try
        data_loder()
    End Sub

    ''' <summary>
    ''' This preview changes only Label1. The colour is saved when NetButton1 is clicked.
    ''' </summary>
    Private Sub ColorPickerButton1_SelectedColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorPickerButton1.SelectedColorChanged
        If ColorPickerButton1.SelectedColor.ToString <> "" Then
            Label1.ForeColor = ColorPickerButton1.SelectedColor
        End If
    End Sub

    Private Sub ColorPickerButton2_SelectedColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorPickerButton2.SelectedColorChanged
        If ColorPickerButton2.SelectedColor.ToString <> "" Then
            Label2.ForeColor = ColorPickerButton2.SelectedColor
        End If
    End Sub

    Private Sub ColorPickerButton3_SelectedColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorPickerButton3.SelectedColorChanged
        If ColorPickerButton3.SelectedColor.ToString <> "" Then
            Label5.ForeColor = ColorPickerButton3.SelectedColor
        End If
    End Sub

    ''' <summary>
    ''' One background colour is applied to all three labels together.
    ''' </summary>
    Private Sub ColorPickerButton4_SelectedColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorPickerButton4.SelectedColorChanged
        If ColorPickerButton4.SelectedColor.ToString <> "" Then
            Label1.BackColor = ColorPickerButton4.SelectedColor
            Label2.BackColor = ColorPickerButton4.SelectedColor
            Label5.BackColor = ColorPickerButton4.SelectedColor
        End If
    End Sub

    Private Sub NetButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton5.Click
        ' Closes without calling sett_writer2, so changes made in this session are discarded.
        Me.Close()
    End Sub

    Private Sub NetButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton6.Click
        ' The OkCancel prompt asks the user to confirm resetting all settings to their initial
        ' state.
        If MsgBox("کاربر گرامی: آیا می خواهید همه تنظیمات را به حالت اولیه برگرانید؟", MsgBoxStyle.OkCancel, "") = MsgBoxResult.Ok Then
            Dim org, dstn As String

            org = major_me.pathh("\data\sybevex.stt")
            dstn = major_me.pathh("\sybevex.stt")
            ' The third argument overwrites the existing file with the copy from the data folder.
            System.IO.File.Copy(org, dstn, True)

            ' Reloading from the restored file makes the labels, dialogs and pickers show the
            ' default values.
            data_loder()
            MsgBox("تنظیمات به حالت اولیه برگشت", MsgBoxStyle.Information)
        End If

    End Sub

End Class
