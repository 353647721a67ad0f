Imports Xunit

''' <summary>The activation form jkhtvb's own steps, behind the licence check.</summary>
Public Class FontReaderTests
    <Fact>
    Public Sub Owner_info_is_saved_and_reloaded()
        Dim f As New font_installer_ns.jkhtvb
        f.Show()
        ' The owner fields are filled and saved with Button2. A second form instance must show
        ' them again, so the values are stored outside the form's controls.
        Find(Of MaskedTextBox)(f, "mobile1").Text = "09121234567"
        Find(Of TextBox)(f, "f_name_tb").Text = "مریم"
        Find(Of TextBox)(f, "l_TextBox1").Text = "احمدی"
        Find(Of TextBox)(f, "email_TextBox1").Text = "m@example.com"
        Dim said As List(Of String) = Answering(Sub() Click(f, "Button2"))
        ' There is no network here, so the site's answer is the message that it can't be reached.
        Assert.Contains(said, Function(s) s.Contains("متاسفانه"))
        f.Close()

        Dim again As New font_installer_ns.jkhtvb
        again.Show()
        Assert.Equal("مریم", Find(Of TextBox)(again, "f_name_tb").Text)
        Assert.Equal("احمدی", Find(Of TextBox)(again, "l_TextBox1").Text)
        Assert.Equal("m@example.com", Find(Of TextBox)(again, "email_TextBox1").Text)
        ' After reload only the ID box's non-emptiness is checked, not its value.
        Assert.NotEqual("", Find(Of TextBox)(again, "shenasai_TextBox3").Text)
        again.Close()
    End Sub

    <Fact>
    Public Sub Activation_code_check_refuses_an_empty_and_a_wrong_code()
        Dim f As New font_installer_ns.jkhtvb
        f.Show()
        ' Button3 with an empty code box gives one message, and a five-digit code gives another.
        ' Each is matched by a phrase rather than its full text.
        Dim said As List(Of String) = Answering(Sub() Click(f, "Button3"))
        Assert.Contains("بصورت صحیح", said.Single)
        Find(Of TextBox)(f, "lock_TextBox4").Text = "12345"
        said = Answering(Sub() Click(f, "Button3"))
        Assert.Contains("مجاز نیست", said.Single)
        f.Close()
    End Sub
End Class
