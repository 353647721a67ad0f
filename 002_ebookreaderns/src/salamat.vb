''' <summary>
''' A form that lists groups, loads the records of the chosen group, and shows the text of TextBox1
''' as a right-to-left HTML page in WebBrowser1. On Load it fills the group table and then runs the
''' group query once for the current selection. While Load runs, the can_save flag is False, so the
''' two search boxes do not run their title or description queries. Those boxes refill the records
''' and render the page again when any rows come back, and CheckBox2 chooses between a substring
''' match and a prefix match. Enter opens a PDF for the current grid row, Escape closes the form,
''' and Button2 opens a print preview of the page.
''' </summary>
Public Class salamat
    ''' <summary>
    ''' While this is False, the TextChanged handlers skip their query but still render the page if
    ''' salamat_info already has rows.
    ''' </summary>
    Dim can_save As Boolean = True
    Private Sub salamat_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' The key event args are passed on as they are, because Button1_Click never reads
                ' its arguments.
                Button1_Click(sender, e)
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub salamat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        can_save = False

        Dim dc_objClassUnderTest As New glass_button.Class1
        Try
            ' Any exception from this call is ignored, so loading continues.
            dc_objClassUnderTest.mkd("briderex_pro.exe", Me)
        Catch ex As Exception
        End Try
        ' Groups are filled first, so that the selection handler called below has a current group
        ' value to query with.
        Group_name_salamatTableAdapter.Fill(Me.DataSet1.group_name_salamat)
        Call ListBox1_SelectedIndexChanged(sender, e)
        Try
            ' If the version lookup fails, the caption stays as it was.
            Me.Text = Me.Text & " - نسخه  " & My.Application.Info.Version.ToString
        Catch ex As Exception

        End Try

        can_save = True
    End Sub

    
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
       
        ' Replaces the salamat_info rows with the records whose group code equals the selected
        ' value.
        Salamat_infoTableAdapter.Fillby_gcode(Me.DataSet1.salamat_info, ListBox1.SelectedValue)

    End Sub
    ''' <summary>
    ''' Builds a page around TextBox1.Text and writes it over 5.htm in the startup folder on every
    ''' call, then navigates the browser to that file. Write or navigate errors are swallowed, and
    ''' the return value is always an empty string.
    ''' </summary>
    Function data_loader()
        Dim col As Integer = -14726787
        Dim f_name As String = "tahoma", f_size As String = "2"

        ' The colour integer is split into its R, G and B bytes to make an rgb() value. The string
        ' also closes the face attribute opened in font5, which gives <font size=2 face="tahoma"
        ' color="rgb(r,g,b)">.
        Dim coll As String = Chr(34) & " color=" & Chr(34) & "rgb(" & Color.FromArgb(col).R.ToString + "," + Color.FromArgb(col).G.ToString + "," + Color.FromArgb(col).B.ToString + ")" & Chr(34) & ">"
        Dim font5 As String = "<font size=" & f_size & " face=""" & f_name & coll
        Dim gvz As String
        ' WhiteSmoke gives the body the background rgb(245,245,245).
        gvz = "<body  bgcolor=" + Chr(34) + "rgb(" & Color.FromArgb(Color.WhiteSmoke.ToArgb).R.ToString + "," + Color.FromArgb(Color.WhiteSmoke.ToArgb).G.ToString + "," + Color.FromArgb(Color.WhiteSmoke.ToArgb).B.ToString + ")" + Chr(34) + " > "

        Dim body2 As String = gvz
        ' The text goes in without escaping, so any markup in TextBox1 is rendered as HTML.
        body2 = body2 + "<div dir=""rtl""  align=""right"" >" + font5 + TextBox1.Text + "</font></div>"
        Dim t_text As String = body2 + "</body>"
        Try

            System.IO.File.WriteAllText(Application.StartupPath + "\5.htm", t_text, System.Text.Encoding.UTF8)
            WebBrowser1.Navigate(New System.Uri(Application.StartupPath + "\5.htm"))
        Catch ex As Exception
        End Try
        Return ""
    End Function
   
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' The grid's current row index is used as a row index into books_name. If there is no
            ' current row, the exception is shown in the message box.
            Dim file_type As Integer = Me.DataSet1.books_name.Rows(DataGridViewX3.CurrentRow.Index).Item("file_type")
            Dim bcode As Integer = Me.DataSet1.books_name.Rows(DataGridViewX3.CurrentRow.Index).Item("book_code")
            Dim g_c As Integer
            g_c = Me.DataSet1.books_name.Rows(DataGridViewX3.CurrentRow.Index).Item("group_code")
            ' For example, group 3 and book 12 give data\briderex_ebooks\3\12.pdf. A missing file
            ' does nothing.
            Dim pth As String = Application.StartupPath & "\data\briderex_ebooks\" & g_c.ToString & "\" & bcode.ToString & ".pdf"
            If System.IO.File.Exists(pth) Then
                System.Diagnostics.Process.Start(pth)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub DataGridViewX3_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX3.CellClick
        data_loader()
    End Sub

    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        Try
            lang_changer_selectable("FA")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' The query runs between Show and Hide, and every exception is caught, so Hide is always
        ' reached.
        progress.Show()
        Try
            If can_save = True Then
                If CheckBox2.Checked = True Then
                    ' When checked, "ab" becomes "%ab%" and matches any title containing ab. When
                    ' unchecked, "ab%" matches only titles that start with ab.
                    Me.Salamat_infoTableAdapter.FillBy_title(Me.DataSet1.salamat_info, "%" & TextBox2.Text & "%")
                Else
                    Me.Salamat_infoTableAdapter.FillBy_title(Me.DataSet1.salamat_info, TextBox2.Text & "%")
                End If
            End If
            If Me.DataSet1.salamat_info.Rows.Count > 0 Then data_loader()
            TextBox2.Focus()
        Catch ex As Exception

        End Try
        progress.Hide()
    End Sub

    Private Sub TextBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.GotFocus
        Try
            lang_changer_selectable("FA")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        progress.Show()
        Try
            If can_save = True Then
                If CheckBox2.Checked = True Then
                    ' Uses the same substring or prefix rule as the title search, applied to the
                    ' description.
                    Me.Salamat_infoTableAdapter.FillBy_desc(Me.DataSet1.salamat_info, "%" & TextBox3.Text & "%")

                Else
                    Me.Salamat_infoTableAdapter.FillBy_desc(Me.DataSet1.salamat_info, TextBox3.Text & "%")
                End If
            End If
       
            If Me.DataSet1.salamat_info.Rows.Count > 0 Then data_loader()
            TextBox3.Focus()
        Catch ex As Exception

        End Try
        progress.Hide()
    End Sub

    ''' <summary>
    ''' Takes the first installed layout whose name starts with E or U for "EN", or with F or P for
    ''' "FA". For the two numeric strings it compares the text of the handle instead. It returns the
    ''' handle of the last language examined.
    ''' </summary>
    Function lang_changer_selectable(ByVal lang As String) As Int64
        Dim myLang As InputLanguage
        Try
            Dim myLCollection As System.Windows.Forms.InputLanguageCollection = InputLanguage.InstalledInputLanguages
            Dim my_char As String
            For Each myLang In myLCollection
                my_char = Microsoft.VisualBasic.Left(myLang.LayoutName, 1)
                Select Case lang
                    Case "EN"
                        If my_char = "E" Or my_char = "e" Or my_char = "u" Or my_char = "U" Then
                            Application.CurrentInputLanguage = myLang
                            Exit For
                        End If
                    Case "FA"

                        If my_char = "F" Or my_char = "f" Or my_char = "P" Or my_char = "p" Then
                            Application.CurrentInputLanguage = myLang
                            Exit For
                        End If
                    Case "67699721"

                        If myLang.Handle.ToString = lang Then
                            Application.CurrentInputLanguage = myLang
                            Exit For
                        End If
                    Case "69796905"

                        If myLang.Handle.ToString = lang Then
                            Application.CurrentInputLanguage = myLang
                            Exit For
                        End If

                End Select

            Next
            Dim gfn(0) As Integer
            gfn(0) = 1
            ' Closes file number 1, and any error is ignored.
            FileClose(gfn)
        Catch ex As Exception

        End Try
        Return myLang.Handle.ToInt64
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Previews the page currently loaded in the browser, which is the last 5.htm written by
        ' data_loader.
        WebBrowser1.ShowPrintPreviewDialog()
    End Sub
End Class
