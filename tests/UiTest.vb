' Base of the tests: one fresh copy of the sample databases beside App.exe for each test, and
' ways to act as the user does: through the main window's menu, and by answering message boxes.
Imports Mono.Data.Sqlite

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
            IO.File.Delete(IO.Path.Combine(AppFolder, name))
            IO.File.Copy(pristine, IO.Path.Combine(AppFolder, name))
        Next
    End Sub

    ' Opens a screen as the user does, from the main window's menu, and gives the form it opened.
    Protected Shared Function OpenFromMenu(ByVal itemText As String) As Form
        Dim main As MonitorForm = AppContext.Forms.MainForm
        main.Show()
        Dim items As New List(Of ToolStripItem)
        For Each top As ToolStripMenuItem In main.MainMenuStrip.Items
            items.Add(top)
            items.AddRange(top.DropDownItems.Cast(Of ToolStripItem)())
        Next
        items.First(Function(i) Replace(i.Text, "&", "") = itemText).PerformClick()
        Return System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Last(Function(f) f.GetType().Name = itemText)
    End Function

    ' Runs the action once the running loop (the program's own, or a modal one) is idle.
    Protected Shared Sub WhenIdle(ByVal action As Action)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   timer.Dispose()
                                   action()
                               End Sub
        timer.Start()
    End Sub

    ' Answers the next message boxes in turn, as the user would, by their buttons.
    Protected Shared Sub AnswerMessageBoxes(ByVal ParamArray answers() As DialogResult)
        AnswerNext(answers, 0, Nothing)
    End Sub

    Private Shared Sub AnswerNext(ByVal answers() As DialogResult, ByVal index As Integer, ByVal answered As Form)
        If index = answers.Length Then Return
        WhenIdle(Sub()
                     Dim box As Form = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f IsNot answered)
                     If box Is Nothing Then
                         AnswerNext(answers, index, answered)
                     Else
                         box.DialogResult = answers(index)
                         AnswerNext(answers, index + 1, box)
                     End If
                 End Sub)
    End Sub

    ' Reads one value from a database file beside App.exe.
    Protected Shared Function QueryScalar(ByVal file As String, ByVal sql As String) As Object
        Using db As New SqliteConnection("Data Source=" & IO.Path.Combine(AppFolder, file))
            db.Open()
            Using cmd As SqliteCommand = db.CreateCommand()
                cmd.CommandText = sql
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub
End Class
