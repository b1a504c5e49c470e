Partial Class SettingsForm2
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Public WithEvents SecondButton As System.Windows.Forms.Button
    Public WithEvents ThirdButton As System.Windows.Forms.Button
    Public WithEvents OptionCheck1 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents TextBox2 As System.Windows.Forms.TextBox
    Public WithEvents TextBox3 As System.Windows.Forms.TextBox
    Public WithEvents TextBox4 As System.Windows.Forms.TextBox
    Public WithEvents TextBox5 As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents OptionCheck2 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck3 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck4 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck5 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck6 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck7 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck8 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents OptionCheck9 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck10 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck11 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck12 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck13 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck14 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck15 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck16 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck17 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck18 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck19 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck20 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents OptionCheck21 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck22 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck23 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck24 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents OptionCheck25 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck26 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck27 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents OptionCheck28 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck29 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheck30 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Public WithEvents TextBox6 As System.Windows.Forms.TextBox
    Public WithEvents TextBox7 As System.Windows.Forms.TextBox
    Public WithEvents TextBox8 As System.Windows.Forms.TextBox
    Public WithEvents TextBox9 As System.Windows.Forms.TextBox
    Public WithEvents TextBox10 As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents GroupBox8 As System.Windows.Forms.GroupBox

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainPanel = New Panel With {.Name = "MainPanel", .Location = New Point(12, 12), .Size = New Size(146, 110)}
        Me.FirstButton = New Button With {.Name = "FirstButton", .Text = "FirstButton", .Location = New Point(8, 8), .Size = New Size(130, 22)}
        Me.SecondButton = New Button With {.Name = "SecondButton", .Text = "SecondButton", .Location = New Point(8, 32), .Size = New Size(130, 22)}
        Me.ThirdButton = New Button With {.Name = "ThirdButton", .Text = "ThirdButton", .Location = New Point(8, 56), .Size = New Size(130, 22)}
        Me.OptionCheck1 = New CheckBox With {.Name = "OptionCheck1", .Text = "OptionCheck1", .Location = New Point(8, 80), .Size = New Size(130, 22)}
        Me.GroupBox1 = New GroupBox With {.Name = "GroupBox1", .Text = "GroupBox1", .Location = New Point(164, 12), .Size = New Size(282, 170)}
        Me.TextBox1 = New TextBox With {.Name = "TextBox1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.TextBox2 = New TextBox With {.Name = "TextBox2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.TextBox3 = New TextBox With {.Name = "TextBox3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.TextBox4 = New TextBox With {.Name = "TextBox4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.TextBox5 = New TextBox With {.Name = "TextBox5", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.Label1 = New Label With {.Name = "Label1", .Text = "Label1", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.Label2 = New Label With {.Name = "Label2", .Text = "Label2", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.Label3 = New Label With {.Name = "Label3", .Text = "Label3", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.Label4 = New Label With {.Name = "Label4", .Text = "Label4", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.Label5 = New Label With {.Name = "Label5", .Text = "Label5", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.GroupBox2 = New GroupBox With {.Name = "GroupBox2", .Text = "GroupBox2", .Location = New Point(468, 12), .Size = New Size(282, 170)}
        Me.OptionCheck2 = New CheckBox With {.Name = "OptionCheck2", .Text = "OptionCheck2", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.OptionCheck3 = New CheckBox With {.Name = "OptionCheck3", .Text = "OptionCheck3", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.OptionCheck4 = New CheckBox With {.Name = "OptionCheck4", .Text = "OptionCheck4", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.OptionCheck5 = New CheckBox With {.Name = "OptionCheck5", .Text = "OptionCheck5", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.OptionCheck6 = New CheckBox With {.Name = "OptionCheck6", .Text = "OptionCheck6", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.OptionCheck7 = New CheckBox With {.Name = "OptionCheck7", .Text = "OptionCheck7", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.OptionCheck8 = New CheckBox With {.Name = "OptionCheck8", .Text = "OptionCheck8", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.GroupBox3 = New GroupBox With {.Name = "GroupBox3", .Text = "GroupBox3", .Location = New Point(12, 188), .Size = New Size(282, 170)}
        Me.OptionCheck9 = New CheckBox With {.Name = "OptionCheck9", .Text = "OptionCheck9", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.OptionCheck10 = New CheckBox With {.Name = "OptionCheck10", .Text = "OptionCheck10", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.OptionCheck11 = New CheckBox With {.Name = "OptionCheck11", .Text = "OptionCheck11", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.OptionCheck12 = New CheckBox With {.Name = "OptionCheck12", .Text = "OptionCheck12", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.OptionCheck13 = New CheckBox With {.Name = "OptionCheck13", .Text = "OptionCheck13", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.OptionCheck14 = New CheckBox With {.Name = "OptionCheck14", .Text = "OptionCheck14", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.OptionCheck15 = New CheckBox With {.Name = "OptionCheck15", .Text = "OptionCheck15", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.OptionCheck16 = New CheckBox With {.Name = "OptionCheck16", .Text = "OptionCheck16", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.OptionCheck17 = New CheckBox With {.Name = "OptionCheck17", .Text = "OptionCheck17", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.OptionCheck18 = New CheckBox With {.Name = "OptionCheck18", .Text = "OptionCheck18", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.OptionCheck19 = New CheckBox With {.Name = "OptionCheck19", .Text = "OptionCheck19", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.OptionCheck20 = New CheckBox With {.Name = "OptionCheck20", .Text = "OptionCheck20", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.GroupBox4 = New GroupBox With {.Name = "GroupBox4", .Text = "GroupBox4", .Location = New Point(772, 12), .Size = New Size(146, 122)}
        Me.OptionCheck21 = New CheckBox With {.Name = "OptionCheck21", .Text = "OptionCheck21", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.OptionCheck22 = New CheckBox With {.Name = "OptionCheck22", .Text = "OptionCheck22", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.OptionCheck23 = New CheckBox With {.Name = "OptionCheck23", .Text = "OptionCheck23", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.OptionCheck24 = New CheckBox With {.Name = "OptionCheck24", .Text = "OptionCheck24", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.GroupBox5 = New GroupBox With {.Name = "GroupBox5", .Text = "GroupBox5", .Location = New Point(772, 140), .Size = New Size(146, 98)}
        Me.OptionCheck25 = New CheckBox With {.Name = "OptionCheck25", .Text = "OptionCheck25", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.OptionCheck26 = New CheckBox With {.Name = "OptionCheck26", .Text = "OptionCheck26", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.OptionCheck27 = New CheckBox With {.Name = "OptionCheck27", .Text = "OptionCheck27", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.GroupBox6 = New GroupBox With {.Name = "GroupBox6", .Text = "GroupBox6", .Location = New Point(316, 188), .Size = New Size(146, 98)}
        Me.OptionCheck28 = New CheckBox With {.Name = "OptionCheck28", .Text = "OptionCheck28", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.OptionCheck29 = New CheckBox With {.Name = "OptionCheck29", .Text = "OptionCheck29", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.OptionCheck30 = New CheckBox With {.Name = "OptionCheck30", .Text = "OptionCheck30", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.GroupBox7 = New GroupBox With {.Name = "GroupBox7", .Text = "GroupBox7", .Location = New Point(468, 188), .Size = New Size(282, 170)}
        Me.TextBox6 = New TextBox With {.Name = "TextBox6", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.TextBox7 = New TextBox With {.Name = "TextBox7", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.TextBox8 = New TextBox With {.Name = "TextBox8", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.TextBox9 = New TextBox With {.Name = "TextBox9", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.TextBox10 = New TextBox With {.Name = "TextBox10", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.Label6 = New Label With {.Name = "Label6", .Text = "Label6", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.Label7 = New Label With {.Name = "Label7", .Text = "Label7", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.Label8 = New Label With {.Name = "Label8", .Text = "Label8", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.Label9 = New Label With {.Name = "Label9", .Text = "Label9", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.Label10 = New Label With {.Name = "Label10", .Text = "Label10", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.GroupBox8 = New GroupBox With {.Name = "GroupBox8", .Text = "GroupBox8", .Location = New Point(772, 244), .Size = New Size(146, 48)}
        Me.MainPanel.Controls.AddRange(New Control() {Me.FirstButton, Me.SecondButton, Me.ThirdButton, Me.OptionCheck1})
        Me.GroupBox1.Controls.AddRange(New Control() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5})
        Me.GroupBox2.Controls.AddRange(New Control() {Me.OptionCheck2, Me.OptionCheck3, Me.OptionCheck4, Me.OptionCheck5, Me.OptionCheck6, Me.OptionCheck7, Me.OptionCheck8})
        Me.GroupBox3.Controls.AddRange(New Control() {Me.OptionCheck9, Me.OptionCheck10, Me.OptionCheck11, Me.OptionCheck12, Me.OptionCheck13, Me.OptionCheck14, Me.OptionCheck15, Me.OptionCheck16, Me.OptionCheck17, Me.OptionCheck18, Me.OptionCheck19, Me.OptionCheck20})
        Me.GroupBox4.Controls.AddRange(New Control() {Me.OptionCheck21, Me.OptionCheck22, Me.OptionCheck23, Me.OptionCheck24})
        Me.GroupBox5.Controls.AddRange(New Control() {Me.OptionCheck25, Me.OptionCheck26, Me.OptionCheck27})
        Me.GroupBox6.Controls.AddRange(New Control() {Me.OptionCheck28, Me.OptionCheck29, Me.OptionCheck30})
        Me.GroupBox7.Controls.AddRange(New Control() {Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10})
        Me.Name = "SettingsForm2"
        Me.Text = "SettingsForm2"
        Me.ClientSize = New Size(930, 370)
        Me.Controls.AddRange(New Control() {Me.MainPanel, Me.GroupBox1, Me.GroupBox2, Me.GroupBox3, Me.GroupBox4, Me.GroupBox5, Me.GroupBox6, Me.GroupBox7, Me.GroupBox8})
    End Sub
End Class
