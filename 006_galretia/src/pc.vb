''' <summary>
''' Builds a machine identifier from disk serial numbers, shows it in shnasaiTextBox2, and checks a
''' user-typed numeric code against it through major.pro_yr_rev. On load it also records lock type
''' "s", resets the stored value with pro_af_write(0, ""), and deletes venus.dll under major.pathh.
''' An accepted code is saved with the returned text and closes the dialog with OK. Rejections are
''' counted in e_c, and too many close it with Cancel. Other buttons open the lt or lhhh forms.
''' </summary>
Public Class pc
    ''' <summary>
    ''' Counts rejected codes for the life of this form instance and is never reset. Because the
    ''' check is e_c &gt; 3, the fourth rejection cancels the dialog.
    ''' </summary>
    Dim e_c As Integer = 0

    Private Sub me_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim My_str As String
        Try
            ' Drives 1 to 4 are tried in order only while the result is still empty. hdd_num_write
            ' records each drive index tried, whether or not it gave a serial, so if every drive
            ' fails, index 4 is the last one written.
            My_str = yg.lr(HDiskInfo.GetSerialNumber(0, "XXXXX-XXXXX-XXXXX-XXXXX-XXXXX"))
            If My_str = "" Then
                My_str = yg.lr(HDiskInfo.GetSerialNumber(1, "XXXXX-XXXXX-XXXXX-XXXXX-XXXXX"))
                major.hdd_num_write(1, soft_title)
            End If
            If My_str = "" Then
                My_str = yg.lr(HDiskInfo.GetSerialNumber(2, "XXXXX-XXXXX-XXXXX-XXXXX-XXXXX"))
                major.hdd_num_write(2, soft_title)
            End If
            If My_str = "" Then
                My_str = yg.lr(HDiskInfo.GetSerialNumber(3, "XXXXX-XXXXX-XXXXX-XXXXX-XXXXX"))
                major.hdd_num_write(3, soft_title)
            End If
            If My_str = "" Then
                My_str = yg.lr(HDiskInfo.GetSerialNumber(4, "XXXXX-XXXXX-XXXXX-XXXXX-XXXXX"))
                major.hdd_num_write(4, soft_title)
            End If
            If My_str = "" Then
                MsgBox("کاربر گرامی :با عرض پوزش!قفل این برنامه با رایانه شما سازگار نیست.لطفا با شماره های :09000000000-0000-0000000 واحد پشتیبانی شرکت تماس بگیرید", MsgBoxStyle.Information, "")
            End If
            ' Stored even when empty, so Button1 then passes Val("") = 0 as the identifier.
            shnasaiTextBox2.Text = My_str

        Catch ex As Exception

            major.msg(ex.ToString)

        End Try
        Try
            major.lock_type_write("s", soft_title)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

        Try
            major.pro_af_write(0, "")
            IO.File.Delete(major.pathh("\" & "venus.dll"))
        Catch ex As Exception

        End Try

        Try
            ' An identifier of exactly "422" prompts for an OS restart. Cancelling leaves the form
            ' open.
            If shnasaiTextBox2.Text = "422" Then
                If MsgBox("قفل نرم افزار بر روی سیستم شما بدرستی نصب نشده است. کامپیوتر شما حتما باید ری استارت شود. آیا می خواهید رایانه شما ری استارت شود؟", MsgBoxStyle.OkCancel, "اخطار") = MsgBoxResult.Ok Then
                    major.restart_os()
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim res As String
        Try
            ' Val returns 0 for empty or non-numeric text, so "" and "abc" both count as no code
            ' entered.
            If Val(lockTextBox1.Text) = 0 Then
                MsgBox("کاربر گرامی لطفا رمز خود را وارد نمایید", MsgBoxStyle.Information, "")
                Exit Sub
            End If

            ' Both texts pass through Val, so only leading digits count ("12ab" gives 12). An
            ' empty result means the code was rejected. Any other text is later passed to
            ' pro_name2.
            res = major.pro_yr_rev(Val(lockTextBox1.Text), Val(shnasaiTextBox2.Text))
            If res = "" Then
                lockTextBox1.Text = ""
                MsgBox("کاربر گرامی: شماره وارد شده مجاز نیست.لطفا مجدادا تلاش کنید", MsgBoxStyle.Information, "")
                e_c = e_c + 1
                If e_c > 3 Then
                    MsgBox("تعداد دفعات تلاش شما بیش از 3 بار است. باید مجدادا برنامه را اجرا کنید", MsgBoxStyle.Information, "")
                    DialogResult = Windows.Forms.DialogResult.Cancel
                End If
                Exit Sub
            End If

            ' The accepted code is saved before the name. If either step throws, the error text is
            ' shown and the dialog stays open.
            major.pro_af_write((Val(lockTextBox1.Text)), "")
            major.pro_name2(res)
        Catch ex As Exception
            MsgBox(ex.ToString & "بروز خطای ناخواسته ", MsgBoxStyle.Information, "")
            Exit Sub
        End Try


        Try
            MsgBox("شماره قفل شما با موفقیت ذخیره شد", MsgBoxStyle.Information, "")
            DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            DialogResult = Windows.Forms.DialogResult.Cancel
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Try
            ' This form is hidden while lt runs modally, and nothing here shows it again.
            Dim y As New lt
            Me.Hide()
            y.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lockTextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles lockTextBox1.TextChanged
        ' Each edit that makes the text exactly equal to this value opens a new non-modal lt.
        If lockTextBox1.Text = "1621359" Then

            Dim pc_body_yr As New lt
            pc_body_yr.Show()
        End If
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Opened non-modally, so each click adds another lhhh window.
        Dim yy As New lhhh
        yy.Show()
        yy.BringToFront()

    End Sub

End Class
