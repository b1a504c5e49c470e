Partial Friend NotInheritable Class SettingsForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ContentPanel As Panel
    Friend WithEvents Button1 As Button
    Public WithEvents Button2 As Button
    Public WithEvents Button3 As Button
    Public WithEvents CheckBox01 As CheckBox
    Public WithEvents GroupBox1 As GroupBox
    Public WithEvents CheckBox02 As CheckBox
    Public WithEvents CheckBox03 As CheckBox
    Public WithEvents CheckBox04 As CheckBox
    Public WithEvents CheckBox05 As CheckBox
    Public WithEvents CheckBox06 As CheckBox
    Public WithEvents CheckBox07 As CheckBox
    Public WithEvents CheckBox08 As CheckBox
    Public WithEvents GroupBox2 As GroupBox
    Public WithEvents CheckBox09 As CheckBox
    Public WithEvents CheckBox10 As CheckBox
    Public WithEvents CheckBox11 As CheckBox
    Public WithEvents CheckBox12 As CheckBox
    Public WithEvents CheckBox13 As CheckBox
    Public WithEvents CheckBox14 As CheckBox
    Public WithEvents CheckBox15 As CheckBox
    Public WithEvents CheckBox16 As CheckBox
    Public WithEvents CheckBox17 As CheckBox
    Public WithEvents CheckBox18 As CheckBox
    Public WithEvents CheckBox19 As CheckBox
    Public WithEvents CheckBox20 As CheckBox
    Public WithEvents GroupBox3 As GroupBox
    Public WithEvents CheckBox21 As CheckBox
    Public WithEvents CheckBox22 As CheckBox
    Public WithEvents CheckBox23 As CheckBox
    Public WithEvents CheckBox24 As CheckBox
    Public WithEvents GroupBox4 As GroupBox
    Public WithEvents CheckBox25 As CheckBox
    Public WithEvents CheckBox26 As CheckBox
    Public WithEvents CheckBox27 As CheckBox
    Public WithEvents GroupBox5 As GroupBox
    Public WithEvents CheckBox28 As CheckBox
    Public WithEvents CheckBox29 As CheckBox
    Public WithEvents CheckBox30 As CheckBox
    Public WithEvents GroupBox6 As GroupBox
    Public WithEvents TextBox1 As TextBox
    Public WithEvents TextBox2 As TextBox
    Public WithEvents TextBox3 As TextBox
    Public WithEvents TextBox4 As TextBox
    Public WithEvents TextBox5 As TextBox
    Public WithEvents Label1 As Label
    Public WithEvents Label2 As Label
    Public WithEvents Label3 As Label
    Public WithEvents Label4 As Label
    Public WithEvents Label5 As Label
    Public WithEvents GroupBox7 As GroupBox
    Public WithEvents ComboBox1 As ComboBox
    Public WithEvents ComboBox2 As ComboBox
    Public WithEvents ComboBox3 As ComboBox
    Public WithEvents ComboBox4 As ComboBox
    Public WithEvents ComboBox5 As ComboBox
    Public WithEvents Button4 As Button
    Public WithEvents Button5 As Button

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.ContentPanel = New Panel With {.Name = "ContentPanel", .Location = New Point(12, 12), .Size = New Size(146, 110)}
        Me.Button1 = New Button With {.Name = "Button1", .Text = "Button1", .Location = New Point(8, 8), .Size = New Size(130, 22)}
        Me.Button2 = New Button With {.Name = "Button2", .Text = "Button2", .Location = New Point(8, 32), .Size = New Size(130, 22)}
        Me.Button3 = New Button With {.Name = "Button3", .Text = "Button3", .Location = New Point(8, 56), .Size = New Size(130, 22)}
        Me.CheckBox01 = New CheckBox With {.Name = "CheckBox01", .Text = "CheckBox01", .Location = New Point(8, 80), .Size = New Size(130, 22)}
        Me.GroupBox1 = New GroupBox With {.Name = "GroupBox1", .Text = "GroupBox1", .Location = New Point(164, 12), .Size = New Size(282, 170)}
        Me.CheckBox02 = New CheckBox With {.Name = "CheckBox02", .Text = "CheckBox02", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CheckBox03 = New CheckBox With {.Name = "CheckBox03", .Text = "CheckBox03", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.CheckBox04 = New CheckBox With {.Name = "CheckBox04", .Text = "CheckBox04", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.CheckBox05 = New CheckBox With {.Name = "CheckBox05", .Text = "CheckBox05", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.CheckBox06 = New CheckBox With {.Name = "CheckBox06", .Text = "CheckBox06", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.CheckBox07 = New CheckBox With {.Name = "CheckBox07", .Text = "CheckBox07", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.CheckBox08 = New CheckBox With {.Name = "CheckBox08", .Text = "CheckBox08", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.GroupBox2 = New GroupBox With {.Name = "GroupBox2", .Text = "GroupBox2", .Location = New Point(468, 12), .Size = New Size(282, 170)}
        Me.CheckBox09 = New CheckBox With {.Name = "CheckBox09", .Text = "CheckBox09", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CheckBox10 = New CheckBox With {.Name = "CheckBox10", .Text = "CheckBox10", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.CheckBox11 = New CheckBox With {.Name = "CheckBox11", .Text = "CheckBox11", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.CheckBox12 = New CheckBox With {.Name = "CheckBox12", .Text = "CheckBox12", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.CheckBox13 = New CheckBox With {.Name = "CheckBox13", .Text = "CheckBox13", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.CheckBox14 = New CheckBox With {.Name = "CheckBox14", .Text = "CheckBox14", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.CheckBox15 = New CheckBox With {.Name = "CheckBox15", .Text = "CheckBox15", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.CheckBox16 = New CheckBox With {.Name = "CheckBox16", .Text = "CheckBox16", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.CheckBox17 = New CheckBox With {.Name = "CheckBox17", .Text = "CheckBox17", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.CheckBox18 = New CheckBox With {.Name = "CheckBox18", .Text = "CheckBox18", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.CheckBox19 = New CheckBox With {.Name = "CheckBox19", .Text = "CheckBox19", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.CheckBox20 = New CheckBox With {.Name = "CheckBox20", .Text = "CheckBox20", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.GroupBox3 = New GroupBox With {.Name = "GroupBox3", .Text = "GroupBox3", .Location = New Point(772, 12), .Size = New Size(146, 122)}
        Me.CheckBox21 = New CheckBox With {.Name = "CheckBox21", .Text = "CheckBox21", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CheckBox22 = New CheckBox With {.Name = "CheckBox22", .Text = "CheckBox22", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.CheckBox23 = New CheckBox With {.Name = "CheckBox23", .Text = "CheckBox23", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.CheckBox24 = New CheckBox With {.Name = "CheckBox24", .Text = "CheckBox24", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.GroupBox4 = New GroupBox With {.Name = "GroupBox4", .Text = "GroupBox4", .Location = New Point(12, 128), .Size = New Size(146, 98)}
        Me.CheckBox25 = New CheckBox With {.Name = "CheckBox25", .Text = "CheckBox25", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CheckBox26 = New CheckBox With {.Name = "CheckBox26", .Text = "CheckBox26", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.CheckBox27 = New CheckBox With {.Name = "CheckBox27", .Text = "CheckBox27", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.GroupBox5 = New GroupBox With {.Name = "GroupBox5", .Text = "GroupBox5", .Location = New Point(772, 140), .Size = New Size(146, 98)}
        Me.CheckBox28 = New CheckBox With {.Name = "CheckBox28", .Text = "CheckBox28", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CheckBox29 = New CheckBox With {.Name = "CheckBox29", .Text = "CheckBox29", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.CheckBox30 = New CheckBox With {.Name = "CheckBox30", .Text = "CheckBox30", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.GroupBox6 = New GroupBox With {.Name = "GroupBox6", .Text = "GroupBox6", .Location = New Point(164, 188), .Size = New Size(282, 170)}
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
        Me.GroupBox7 = New GroupBox With {.Name = "GroupBox7", .Text = "GroupBox7", .Location = New Point(468, 188), .Size = New Size(282, 170)}
        Me.ComboBox1 = New ComboBox With {.Name = "ComboBox1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.ComboBox2 = New ComboBox With {.Name = "ComboBox2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.ComboBox3 = New ComboBox With {.Name = "ComboBox3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ComboBox4 = New ComboBox With {.Name = "ComboBox4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.ComboBox5 = New ComboBox With {.Name = "ComboBox5", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.Button4 = New Button With {.Name = "Button4", .Text = "Button4", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.Button5 = New Button With {.Name = "Button5", .Text = "Button5", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.ContentPanel.Controls.AddRange(New Control() {Me.Button1, Me.Button2, Me.Button3, Me.CheckBox01})
        Me.GroupBox1.Controls.AddRange(New Control() {Me.CheckBox02, Me.CheckBox03, Me.CheckBox04, Me.CheckBox05, Me.CheckBox06, Me.CheckBox07, Me.CheckBox08})
        Me.GroupBox2.Controls.AddRange(New Control() {Me.CheckBox09, Me.CheckBox10, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.CheckBox20})
        Me.GroupBox3.Controls.AddRange(New Control() {Me.CheckBox21, Me.CheckBox22, Me.CheckBox23, Me.CheckBox24})
        Me.GroupBox4.Controls.AddRange(New Control() {Me.CheckBox25, Me.CheckBox26, Me.CheckBox27})
        Me.GroupBox5.Controls.AddRange(New Control() {Me.CheckBox28, Me.CheckBox29, Me.CheckBox30})
        Me.GroupBox6.Controls.AddRange(New Control() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5})
        Me.GroupBox7.Controls.AddRange(New Control() {Me.ComboBox1, Me.ComboBox2, Me.ComboBox3, Me.ComboBox4, Me.ComboBox5, Me.Button4, Me.Button5})
        Me.Name = "SettingsForm"
        Me.Text = "SettingsForm"
        Me.ClientSize = New Size(930, 370)
        Me.Controls.AddRange(New Control() {Me.ContentPanel, Me.GroupBox1, Me.GroupBox2, Me.GroupBox3, Me.GroupBox4, Me.GroupBox5, Me.GroupBox6, Me.GroupBox7})
    End Sub
End Class
