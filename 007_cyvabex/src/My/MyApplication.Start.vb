Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The record comes from the command line as "parent_name@parent_num@true|falseN@form title@section" and goes
        ''' into the main form's Tag, where the program that opens attachment_new puts it.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            If e.CommandLine.Count > 0 Then Global.cyvabex.attachment_new.Tag = e.CommandLine(0)
        End Sub
    End Class
End Namespace
