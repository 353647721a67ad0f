Option Strict On
Option Explicit On


Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = False
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Public Sub SelectMainForm()
            Dim ARGS() As String

            ARGS = Environment.GetCommandLineArgs()

            If ARGS.Length > 1 Then
                Select Case ARGS(1).ToString
                    Case "dic_ar2far1.dll"
                        Me.MainForm = My.Forms.dic_fa_ar

                    Case "dic_en_2_farsi2.dll"
                        Me.MainForm = My.Forms.dic_fa_en

                    Case "dic_fa_en_complete.dll"
                        Me.MainForm = My.Forms.dic_fa_en_complete

                    Case "dic_fin2far4.dll"
                        Me.MainForm = My.Forms.dic_fa_fin

                    Case "dic_fre2far5.dll"
                        Me.MainForm = My.Forms.dic_fa_fr

                    Case "dic_ger2far6.dll"
                        Me.MainForm = My.Forms.dic_fa_ger

                    Case "dic_ita2far7.dll"
                        Me.MainForm = My.Forms.dic_fa_ita

                    Case "dic_spa2far8.dll"
                        Me.MainForm = My.Forms.dic_fa_spa

                    Case "dic_swe2far9.dll"
                        Me.MainForm = My.Forms.dic_fa_swe

                    Case Else
                        MsgBox("متاسقانه قادر به اجرای لغت نامه مورد نظر شما نیستم")

                End Select
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            SelectMainForm()
            If Me.MainForm Is Nothing Then
                Environment.Exit(0)
            End If
        End Sub

    End Class

End Namespace
