' The program's own name for My: the forms it serves and the running application.
Friend Module AppContext
    Public ReadOnly Forms As New AppForms

    Public ReadOnly Property Application As My.MyApplication
        Get
            Return My.Application
        End Get
    End Property

    Friend NotInheritable Class AppForms
        ' The one main window that StartupApplication opens.
        Public ReadOnly Property MainForm As MonitorForm
            Get
                Return My.Forms.MonitorForm
            End Get
        End Property

        Public Function GetMainForm() As MonitorForm
            Return MainForm
        End Function
    End Class
End Module
