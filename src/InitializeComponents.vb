' The designer layout of these forms is not in the files: each InitializeComponent sets up the
' component container that Dispose releases, and the form opens empty.

Partial Class DatabaseForm
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
    End Sub
End Class

Partial Class MainForm4
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
    End Sub
End Class

Partial Class OptionsForm
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
    End Sub
End Class

Partial Class OptionsForm10
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
    End Sub
End Class

Partial Class OptionsForm4
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
    End Sub
End Class

Partial Class OptionsForm6
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
    End Sub
End Class

Partial Class OptionsForm9
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
    End Sub
End Class

Partial Class SettingsForm5
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
    End Sub
End Class
