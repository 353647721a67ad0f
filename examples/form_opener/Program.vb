''' <summary>
''' Opens a form of galretia or font_installer_ns by its name, as the suite's programs open them, after the suite's
''' login (master.main_load_lite) has written the session:
''' form_opener.exe galretia.alarm_book   or   form_opener.exe font_installer_ns.jkhtvb
''' </summary>
Module Program
    Sub Main(ByVal args() As String)
        If args.Length = 0 Then
            Console.WriteLine("usage: form_opener <namespace.form>, e.g. galretia.about_us or font_installer_ns.jkhtvb")
            Return
        End If
        Dim t As Type = Nothing
        For Each lib_name As String In New String() {"galretia", "font_installer_ns"}
            t = If(t, Reflection.Assembly.Load(lib_name).GetType(args(0), False, True))
        Next
        If t Is Nothing OrElse Not GetType(Form).IsAssignableFrom(t) Then
            Console.WriteLine("no form named " & args(0))
            Return
        End If
        Dim major As New galretia.master
        Dim main As Form = CType(Activator.CreateInstance(t), Form)
        If major.main_load_lite(main, New Label, New Label, New Label) Then Application.Run(main)
    End Sub
End Module
