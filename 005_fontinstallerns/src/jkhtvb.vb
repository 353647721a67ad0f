Imports public_objects

Public Class jkhtvb
    ''' <summary>
    ''' Holds the last digit of the activation code once dfsh has parsed it. A zero digit is
    ''' replaced by 1, so after a parse it lies between 1 and 9, and it starts at 1.
    ''' </summary>
    Public dfls As Integer = 1
    ''' <summary>
    ''' Counts rejected activation codes for as long as this form stays open. dfsh cancels the
    ''' dialog once the count passes 3.
    ''' </summary>
    Dim e_c As Integer = 0
    ''' <summary>
    ''' Remaining support days sent by the server. The value -422422422 means there is no figure,
    ''' and then dfsh shows no support text.
    ''' </summary>
    Dim remain_supp_days As Integer
    ''' <summary>
    ''' Settings location passed to major.sett_reader2_all and major.sett_writer2_all. Slot 200
    ''' there holds the stored identifier.
    ''' </summary>
    Dim nnf As String = "data\base\main"

    ''' <summary>
    ''' The link text is also the base address for the online request in Button2_Click and appears
    ''' in the support message. Any failure to open it is ignored.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Process.Start(LinkLabel1.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Online activation saves the owner details, sends the form fields to the server and passes
    ''' the reply to dfsh.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Val(mobile1.Text.Length < 11) Or f_name_tb.Text.Trim.Length < 3 Or l_TextBox1.Text.Trim.Length < 3 Then
            MsgBox("لطفا اطلاعات بالا را بدرستی وارد کنید", MsgBoxStyle.Information, "نرم افزار نمونه")
            Exit Sub
        End If
        ' Argument 0 here and 1 at the end of this method bracket the request, and both use the
        ' same button and caption.
        major.show_hide_object_progress(0, Button2, "صبور باشید...")
        Try
            ' Saving the owner details is best effort, and a failure does not stop activation.
            ' jkhtvb_Load reads these same keys back.
            major.form_stt_saver("owner_info", "owner_mobile", mobile1.Text, "forms_stt.mdf")
            major.form_stt_saver("owner_info", "owner_lname", l_TextBox1.Text, "forms_stt.mdf")
            major.form_stt_saver("owner_info", "owner_fname", f_name_tb.Text, "forms_stt.mdf")
            major.form_stt_saver("owner_info", "owner_email", email_TextBox1.Text, "forms_stt.mdf")
        Catch ex As Exception

        End Try
        Dim beshonSiteUrlder As String = LinkLabel1.Text & "/act_page.aspx?sn=" & serial_TextBox1.Text & "&bc=" & barcode_TextBox2.Text & "&sh=" & shenasai_TextBox3.Text & "&fn=" & f_name_tb.Text & "&ln=" & l_TextBox1.Text & "&mobilee=" & mobile1.Text & "&emaill=" & email_TextBox1.Text
        ' On a network failure this returns an error message. That message lacks the "ok_" prefix,
        ' so dfsh just displays it.
        Dim lock_number As String = LoadeSiteContent(beshonSiteUrlder)

        dfsh(lock_number)
        major.show_hide_object_progress(1, Button2, "صبور باشید...")
    End Sub
    ''' <summary>
    ''' Parses a reply of the form "ok_" followed by digits. For example, "ok_00123" sets dfls to 3,
    ''' leaves "0012", and the Double round trip turns that into "12".
    ''' </summary>
    Sub dfsh(ByVal lock_number As String)
        ' Any reply without the prefix, such as a server message or the network error text, is
        ' shown as-is and nothing is saved.
        If lock_number.StartsWith("ok_") = False Then
            MsgBox(lock_number, MsgBoxStyle.Information, "نرم افزار نمونه")
            Exit Sub
        End If
        Dim w As String = lock_number.Replace("ok_", "")
        dfls = w.Substring(w.Length - 1, 1)
        If Val(dfls) = 0 Then dfls = 1
        w = w.Substring(0, w.Length - 1)
        Dim tdhj As Double = Val(w)
        w = tdhj.ToString
        Dim bnvg As String
        Try
            If Val(w) = 0 Then
                MsgBox("کاربر گرامی لطفا کد فعال سازی خود را وارد نمایید", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            ' An empty result from major.pro_yr_rev, which checks the code against the identifier,
            ' marks the code as rejected.
            bnvg = major.pro_yr_rev(Val(w), Val(shenasai_TextBox3.Text))

            If bnvg = "" Then
                MsgBox("کاربر گرامی: کد فعال سازی وارد شده مجاز نیست.لطفا مجدادا تلاش کنید", MsgBoxStyle.Information, "")
                e_c += 1
                ' The dialog is cancelled on the fourth rejection, not the third.
                If e_c > 3 Then
                    MsgBox("تعداد دفعات تلاش شما بیش از 3 بار است. باید مجددا برنامه را اجرا کنید", MsgBoxStyle.Information, "")
                    Me.DialogResult = Windows.Forms.DialogResult.Cancel
                End If
                Exit Sub
            End If
            major.pro_af_write(Val(w), "")
            major.pro_name2(bnvg)

        Catch ee As Exception
            MsgBox(ee.ToString & "بروز خطای ناخواسته ", MsgBoxStyle.Information, "")
            Exit Sub
        End Try
        Try
            ' Replaces slot 200 with major.rgb of an empty string. jkhtvb_Load then re-checks that
            ' slot with Val and generates a new identifier if the result is 0. sdfdg then records
            ' the identifier as used.
            major.sett_writer2_all(200, major.rgb(""), nnf)
            sdfdg(shenasai_TextBox3.Text)
        Catch ex As Exception
            MsgBox("بروز خطا در ذخیره کد فعال سازی" & ex.Message, MsgBoxStyle.Critical, "نرم افزار نمونه")
        End Try
        Try
            Dim stst As String
            Try
                If remain_supp_days <> -422422422 Then
                    stst = "پشتیبانی باقیمانده شما: " & remain_supp_days.ToString & " روز دیگر"
                    stst = stst & vbCrLf & "تمدید در : " & LinkLabel1.Text
                Else
                    stst = ""
                End If
            Catch ex As Exception
                stst = ""
            End Try
            MsgBox("کد فعال سازی شما با موفقیت ذخیره شد" & vbCrLf & stst, MsgBoxStyle.Information, "")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            MsgBox("بروز خطا " & ex.Message, MsgBoxStyle.Critical, "نرم افزار نمونه")
        End Try
    End Sub
    ''' <summary>
    ''' Sends a GET request and splits the reply with major.string_splitter. The first piece is
    ''' returned, and the second, if there is one, becomes remain_supp_days. Any exception returns
    ''' the error text instead.
    ''' </summary>
    Function LoadeSiteContent(ByVal url As String) As String
        Dim wc As New System.Net.WebClient()
        Try
            wc.Headers.Add("user-agent", "MyRSSReader/2.0")
            wc.UseDefaultCredentials = True

            Dim utf8 As New System.Text.UTF8Encoding()
            wc.Encoding = utf8


            Dim getcontent As String = wc.DownloadString(url)
            Dim jfnmdsh() As String = major.string_splitter(getcontent)
            getcontent = jfnmdsh(0)
            Try
                If jfnmdsh.Length > 1 Then
                    remain_supp_days = Val(jfnmdsh(1))
                Else
                    remain_supp_days = -422422422

                End If
            Catch ex As Exception
                remain_supp_days = -422422422
            End Try
            Return getcontent
        Catch ex As Exception
            Dim dn As String = "متاسفانه در حال حاضر امکان دریافت قفل از این روش وجود ندارد" & vbCrLf & "لطفا مطمئن باشید به اینترنت متصل هستید و مجدد تلاش کنید" & vbCrLf & " یا از روش دیگر دریافت کد فعال سازی استفاده کنید" & vbCrLf & ex.Message
            Return dn
        End Try
    End Function
    ''' <summary>
    ''' Loads the stored identifier, or creates one if there is none, then refills the owner fields.
    ''' </summary>
    Private Sub jkhtvb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim firsttime As String
        Try
            firsttime = major.sett_reader2_all(200, nnf)
            firsttime = major.rgb(firsttime)
            If Val(firsttime) = 0 Then
100:
                ' The number is drawn by major.rnd_generator(2001, 99999). GoTo 100 repeats the
                ' draw until bgvg finds no match in the used list, and only then is the number
                ' stored.
                Dim outt As Integer = major.rnd_generator(2001, 99999)
                firsttime = outt.ToString
                If bgvg(firsttime) = True Then GoTo 100
                major.sett_writer2_all(200, major.rgb(firsttime), nnf)
            End If
        Catch ex As Exception
            ' Any exception leaves the fixed identifier "422" in place.
            firsttime = "422"
        End Try
        shenasai_TextBox3.Text = firsttime
        Try
            mobile1.Text = major.form_stt_reader("owner_info", "owner_mobile", "", "forms_stt.mdf")
            l_TextBox1.Text = major.form_stt_reader("owner_info", "owner_lname", "", "forms_stt.mdf")
            f_name_tb.Text = major.form_stt_reader("owner_info", "owner_fname", "", "forms_stt.mdf")
            email_TextBox1.Text = major.form_stt_reader("owner_info", "owner_email", "", "forms_stt.mdf")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds ln followed by a comma to the list file. The file content passes through major.rgb on
    ''' reading and again before writing. A missing file starts the list empty, and errors are
    ''' ignored.
    ''' </summary>
    Sub sdfdg(ByVal ln As String)
        Try
            Dim ma1 As String = major.pathh("\data\base\main.dll")
            Dim mmm As String
            If IO.File.Exists(ma1) Then
                mmm = IO.File.ReadAllText(ma1)
            Else
                mmm = ""

            End If
            mmm = major.rgb(mmm)
            mmm = major.rgb(mmm & ln & ",")
            IO.File.WriteAllText(ma1, mmm)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This is a plain substring match on the list text. Any exception, or a missing file, counts
    ''' as not found.
    ''' </summary>
    Function bgvg(ByVal sh As String) As Boolean
        Try
            Dim ma1 As String = major.pathh("\data\base\main.dll")

            If IO.File.Exists(ma1) Then
                Dim vnsh As String = IO.File.ReadAllText(ma1)
                vnsh = major.rgb(vnsh)
                If vnsh.Contains(sh) Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Manual activation adds the "ok_" prefix so that dfsh accepts the typed code like a server
    ''' reply. It also sets the no-support-figure value, because no server data exists on this path.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Val(lock_TextBox4.Text.Trim) = 0 Then
            MsgBox("کاربر گرامی کد فعال سازی را بصورت صحیح وارد نمایید", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        remain_supp_days = -422422422
        dfsh("ok_" & lock_TextBox4.Text)
    End Sub

    Private Sub shenasai_TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shenasai_TextBox3.TextChanged

    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

    End Sub
End Class
