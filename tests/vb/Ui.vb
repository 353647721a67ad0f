Imports System.Reflection
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What a user does around a step: answers the dialogs it opens (message boxes and forms shown with ShowDialog)
''' and clicks controls. Each answered dialog is kept as "form name: text" (for a message box, its message).
''' </summary>
Public Module Ui
    Public Function Answering(ByVal work As Action, Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Return Answering(work, Function(f, m) answer)
    End Function

    ''' <summary>Answers each dialog with what answer returns for it (the form and its message); answer may fill the form first.</summary>
    Public Function Answering(ByVal work As Action, ByVal answer As Func(Of Form, String, DialogResult)) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 40}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                   If f.Modal AndAlso f.Visible Then
                                       Dim msg As FieldInfo = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       Dim text As String = If(msg IsNot Nothing, CStr(msg.GetValue(f)), f.Text)
                                       seen.Add(f.Name & ": " & text)
                                       f.DialogResult = answer(f, text)
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            work()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>Raises the named control's Click, as a click on it does.</summary>
    Public Sub Click(ByVal f As Control, ByVal name As String)
        Dim c As Control = f.Controls.Find(name, True)(0)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    Public Function Find(Of T As Control)(ByVal f As Control, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>A form's member that is not a control (an item, a menu entry, a timer), by its name.</summary>
    Public Function Member(Of T)(ByVal f As Object, ByVal name As String) As T
        Const flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
        Dim p As PropertyInfo = f.GetType.GetProperty(name, flags)
        Return CType(If(p IsNot Nothing, p.GetValue(f), f.GetType.GetField(name, flags).GetValue(f)), T)
    End Function

    ''' <summary>Calls a form's handler or other private method by its name.</summary>
    Public Sub Run(ByVal f As Object, ByVal name As String, ByVal ParamArray args() As Object)
        f.GetType.GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(f, args)
    End Sub

    ''' <summary>Lets queued window messages and timers run for a while.</summary>
    Public Sub Pump(ByVal ms As Integer)
        Dim until As Date = Now.AddMilliseconds(ms)
        While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub
End Module
