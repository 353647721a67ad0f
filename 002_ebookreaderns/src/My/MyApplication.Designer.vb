Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = false
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        ''' <summary>The e-book catalogue; with the argument "salamat", the article reader.</summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Dim ARGS() As String = Environment.GetCommandLineArgs()
            Me.MainForm = If(ARGS.Length > 1 AndAlso ARGS(1) = "salamat", CType(My.Forms.salamat, Form), My.Forms.ebooks)
        End Sub
    End Class
End Namespace
