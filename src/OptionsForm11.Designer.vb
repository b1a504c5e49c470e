Partial Friend NotInheritable Class OptionsForm11
    Inherits System.Windows.Forms.Form

    Public WithEvents OptionCheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents ValueTextBox1 As System.Windows.Forms.TextBox
    Public WithEvents ValueTextBox2 As System.Windows.Forms.TextBox
    Public WithEvents OptionsGroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents ValueTextBox3 As System.Windows.Forms.TextBox
    Public WithEvents ValueTextBox4 As System.Windows.Forms.TextBox
    Public WithEvents ValueTextBox5 As System.Windows.Forms.TextBox
    Public WithEvents CaptionLabel1 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel2 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel3 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel4 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel5 As System.Windows.Forms.Label
    Public WithEvents OptionCheckBox2 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox3 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox4 As System.Windows.Forms.CheckBox
    Public WithEvents OptionsGroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents OptionsGroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents OptionCheckBox5 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox6 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox7 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox8 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox9 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox10 As System.Windows.Forms.CheckBox
    Public WithEvents OptionsGroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents OptionCheckBox11 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox12 As System.Windows.Forms.CheckBox
    Public WithEvents OptionsGroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents OptionCheckBox13 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox14 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox15 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox16 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox17 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox18 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox19 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox20 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox21 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox22 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox23 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox24 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox25 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox26 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox27 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCheckBox28 As System.Windows.Forms.CheckBox
    Public WithEvents OptionsGroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents ChoiceComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents ChoiceComboBox2 As System.Windows.Forms.ComboBox
    Public WithEvents ChoiceComboBox3 As System.Windows.Forms.ComboBox
    Public WithEvents ChoiceComboBox4 As System.Windows.Forms.ComboBox
    Public WithEvents ChoiceComboBox5 As System.Windows.Forms.ComboBox
    Public WithEvents ActionButton1 As System.Windows.Forms.Button
    Public WithEvents ActionButton2 As System.Windows.Forms.Button
    Public WithEvents ActionButton3 As System.Windows.Forms.Button
    Public WithEvents ActionButton4 As System.Windows.Forms.Button
    Public WithEvents CaptionLabel6 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel7 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel8 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel9 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel10 As System.Windows.Forms.Label
    Public WithEvents OptionsGroupBox7 As System.Windows.Forms.GroupBox
    Public WithEvents OptionsGroupBox8 As System.Windows.Forms.GroupBox

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.OptionCheckBox1 = New CheckBox With {.Name = "OptionCheckBox1", .Text = "OptionCheckBox1", .Location = New Point(12, 12), .Size = New Size(130, 22)}
        Me.ValueTextBox1 = New TextBox With {.Name = "ValueTextBox1", .Location = New Point(164, 12), .Size = New Size(130, 22)}
        Me.ValueTextBox2 = New TextBox With {.Name = "ValueTextBox2", .Location = New Point(316, 12), .Size = New Size(130, 22)}
        Me.OptionsGroupBox1 = New GroupBox With {.Name = "OptionsGroupBox1", .Text = "OptionsGroupBox1", .Location = New Point(468, 12), .Size = New Size(282, 170)}
        Me.ValueTextBox3 = New TextBox With {.Name = "ValueTextBox3", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.ValueTextBox4 = New TextBox With {.Name = "ValueTextBox4", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.ValueTextBox5 = New TextBox With {.Name = "ValueTextBox5", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.CaptionLabel1 = New Label With {.Name = "CaptionLabel1", .Text = "CaptionLabel1", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.CaptionLabel2 = New Label With {.Name = "CaptionLabel2", .Text = "CaptionLabel2", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.CaptionLabel3 = New Label With {.Name = "CaptionLabel3", .Text = "CaptionLabel3", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.CaptionLabel4 = New Label With {.Name = "CaptionLabel4", .Text = "CaptionLabel4", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.CaptionLabel5 = New Label With {.Name = "CaptionLabel5", .Text = "CaptionLabel5", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.OptionCheckBox2 = New CheckBox With {.Name = "OptionCheckBox2", .Text = "OptionCheckBox2", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.OptionCheckBox3 = New CheckBox With {.Name = "OptionCheckBox3", .Text = "OptionCheckBox3", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.OptionCheckBox4 = New CheckBox With {.Name = "OptionCheckBox4", .Text = "OptionCheckBox4", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.OptionsGroupBox2 = New GroupBox With {.Name = "OptionsGroupBox2", .Text = "OptionsGroupBox2", .Location = New Point(772, 12), .Size = New Size(146, 48)}
        Me.OptionsGroupBox3 = New GroupBox With {.Name = "OptionsGroupBox3", .Text = "OptionsGroupBox3", .Location = New Point(12, 40), .Size = New Size(146, 170)}
        Me.OptionCheckBox5 = New CheckBox With {.Name = "OptionCheckBox5", .Text = "OptionCheckBox5", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.OptionCheckBox6 = New CheckBox With {.Name = "OptionCheckBox6", .Text = "OptionCheckBox6", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.OptionCheckBox7 = New CheckBox With {.Name = "OptionCheckBox7", .Text = "OptionCheckBox7", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.OptionCheckBox8 = New CheckBox With {.Name = "OptionCheckBox8", .Text = "OptionCheckBox8", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.OptionCheckBox9 = New CheckBox With {.Name = "OptionCheckBox9", .Text = "OptionCheckBox9", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.OptionCheckBox10 = New CheckBox With {.Name = "OptionCheckBox10", .Text = "OptionCheckBox10", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.OptionsGroupBox4 = New GroupBox With {.Name = "OptionsGroupBox4", .Text = "OptionsGroupBox4", .Location = New Point(164, 40), .Size = New Size(146, 74)}
        Me.OptionCheckBox11 = New CheckBox With {.Name = "OptionCheckBox11", .Text = "OptionCheckBox11", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.OptionCheckBox12 = New CheckBox With {.Name = "OptionCheckBox12", .Text = "OptionCheckBox12", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.OptionsGroupBox5 = New GroupBox With {.Name = "OptionsGroupBox5", .Text = "OptionsGroupBox5", .Location = New Point(164, 188), .Size = New Size(418, 170)}
        Me.OptionCheckBox13 = New CheckBox With {.Name = "OptionCheckBox13", .Text = "OptionCheckBox13", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.OptionCheckBox14 = New CheckBox With {.Name = "OptionCheckBox14", .Text = "OptionCheckBox14", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.OptionCheckBox15 = New CheckBox With {.Name = "OptionCheckBox15", .Text = "OptionCheckBox15", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.OptionCheckBox16 = New CheckBox With {.Name = "OptionCheckBox16", .Text = "OptionCheckBox16", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.OptionCheckBox17 = New CheckBox With {.Name = "OptionCheckBox17", .Text = "OptionCheckBox17", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.OptionCheckBox18 = New CheckBox With {.Name = "OptionCheckBox18", .Text = "OptionCheckBox18", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.OptionCheckBox19 = New CheckBox With {.Name = "OptionCheckBox19", .Text = "OptionCheckBox19", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.OptionCheckBox20 = New CheckBox With {.Name = "OptionCheckBox20", .Text = "OptionCheckBox20", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.OptionCheckBox21 = New CheckBox With {.Name = "OptionCheckBox21", .Text = "OptionCheckBox21", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.OptionCheckBox22 = New CheckBox With {.Name = "OptionCheckBox22", .Text = "OptionCheckBox22", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.OptionCheckBox23 = New CheckBox With {.Name = "OptionCheckBox23", .Text = "OptionCheckBox23", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.OptionCheckBox24 = New CheckBox With {.Name = "OptionCheckBox24", .Text = "OptionCheckBox24", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.OptionCheckBox25 = New CheckBox With {.Name = "OptionCheckBox25", .Text = "OptionCheckBox25", .Location = New Point(280, 20), .Size = New Size(130, 22)}
        Me.OptionCheckBox26 = New CheckBox With {.Name = "OptionCheckBox26", .Text = "OptionCheckBox26", .Location = New Point(280, 44), .Size = New Size(130, 22)}
        Me.OptionCheckBox27 = New CheckBox With {.Name = "OptionCheckBox27", .Text = "OptionCheckBox27", .Location = New Point(280, 68), .Size = New Size(130, 22)}
        Me.OptionCheckBox28 = New CheckBox With {.Name = "OptionCheckBox28", .Text = "OptionCheckBox28", .Location = New Point(280, 92), .Size = New Size(130, 22)}
        Me.OptionsGroupBox6 = New GroupBox With {.Name = "OptionsGroupBox6", .Text = "OptionsGroupBox6", .Location = New Point(12, 364), .Size = New Size(418, 170)}
        Me.ChoiceComboBox1 = New ComboBox With {.Name = "ChoiceComboBox1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.ChoiceComboBox2 = New ComboBox With {.Name = "ChoiceComboBox2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.ChoiceComboBox3 = New ComboBox With {.Name = "ChoiceComboBox3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ChoiceComboBox4 = New ComboBox With {.Name = "ChoiceComboBox4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.ChoiceComboBox5 = New ComboBox With {.Name = "ChoiceComboBox5", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.ActionButton1 = New Button With {.Name = "ActionButton1", .Text = "ActionButton1", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.ActionButton2 = New Button With {.Name = "ActionButton2", .Text = "ActionButton2", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.ActionButton3 = New Button With {.Name = "ActionButton3", .Text = "ActionButton3", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.ActionButton4 = New Button With {.Name = "ActionButton4", .Text = "ActionButton4", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.CaptionLabel6 = New Label With {.Name = "CaptionLabel6", .Text = "CaptionLabel6", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.CaptionLabel7 = New Label With {.Name = "CaptionLabel7", .Text = "CaptionLabel7", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.CaptionLabel8 = New Label With {.Name = "CaptionLabel8", .Text = "CaptionLabel8", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.CaptionLabel9 = New Label With {.Name = "CaptionLabel9", .Text = "CaptionLabel9", .Location = New Point(280, 20), .Size = New Size(130, 22)}
        Me.CaptionLabel10 = New Label With {.Name = "CaptionLabel10", .Text = "CaptionLabel10", .Location = New Point(280, 44), .Size = New Size(130, 22)}
        Me.OptionsGroupBox7 = New GroupBox With {.Name = "OptionsGroupBox7", .Text = "OptionsGroupBox7", .Location = New Point(772, 66), .Size = New Size(146, 48)}
        Me.OptionsGroupBox8 = New GroupBox With {.Name = "OptionsGroupBox8", .Text = "OptionsGroupBox8", .Location = New Point(772, 120), .Size = New Size(146, 48)}
        Me.OptionsGroupBox1.Controls.AddRange(New Control() {Me.ValueTextBox3, Me.ValueTextBox4, Me.ValueTextBox5, Me.CaptionLabel1, Me.CaptionLabel2, Me.CaptionLabel3, Me.CaptionLabel4, Me.CaptionLabel5, Me.OptionCheckBox2, Me.OptionCheckBox3, Me.OptionCheckBox4})
        Me.OptionsGroupBox3.Controls.AddRange(New Control() {Me.OptionCheckBox5, Me.OptionCheckBox6, Me.OptionCheckBox7, Me.OptionCheckBox8, Me.OptionCheckBox9, Me.OptionCheckBox10})
        Me.OptionsGroupBox4.Controls.AddRange(New Control() {Me.OptionCheckBox11, Me.OptionCheckBox12})
        Me.OptionsGroupBox5.Controls.AddRange(New Control() {Me.OptionCheckBox13, Me.OptionCheckBox14, Me.OptionCheckBox15, Me.OptionCheckBox16, Me.OptionCheckBox17, Me.OptionCheckBox18, Me.OptionCheckBox19, Me.OptionCheckBox20, Me.OptionCheckBox21, Me.OptionCheckBox22, Me.OptionCheckBox23, Me.OptionCheckBox24, Me.OptionCheckBox25, Me.OptionCheckBox26, Me.OptionCheckBox27, Me.OptionCheckBox28})
        Me.OptionsGroupBox6.Controls.AddRange(New Control() {Me.ChoiceComboBox1, Me.ChoiceComboBox2, Me.ChoiceComboBox3, Me.ChoiceComboBox4, Me.ChoiceComboBox5, Me.ActionButton1, Me.ActionButton2, Me.ActionButton3, Me.ActionButton4, Me.CaptionLabel6, Me.CaptionLabel7, Me.CaptionLabel8, Me.CaptionLabel9, Me.CaptionLabel10})
        Me.Name = "OptionsForm11"
        Me.Text = "OptionsForm11"
        Me.ClientSize = New Size(930, 546)
        Me.Controls.AddRange(New Control() {Me.OptionCheckBox1, Me.ValueTextBox1, Me.ValueTextBox2, Me.OptionsGroupBox1, Me.OptionsGroupBox2, Me.OptionsGroupBox3, Me.OptionsGroupBox4, Me.OptionsGroupBox5, Me.OptionsGroupBox6, Me.OptionsGroupBox7, Me.OptionsGroupBox8})
    End Sub
End Class
