<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class DatabaseForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Public HelpToolTip As System.Windows.Forms.ToolTip
    Public WithEvents firstTextBox As System.Windows.Forms.TextBox
    Public WithEvents secondTextBox As System.Windows.Forms.TextBox
    Public WithEvents firstLabel As System.Windows.Forms.Label
    Public WithEvents secondLabel As System.Windows.Forms.Label
    Public WithEvents thirdLabel As System.Windows.Forms.Label
    Public WithEvents fourthLabel As System.Windows.Forms.Label
    Friend WithEvents contentPanel As System.Windows.Forms.Panel
    Friend WithEvents firstButton2 As System.Windows.Forms.Button
    Friend WithEvents secondButton2 As System.Windows.Forms.Button
    Friend WithEvents thirdButton2 As System.Windows.Forms.Button
    Friend WithEvents checkBoxOne As System.Windows.Forms.CheckBox
    Friend WithEvents firstGroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents checkBoxTwo As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxThree As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxFour As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxFive As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxSix As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxSeven As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxEight As System.Windows.Forms.CheckBox
    Friend WithEvents secondGroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents checkBoxNine As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxTen As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxEleven As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxTwelve As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxThirteen As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxFourteen As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxFifteen As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxSixteen As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxSeventeen As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxEighteen As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxNineteen As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxTwenty As System.Windows.Forms.CheckBox
    Friend WithEvents thirdGroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents checkBoxTwentyOne As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxTwentyTwo As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxTwentyThree As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxTwentyFour As System.Windows.Forms.CheckBox
    Friend WithEvents fourthGroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents checkBoxTwentyFive As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxTwentySix As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxTwentySeven As System.Windows.Forms.CheckBox
    Friend WithEvents fifthGroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents checkBoxTwentyEight As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxTwentyNine As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxThirty As System.Windows.Forms.CheckBox
    Friend WithEvents sixthGroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents firstTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents secondTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents thirdTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents fourthTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents fifthTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents firstLabel2 As System.Windows.Forms.Label
    Friend WithEvents secondLabel2 As System.Windows.Forms.Label
    Friend WithEvents thirdLabel2 As System.Windows.Forms.Label
    Friend WithEvents fourthLabel2 As System.Windows.Forms.Label
    Friend WithEvents fifthLabel2 As System.Windows.Forms.Label
    Friend WithEvents seventhGroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents firstComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents secondComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents thirdComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents fourthComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents fifthComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents fourthButton2 As System.Windows.Forms.Button
    Friend WithEvents fifthButton2 As System.Windows.Forms.Button
    Friend WithEvents sixthButton2 As System.Windows.Forms.Button
    Friend WithEvents seventhButton2 As System.Windows.Forms.Button
    Friend WithEvents sixthLabel2 As System.Windows.Forms.Label
    Friend WithEvents seventhLabel2 As System.Windows.Forms.Label
    Friend WithEvents eighthLabel2 As System.Windows.Forms.Label
    Friend WithEvents ninthLabel2 As System.Windows.Forms.Label
    Friend WithEvents tenthLabel2 As System.Windows.Forms.Label
    Friend WithEvents eighthGroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents checkBoxThirtyOne As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxThirtyTwo As System.Windows.Forms.CheckBox
    Friend WithEvents ninthGroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents sixthTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents eleventhLabel2 As System.Windows.Forms.Label
    Friend WithEvents tenthGroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents firstRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents secondRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents eleventhGroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents seventhTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents eighthTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ninthTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents twelfthLabel2 As System.Windows.Forms.Label
    Friend WithEvents thirteenthLabel2 As System.Windows.Forms.Label
    Friend WithEvents fourteenthLabel2 As System.Windows.Forms.Label

    Private _connection As ADODB.Connection = New ADODB.Connection()
    Private _command As ADODB.Command = New ADODB.Command()
    Private _recordset As ADODB.Recordset = New ADODB.Recordset()
    Private _isReady As Boolean
    Private _isBusy As Boolean
    Private _serverName As String
    Private _databaseName As String
    Private _userName As String
    Private _password As String
    Private _queryText As String
    Private _filePath As String

    Private Declare Function ShellExecuteA Lib "shell32.dll" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    Private Declare Function CloseServiceHandle Lib "advapi32.dll" (ByVal hSCObject As Integer) As Integer

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If _components IsNot Nothing Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
