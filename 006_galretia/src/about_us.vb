' Fills an about dialog with a product name, a year range and version text. It prefers
' bought_soft_name and bought_soft_version when the name is not "333", and otherwise uses major's
' values. It then shows the assembly version in four dotted parts. Escape closes the form, and
' clicking the link label starts whatever its text holds.
Imports System.Globalization
Imports System.Windows.Forms
Public Class about_us

    ''' <summary>
    ''' Converts today's date to a Persian year, which ends the "1381 - " range.
    ''' </summary>
    Private g As New PersianCalendar

    Private Sub about_us_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Select Case e.KeyCode

            Case Keys.Escape

                Me.Close()


        End Select

    End Sub

    Private Sub about_us_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' On success the GoTo skips the major block, so major supplies the text only when the
            ' name is "333" or this block throws first.
            If bought_soft_name <> "333" Then

                poduct_name.Text = bought_soft_name
                product_year.Text = "1381 - " + Me.g.GetYear(Now.Date).ToString
                edit_Label7.Text = bought_soft_version
                GoTo 100
            End If


        Catch ex As Exception
        End Try

        Try
            poduct_name.Text = major.persian_name
            product_year.Text = "1381 - " + Me.g.GetYear(Now.Date).ToString
            edit_Label7.Text = major.soft_version
        Catch ex As Exception

        End Try
100:

        Try
            Dim version(4) As String


            version(0) = My.Application.Info.Version.Major.ToString
            version(1) = My.Application.Info.Version.Minor.ToString
            version(2) = My.Application.Info.Version.Build.ToString
            ' MinorRevision is the low 16 bits of Revision.
            version(3) = My.Application.Info.Version.MinorRevision.ToString

            Me.product_version.Text = version(0) & "." & version(1) & "." & version(2) & "." & version(3)

        Catch ex As Exception
            ' A failure writes to Label8, leaving product_version unchanged.
            Me.Label8.Text = "Not Found"
        End Try
    End Sub

    Private Sub poduct_name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles poduct_name.Click

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' The label text goes to Process.Start unchanged, and any exception is ignored.
            Process.Start(LinkLabel1.Text)
        Catch ex As Exception

        End Try

    End Sub
End Class
