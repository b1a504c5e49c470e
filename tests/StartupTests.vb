Public Class StartupTests
    Inherits UiTest

    <Fact>
    Public Sub TheStartOpensTheMainWindowAsAnMdiContainerThatIsReady()
        Dim sawReady As Boolean
        Dim sawMdi As Boolean
        WhenIdle(Sub()
                     Dim main As MonitorForm = AppContext.Forms.MainForm
                     sawReady = main.IsReady
                     sawMdi = main.IsMdiContainer AndAlso main.Visible
                     main.Close()
                 End Sub)
        Call New StartupApplication().Run(New String() {})
        Assert.True(sawMdi)
        Assert.True(sawReady)
    End Sub
End Class
