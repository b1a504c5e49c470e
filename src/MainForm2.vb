Partial Friend NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel As System.Windows.Forms.Panel
    Friend WithEvents Button1 As Button
    Public WithEvents Button2 As Button
    Public WithEvents Button3 As Button
    Public WithEvents CheckBox1 As CheckBox
    Public WithEvents GroupBox1 As GroupBox
    Public WithEvents CheckBox2 As CheckBox
    Public WithEvents CheckBox3 As CheckBox
    Public WithEvents CheckBox4 As CheckBox
    Public WithEvents CheckBox5 As CheckBox
    Public WithEvents CheckBox6 As CheckBox
    Public WithEvents CheckBox7 As CheckBox
    Public WithEvents CheckBox8 As CheckBox
    Public WithEvents GroupBox2 As GroupBox
    Public WithEvents CheckBox9 As CheckBox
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
    Public WithEvents Button6 As System.Windows.Forms.Button
    Public WithEvents Button7 As System.Windows.Forms.Button
    Public WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Public WithEvents FirstOptionButton As System.Windows.Forms.RadioButton
    Public WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Public WithEvents HintLabel As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents NoteLabel As System.Windows.Forms.Label
    Public WithEvents OptionsGroupBox As System.Windows.Forms.GroupBox
    Public WithEvents ResultLabel As System.Windows.Forms.Label
    Public WithEvents SecondOptionButton As System.Windows.Forms.RadioButton
    Public WithEvents SourceGroupBox As System.Windows.Forms.GroupBox
    Public WithEvents SourceLabel As System.Windows.Forms.Label
    Public WithEvents SourceTextBox As System.Windows.Forms.TextBox
    Public WithEvents StatusLabel As System.Windows.Forms.Label
    Public WithEvents TargetTextBox As System.Windows.Forms.TextBox
    Public WithEvents TextBox6 As System.Windows.Forms.TextBox
    Public WithEvents TextBox7 As System.Windows.Forms.TextBox
    Public WithEvents TextBox8 As System.Windows.Forms.TextBox
    Public WithEvents _dLicense_0 As System.Windows.Forms.Button
    Public WithEvents txtRenewDayCount As System.Windows.Forms.TextBox
    Public HelpToolTip As System.Windows.Forms.ToolTip
    Public OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Private Components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
