' The small status window that EntryForm reports its loads to. It stays over the main window, in
' its lower right corner, so that it is seen beside the (maximized) entry screen.
Friend NotInheritable Class Hor
    Inherits Form

    Public ReadOnly StatusLabel As New Label With {.AutoSize = True, .Location = New Point(8, 8)}
    Public ReadOnly ItemsLabel As New Label With {.AutoSize = True, .Location = New Point(8, 32)}
    Public ReadOnly PositionLabel As New Label With {.AutoSize = True, .Location = New Point(8, 56)}

    Public Sub New()
        ClientSize = New Size(360, 84)
        Controls.AddRange(New Control() {StatusLabel, ItemsLabel, PositionLabel})
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        Dim main As MonitorForm = AppContext.Forms.MainForm
        Owner = main
        StartPosition = FormStartPosition.Manual
        Location = New Point(main.Right - Width - 16, main.Bottom - Height - 72)
        Show()
    End Sub

    ' True when the database file is there: Cosmos_EC.mdb beside the exe.
    Public ReadOnly Property esta_dbf As Boolean
        Get
            Return IO.File.Exists(IO.Path.Combine(AppContext.Application.Info.DirectoryPath, "Cosmos_EC.mdb"))
        End Get
    End Property
End Class
