' The main window: the MDI container that the data screens open in, with the labels they report to.
Friend NotInheritable Class MonitorForm
    Inherits Form

    Private ReadOnly _menu As New MenuStrip
    Private ReadOnly _screensMenu As New ToolStripMenuItem("&Screens")
    Private ReadOnly _infoPanel As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 48}
    Private ReadOnly _titleLabel As New Label With {.AutoSize = True}
    Private ReadOnly _subtitleLabel As New Label With {.AutoSize = True}
    Private ReadOnly _pictureBox As New PictureBox With {.Size = New Size(32, 32)}
    Private ReadOnly _codeLabel As New Label With {.AutoSize = True}
    Private ReadOnly _descriptionLabel As New Label With {.AutoSize = True}
    Private ReadOnly _positionLabel As New Label With {.AutoSize = True}
    Private ReadOnly _notesLabel As New Label With {.AutoSize = True}
    Private ReadOnly _statusLabel As New Label With {.AutoSize = True}

    ' True once the window has loaded.
    Public IsReady As Boolean

    Public Sub New()
        IsMdiContainer = True
        Size = New Size(1024, 768)
        _infoPanel.Controls.AddRange(New Control() {_titleLabel, _subtitleLabel, _pictureBox, _codeLabel, _descriptionLabel, _positionLabel, _notesLabel, _statusLabel})
        Controls.Add(_infoPanel)
        AddScreen("EntryForm", Sub() My.Forms.EntryForm.Show())
        AddScreen("Hor", Sub() My.Forms.Hor.Show())
        AddScreen("DataEntryForm", Sub() My.Forms.DataEntryForm.Show())
        AddScreen("DatabaseToolForm", Sub() My.Forms.DatabaseToolForm.Show())
        AddScreen("DatabaseForm", Sub() My.Forms.DatabaseForm.Show())
        AddScreen("DatabaseOptionsForm", Sub() My.Forms.DatabaseOptionsForm.Show())
        AddScreen("ConfigForm", Sub() My.Forms.ConfigForm.Show())
        AddScreen("MainForm4", Sub() My.Forms.MainForm4.Show())
        AddScreen("MainForm5", Sub() My.Forms.MainForm5.Show())
        AddScreen("OptionsForm", Sub() My.Forms.OptionsForm.Show())
        AddScreen("OptionsForm4", Sub() My.Forms.OptionsForm4.Show())
        AddScreen("OptionsForm5", Sub() My.Forms.OptionsForm5.Show())
        AddScreen("OptionsForm6", Sub() My.Forms.OptionsForm6.Show())
        AddScreen("MainForm2", Sub() My.Forms.MainForm2.Show())
        AddScreen("OptionsForm8", Sub() My.Forms.OptionsForm8.Show())
        AddScreen("OptionsForm9", Sub() My.Forms.OptionsForm9.Show())
        AddScreen("OptionsForm10", Sub() My.Forms.OptionsForm10.Show())
        AddScreen("OptionsForm11", Sub() My.Forms.OptionsForm11.Show())
        AddScreen("SettingsForm", Sub() My.Forms.SettingsForm.Show())
        AddScreen("SettingsForm2", Sub() My.Forms.SettingsForm2.Show())
        AddScreen("SettingsForm5", Sub() My.Forms.SettingsForm5.Show())
        _menu.Items.Add(_screensMenu)
        _menu.Items.Add(New ToolStripMenuItem("&InfoDialog", Nothing, Sub() My.Forms.InfoDialog.Show()))
        MainMenuStrip = _menu
        Controls.Add(_menu)
    End Sub

    Private Sub AddScreen(ByVal name As String, ByVal open As Action)
        _screensMenu.DropDownItems.Add(New ToolStripMenuItem(name, Nothing, Sub() open()))
    End Sub

    Private Sub MonitorForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        IsReady = True
    End Sub

    Public Function GetTitleLabel() As Label
        Return _titleLabel
    End Function

    Public Function GetSubtitleLabel() As Label
        Return _subtitleLabel
    End Function

    Public Function GetPictureBox() As PictureBox
        Return _pictureBox
    End Function

    Public Function GetCodeLabel() As Label
        Return _codeLabel
    End Function

    Public Function GetDescriptionLabel() As Label
        Return _descriptionLabel
    End Function

    Public Function GetPositionLabel() As Label
        Return _positionLabel
    End Function

    Public Function GetNotesLabel() As Label
        Return _notesLabel
    End Function

    Public Function GetStatusLabel() As Label
        Return _statusLabel
    End Function
End Class
