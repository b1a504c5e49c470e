Module Program
    Sub Main(args As String())
        Call New StartupApplication().Run(args)
    End Sub
End Module
