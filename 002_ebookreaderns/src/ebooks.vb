' Shows a library of e-books filtered by group or by a title or author search, and opens the
' selected book's file. Loading fills the group list and then runs its selection handler directly,
' so the grid is filled before any user action. A selected value of 1000 loads every book, and any
' other value loads only that group. Both search boxes first switch the list to 1000 and then
' refill the same table, so the last fill decides what the grid shows.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System
Imports System.Diagnostics
Public Class ebooks
    ''' <summary>
    ''' Escape closes the form, and Space opens the current book through the same path as the
    ''' button.
    ''' </summary>
    Private Sub ebooks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.Space
                enternew_butt_Click(sender, e)
        End Select
    End Sub


    Private Sub ebooks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each setup call has an empty catch, so a failure there never stops the form from loading
        ' its data.
        Try
            Softgroup.NetButton.License.LicenseKey = "YOUR_NETBUTTON_LICENSE_KEY"
            Softgroup.NetButton.License.LicenseName = "briderex"
            Softgroup.NetButton.License.LicenseUser = "manager@licensee.example"
        Catch ex As Exception

        End Try
        Dim glass As New glass_button.Class1
        Try
            glass.mkd("briderex_pro.exe", Me)
        Catch ex As Exception

        End Try

        Me.Group_nameTableAdapter.Fill(Me.DataSet1.group_name)
        ' Running the handler directly fills the grid for whatever group the freshly filled list
        ' has selected.
        Call ListBox1_SelectedIndexChanged(sender, e)
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The value 1000 loads all books and shows column 4 in place of column 3. Any other value
        ' filters by that group code and swaps the two columns back.
        If ListBox1.SelectedValue = 1000 Then

            Me.Books_nameTableAdapter.Fill(Me.DataSet1.books_name)
            Me.DataGridViewX3.Columns(4).Visible = True
            Me.DataGridViewX3.Columns(3).Visible = False

        Else
            Me.Books_nameTableAdapter.Fillby_gcode(Me.DataSet1.books_name, ListBox1.SelectedValue)
            Me.DataGridViewX3.Columns(4).Visible = False
            Me.DataGridViewX3.Columns(3).Visible = True
        End If
    End Sub
    Private Sub enternew_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_butt.Click
        Try
            Dim s_code, group, file_type, path As String
            ' These labels are bound to the current book row, so the path follows the grid
            ' selection. For example, group 3, code 12 and type pdf give
            ' data\briderex_ebooks\3\12.pdf.
            s_code = book_codeLabel1.Text
            group = book_groupLabel2.Text
            file_type = file_typeLabel3.Text
            path = System.Windows.Forms.Application.StartupPath + "\data\briderex_ebooks\" + group + "\" + s_code + "." + file_type
            ' A missing file is skipped without any message. Only exceptions reach the message
            ' box.
            If System.IO.File.Exists(path) Then
                System.Diagnostics.Process.Start(path)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBoxX1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxX1.TextChanged
        ' Switching to 1000 first gives the all-books column layout; the fill below then replaces
        ' the full list with the matches.
        ListBox1.SelectedValue = 1000
        Try
            ' The checkbox picks the LIKE pattern. For "war", checked gives "%war%" to match
            ' anywhere in the name, and unchecked gives "war%" to match only names that start with
            ' it.
            If CheckBox1.Checked = True Then
                Me.Books_nameTableAdapter.FillBy1_book_name(Me.DataSet1.books_name, "%" & TextBoxX1.Text & "%")

            Else
                Me.Books_nameTableAdapter.FillBy1_book_name(Me.DataSet1.books_name, TextBoxX1.Text & "%")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBoxX2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxX2.TextChanged
        ' Works like the title search, but matches on the writer's name instead.
        ListBox1.SelectedValue = 1000
        Try
            If CheckBox1.Checked = True Then
                Me.Books_nameTableAdapter.FillBy_writer_name(Me.DataSet1.books_name, "%" & TextBoxX2.Text & "%")
            Else
                Me.Books_nameTableAdapter.FillBy_writer_name(Me.DataSet1.books_name, TextBoxX2.Text & "%")
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
