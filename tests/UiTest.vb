' Base of the tests: one fresh copy of the sample databases beside App.exe for each test, and
' ways to act as the user does while a form or message box runs its own loop.
Public MustInherit Class UiTest
    Implements IDisposable

    Shared Sub New()
        ' xunit's own synchronization context stays on the test thread.
        WindowsFormsSynchronizationContext.AutoInstall = False
    End Sub

    Protected Shared ReadOnly AppFolder As String = AppContext.Application.Info.DirectoryPath

    Protected Sub New()
        For Each name As String In {"Cosmos_EC.mdb", "UserData.mdb"}
            Dim pristine As String = IO.Path.Combine(AppFolder, name & ".sample")
            If Not IO.File.Exists(pristine) Then IO.File.Copy(IO.Path.Combine(AppFolder, name), pristine)
            IO.File.Copy(pristine, IO.Path.Combine(AppFolder, name), True)
        Next
    End Sub

    ' Runs the action once the running loop is idle (the program's own loop, or a modal one).
    Protected Shared Sub WhenIdle(ByVal action As Action)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   timer.Dispose()
                                   action()
                               End Sub
        timer.Start()
    End Sub

    ' Answers the next message box as the user would, by its button.
    Protected Shared Sub AnswerMessageBox(ByVal answer As DialogResult)
        WhenIdle(Sub()
                     For Each f As Form In System.Windows.Forms.Application.OpenForms
                         If f.Modal Then
                             f.DialogResult = answer
                             Return
                         End If
                     Next
                     AnswerMessageBox(answer)
                 End Sub)
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In New List(Of Form)(System.Windows.Forms.Application.OpenForms.Cast(Of Form)())
            If Not TypeOf f Is MonitorForm Then f.Dispose()
        Next
    End Sub
End Class
