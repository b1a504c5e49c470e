Partial Class OptionsForm5
    Inherits System.Windows.Forms.Form

    Friend WithEvents SettingsWatcher As System.IO.FileSystemWatcher
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Public WithEvents BrowseButton As System.Windows.Forms.Button
    Public WithEvents CancelButton As System.Windows.Forms.Button
    Public WithEvents CheckBox01 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox01 As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox02 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox03 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox02 As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox04 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox05 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox06 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox07 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox08 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox09 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox03 As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox04 As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox05 As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox06 As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox07 As System.Windows.Forms.GroupBox
    Public WithEvents TextBox01 As System.Windows.Forms.TextBox
    Public WithEvents TextBox02 As System.Windows.Forms.TextBox
    Public WithEvents TextBox03 As System.Windows.Forms.TextBox
    Public WithEvents TextBox04 As System.Windows.Forms.TextBox
    Public WithEvents TextBox05 As System.Windows.Forms.TextBox
    Public WithEvents Label01 As System.Windows.Forms.Label
    Public WithEvents Label02 As System.Windows.Forms.Label
    Public WithEvents Label03 As System.Windows.Forms.Label
    Public WithEvents Label04 As System.Windows.Forms.Label
    Public WithEvents Label05 As System.Windows.Forms.Label
    Public WithEvents GroupBox08 As System.Windows.Forms.GroupBox
    Public WithEvents ComboBox01 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox02 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox03 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox04 As System.Windows.Forms.ComboBox

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.ContentPanel = New Panel With {.Name = "ContentPanel", .Location = New Point(12, 12), .Size = New Size(146, 110)}
        Me.ApplyButton = New Button With {.Name = "ApplyButton", .Text = "ApplyButton", .Location = New Point(8, 8), .Size = New Size(130, 22)}
        Me.BrowseButton = New Button With {.Name = "BrowseButton", .Text = "BrowseButton", .Location = New Point(8, 32), .Size = New Size(130, 22)}
        Me.CancelButton = New Button With {.Name = "CancelButton", .Text = "CancelButton", .Location = New Point(8, 56), .Size = New Size(130, 22)}
        Me.CheckBox01 = New CheckBox With {.Name = "CheckBox01", .Text = "CheckBox01", .Location = New Point(8, 80), .Size = New Size(130, 22)}
        Me.GroupBox01 = New GroupBox With {.Name = "GroupBox01", .Text = "GroupBox01", .Location = New Point(164, 12), .Size = New Size(146, 74)}
        Me.CheckBox02 = New CheckBox With {.Name = "CheckBox02", .Text = "CheckBox02", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CheckBox03 = New CheckBox With {.Name = "CheckBox03", .Text = "CheckBox03", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.GroupBox02 = New GroupBox With {.Name = "GroupBox02", .Text = "GroupBox02", .Location = New Point(316, 12), .Size = New Size(282, 170)}
        Me.CheckBox04 = New CheckBox With {.Name = "CheckBox04", .Text = "CheckBox04", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CheckBox05 = New CheckBox With {.Name = "CheckBox05", .Text = "CheckBox05", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.CheckBox06 = New CheckBox With {.Name = "CheckBox06", .Text = "CheckBox06", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.CheckBox07 = New CheckBox With {.Name = "CheckBox07", .Text = "CheckBox07", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.CheckBox08 = New CheckBox With {.Name = "CheckBox08", .Text = "CheckBox08", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.CheckBox09 = New CheckBox With {.Name = "CheckBox09", .Text = "CheckBox09", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.CheckBox10 = New CheckBox With {.Name = "CheckBox10", .Text = "CheckBox10", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.GroupBox03 = New GroupBox With {.Name = "GroupBox03", .Text = "GroupBox03", .Location = New Point(620, 12), .Size = New Size(282, 170)}
        Me.CheckBox11 = New CheckBox With {.Name = "CheckBox11", .Text = "CheckBox11", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CheckBox12 = New CheckBox With {.Name = "CheckBox12", .Text = "CheckBox12", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.CheckBox13 = New CheckBox With {.Name = "CheckBox13", .Text = "CheckBox13", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.CheckBox14 = New CheckBox With {.Name = "CheckBox14", .Text = "CheckBox14", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.CheckBox15 = New CheckBox With {.Name = "CheckBox15", .Text = "CheckBox15", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.CheckBox16 = New CheckBox With {.Name = "CheckBox16", .Text = "CheckBox16", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.CheckBox17 = New CheckBox With {.Name = "CheckBox17", .Text = "CheckBox17", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.CheckBox18 = New CheckBox With {.Name = "CheckBox18", .Text = "CheckBox18", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.CheckBox19 = New CheckBox With {.Name = "CheckBox19", .Text = "CheckBox19", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.CheckBox20 = New CheckBox With {.Name = "CheckBox20", .Text = "CheckBox20", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.CheckBox21 = New CheckBox With {.Name = "CheckBox21", .Text = "CheckBox21", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.CheckBox22 = New CheckBox With {.Name = "CheckBox22", .Text = "CheckBox22", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.GroupBox04 = New GroupBox With {.Name = "GroupBox04", .Text = "GroupBox04", .Location = New Point(164, 92), .Size = New Size(146, 122)}
        Me.CheckBox23 = New CheckBox With {.Name = "CheckBox23", .Text = "CheckBox23", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CheckBox24 = New CheckBox With {.Name = "CheckBox24", .Text = "CheckBox24", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.CheckBox25 = New CheckBox With {.Name = "CheckBox25", .Text = "CheckBox25", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.CheckBox26 = New CheckBox With {.Name = "CheckBox26", .Text = "CheckBox26", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.GroupBox05 = New GroupBox With {.Name = "GroupBox05", .Text = "GroupBox05", .Location = New Point(12, 128), .Size = New Size(146, 98)}
        Me.CheckBox27 = New CheckBox With {.Name = "CheckBox27", .Text = "CheckBox27", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CheckBox28 = New CheckBox With {.Name = "CheckBox28", .Text = "CheckBox28", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.CheckBox29 = New CheckBox With {.Name = "CheckBox29", .Text = "CheckBox29", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.GroupBox06 = New GroupBox With {.Name = "GroupBox06", .Text = "GroupBox06", .Location = New Point(316, 188), .Size = New Size(146, 98)}
        Me.CheckBox30 = New CheckBox With {.Name = "CheckBox30", .Text = "CheckBox30", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CheckBox31 = New CheckBox With {.Name = "CheckBox31", .Text = "CheckBox31", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.CheckBox32 = New CheckBox With {.Name = "CheckBox32", .Text = "CheckBox32", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.GroupBox07 = New GroupBox With {.Name = "GroupBox07", .Text = "GroupBox07", .Location = New Point(468, 188), .Size = New Size(282, 170)}
        Me.TextBox01 = New TextBox With {.Name = "TextBox01", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.TextBox02 = New TextBox With {.Name = "TextBox02", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.TextBox03 = New TextBox With {.Name = "TextBox03", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.TextBox04 = New TextBox With {.Name = "TextBox04", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.TextBox05 = New TextBox With {.Name = "TextBox05", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.Label01 = New Label With {.Name = "Label01", .Text = "Label01", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.Label02 = New Label With {.Name = "Label02", .Text = "Label02", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.Label03 = New Label With {.Name = "Label03", .Text = "Label03", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.Label04 = New Label With {.Name = "Label04", .Text = "Label04", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.Label05 = New Label With {.Name = "Label05", .Text = "Label05", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.GroupBox08 = New GroupBox With {.Name = "GroupBox08", .Text = "GroupBox08", .Location = New Point(772, 188), .Size = New Size(146, 122)}
        Me.ComboBox01 = New ComboBox With {.Name = "ComboBox01", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.ComboBox02 = New ComboBox With {.Name = "ComboBox02", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.ComboBox03 = New ComboBox With {.Name = "ComboBox03", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ComboBox04 = New ComboBox With {.Name = "ComboBox04", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.ContentPanel.Controls.AddRange(New Control() {Me.ApplyButton, Me.BrowseButton, Me.CancelButton, Me.CheckBox01})
        Me.GroupBox01.Controls.AddRange(New Control() {Me.CheckBox02, Me.CheckBox03})
        Me.GroupBox02.Controls.AddRange(New Control() {Me.CheckBox04, Me.CheckBox05, Me.CheckBox06, Me.CheckBox07, Me.CheckBox08, Me.CheckBox09, Me.CheckBox10})
        Me.GroupBox03.Controls.AddRange(New Control() {Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.CheckBox20, Me.CheckBox21, Me.CheckBox22})
        Me.GroupBox04.Controls.AddRange(New Control() {Me.CheckBox23, Me.CheckBox24, Me.CheckBox25, Me.CheckBox26})
        Me.GroupBox05.Controls.AddRange(New Control() {Me.CheckBox27, Me.CheckBox28, Me.CheckBox29})
        Me.GroupBox06.Controls.AddRange(New Control() {Me.CheckBox30, Me.CheckBox31, Me.CheckBox32})
        Me.GroupBox07.Controls.AddRange(New Control() {Me.TextBox01, Me.TextBox02, Me.TextBox03, Me.TextBox04, Me.TextBox05, Me.Label01, Me.Label02, Me.Label03, Me.Label04, Me.Label05})
        Me.GroupBox08.Controls.AddRange(New Control() {Me.ComboBox01, Me.ComboBox02, Me.ComboBox03, Me.ComboBox04})
        Me.Name = "OptionsForm5"
        Me.Text = "OptionsForm5"
        Me.ClientSize = New Size(930, 370)
        Me.Controls.AddRange(New Control() {Me.ContentPanel, Me.GroupBox01, Me.GroupBox02, Me.GroupBox03, Me.GroupBox04, Me.GroupBox05, Me.GroupBox06, Me.GroupBox07, Me.GroupBox08})
    End Sub
End Class
