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

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.HelpToolTip = New ToolTip(Me._components)
        Me.firstTextBox = New TextBox With {.Name = "firstTextBox", .Location = New Point(12, 12), .Size = New Size(130, 22)}
        Me.secondTextBox = New TextBox With {.Name = "secondTextBox", .Location = New Point(164, 12), .Size = New Size(130, 22)}
        Me.firstLabel = New Label With {.Name = "firstLabel", .Text = "firstLabel", .Location = New Point(316, 12), .Size = New Size(130, 22)}
        Me.secondLabel = New Label With {.Name = "secondLabel", .Text = "secondLabel", .Location = New Point(468, 12), .Size = New Size(130, 22)}
        Me.thirdLabel = New Label With {.Name = "thirdLabel", .Text = "thirdLabel", .Location = New Point(620, 12), .Size = New Size(130, 22)}
        Me.fourthLabel = New Label With {.Name = "fourthLabel", .Text = "fourthLabel", .Location = New Point(772, 12), .Size = New Size(130, 22)}
        Me.contentPanel = New Panel With {.Name = "contentPanel", .Location = New Point(12, 40), .Size = New Size(146, 110)}
        Me.firstButton2 = New Button With {.Name = "firstButton2", .Text = "firstButton2", .Location = New Point(8, 8), .Size = New Size(130, 22)}
        Me.secondButton2 = New Button With {.Name = "secondButton2", .Text = "secondButton2", .Location = New Point(8, 32), .Size = New Size(130, 22)}
        Me.thirdButton2 = New Button With {.Name = "thirdButton2", .Text = "thirdButton2", .Location = New Point(8, 56), .Size = New Size(130, 22)}
        Me.checkBoxOne = New CheckBox With {.Name = "checkBoxOne", .Text = "checkBoxOne", .Location = New Point(8, 80), .Size = New Size(130, 22)}
        Me.firstGroupBox2 = New GroupBox With {.Name = "firstGroupBox2", .Text = "firstGroupBox2", .Location = New Point(164, 40), .Size = New Size(282, 170)}
        Me.checkBoxTwo = New CheckBox With {.Name = "checkBoxTwo", .Text = "checkBoxTwo", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.checkBoxThree = New CheckBox With {.Name = "checkBoxThree", .Text = "checkBoxThree", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.checkBoxFour = New CheckBox With {.Name = "checkBoxFour", .Text = "checkBoxFour", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.checkBoxFive = New CheckBox With {.Name = "checkBoxFive", .Text = "checkBoxFive", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.checkBoxSix = New CheckBox With {.Name = "checkBoxSix", .Text = "checkBoxSix", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.checkBoxSeven = New CheckBox With {.Name = "checkBoxSeven", .Text = "checkBoxSeven", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.checkBoxEight = New CheckBox With {.Name = "checkBoxEight", .Text = "checkBoxEight", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.secondGroupBox2 = New GroupBox With {.Name = "secondGroupBox2", .Text = "secondGroupBox2", .Location = New Point(468, 40), .Size = New Size(282, 170)}
        Me.checkBoxNine = New CheckBox With {.Name = "checkBoxNine", .Text = "checkBoxNine", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.checkBoxTen = New CheckBox With {.Name = "checkBoxTen", .Text = "checkBoxTen", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.checkBoxEleven = New CheckBox With {.Name = "checkBoxEleven", .Text = "checkBoxEleven", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.checkBoxTwelve = New CheckBox With {.Name = "checkBoxTwelve", .Text = "checkBoxTwelve", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.checkBoxThirteen = New CheckBox With {.Name = "checkBoxThirteen", .Text = "checkBoxThirteen", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.checkBoxFourteen = New CheckBox With {.Name = "checkBoxFourteen", .Text = "checkBoxFourteen", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.checkBoxFifteen = New CheckBox With {.Name = "checkBoxFifteen", .Text = "checkBoxFifteen", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.checkBoxSixteen = New CheckBox With {.Name = "checkBoxSixteen", .Text = "checkBoxSixteen", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.checkBoxSeventeen = New CheckBox With {.Name = "checkBoxSeventeen", .Text = "checkBoxSeventeen", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.checkBoxEighteen = New CheckBox With {.Name = "checkBoxEighteen", .Text = "checkBoxEighteen", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.checkBoxNineteen = New CheckBox With {.Name = "checkBoxNineteen", .Text = "checkBoxNineteen", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.checkBoxTwenty = New CheckBox With {.Name = "checkBoxTwenty", .Text = "checkBoxTwenty", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.thirdGroupBox2 = New GroupBox With {.Name = "thirdGroupBox2", .Text = "thirdGroupBox2", .Location = New Point(772, 40), .Size = New Size(146, 122)}
        Me.checkBoxTwentyOne = New CheckBox With {.Name = "checkBoxTwentyOne", .Text = "checkBoxTwentyOne", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.checkBoxTwentyTwo = New CheckBox With {.Name = "checkBoxTwentyTwo", .Text = "checkBoxTwentyTwo", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.checkBoxTwentyThree = New CheckBox With {.Name = "checkBoxTwentyThree", .Text = "checkBoxTwentyThree", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.checkBoxTwentyFour = New CheckBox With {.Name = "checkBoxTwentyFour", .Text = "checkBoxTwentyFour", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.fourthGroupBox2 = New GroupBox With {.Name = "fourthGroupBox2", .Text = "fourthGroupBox2", .Location = New Point(12, 156), .Size = New Size(146, 98)}
        Me.checkBoxTwentyFive = New CheckBox With {.Name = "checkBoxTwentyFive", .Text = "checkBoxTwentyFive", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.checkBoxTwentySix = New CheckBox With {.Name = "checkBoxTwentySix", .Text = "checkBoxTwentySix", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.checkBoxTwentySeven = New CheckBox With {.Name = "checkBoxTwentySeven", .Text = "checkBoxTwentySeven", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.fifthGroupBox2 = New GroupBox With {.Name = "fifthGroupBox2", .Text = "fifthGroupBox2", .Location = New Point(772, 168), .Size = New Size(146, 98)}
        Me.checkBoxTwentyEight = New CheckBox With {.Name = "checkBoxTwentyEight", .Text = "checkBoxTwentyEight", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.checkBoxTwentyNine = New CheckBox With {.Name = "checkBoxTwentyNine", .Text = "checkBoxTwentyNine", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.checkBoxThirty = New CheckBox With {.Name = "checkBoxThirty", .Text = "checkBoxThirty", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.sixthGroupBox2 = New GroupBox With {.Name = "sixthGroupBox2", .Text = "sixthGroupBox2", .Location = New Point(164, 216), .Size = New Size(282, 170)}
        Me.firstTextBox2 = New TextBox With {.Name = "firstTextBox2", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.secondTextBox2 = New TextBox With {.Name = "secondTextBox2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.thirdTextBox2 = New TextBox With {.Name = "thirdTextBox2", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.fourthTextBox2 = New TextBox With {.Name = "fourthTextBox2", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.fifthTextBox2 = New TextBox With {.Name = "fifthTextBox2", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.firstLabel2 = New Label With {.Name = "firstLabel2", .Text = "firstLabel2", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.secondLabel2 = New Label With {.Name = "secondLabel2", .Text = "secondLabel2", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.thirdLabel2 = New Label With {.Name = "thirdLabel2", .Text = "thirdLabel2", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.fourthLabel2 = New Label With {.Name = "fourthLabel2", .Text = "fourthLabel2", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.fifthLabel2 = New Label With {.Name = "fifthLabel2", .Text = "fifthLabel2", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.seventhGroupBox2 = New GroupBox With {.Name = "seventhGroupBox2", .Text = "seventhGroupBox2", .Location = New Point(468, 272), .Size = New Size(418, 170)}
        Me.firstComboBox2 = New ComboBox With {.Name = "firstComboBox2", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.secondComboBox2 = New ComboBox With {.Name = "secondComboBox2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.thirdComboBox2 = New ComboBox With {.Name = "thirdComboBox2", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.fourthComboBox2 = New ComboBox With {.Name = "fourthComboBox2", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.fifthComboBox2 = New ComboBox With {.Name = "fifthComboBox2", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.fourthButton2 = New Button With {.Name = "fourthButton2", .Text = "fourthButton2", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.fifthButton2 = New Button With {.Name = "fifthButton2", .Text = "fifthButton2", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.sixthButton2 = New Button With {.Name = "sixthButton2", .Text = "sixthButton2", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.seventhButton2 = New Button With {.Name = "seventhButton2", .Text = "seventhButton2", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.sixthLabel2 = New Label With {.Name = "sixthLabel2", .Text = "sixthLabel2", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.seventhLabel2 = New Label With {.Name = "seventhLabel2", .Text = "seventhLabel2", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.eighthLabel2 = New Label With {.Name = "eighthLabel2", .Text = "eighthLabel2", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.ninthLabel2 = New Label With {.Name = "ninthLabel2", .Text = "ninthLabel2", .Location = New Point(280, 20), .Size = New Size(130, 22)}
        Me.tenthLabel2 = New Label With {.Name = "tenthLabel2", .Text = "tenthLabel2", .Location = New Point(280, 44), .Size = New Size(130, 22)}
        Me.eighthGroupBox2 = New GroupBox With {.Name = "eighthGroupBox2", .Text = "eighthGroupBox2", .Location = New Point(12, 260), .Size = New Size(146, 74)}
        Me.checkBoxThirtyOne = New CheckBox With {.Name = "checkBoxThirtyOne", .Text = "checkBoxThirtyOne", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.checkBoxThirtyTwo = New CheckBox With {.Name = "checkBoxThirtyTwo", .Text = "checkBoxThirtyTwo", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.ninthGroupBox2 = New GroupBox With {.Name = "ninthGroupBox2", .Text = "ninthGroupBox2", .Location = New Point(12, 340), .Size = New Size(146, 74)}
        Me.sixthTextBox2 = New TextBox With {.Name = "sixthTextBox2", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.eleventhLabel2 = New Label With {.Name = "eleventhLabel2", .Text = "eleventhLabel2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.tenthGroupBox2 = New GroupBox With {.Name = "tenthGroupBox2", .Text = "tenthGroupBox2", .Location = New Point(164, 392), .Size = New Size(146, 74)}
        Me.firstRadioButton = New RadioButton With {.Name = "firstRadioButton", .Text = "firstRadioButton", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.secondRadioButton = New RadioButton With {.Name = "secondRadioButton", .Text = "secondRadioButton", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.eleventhGroupBox2 = New GroupBox With {.Name = "eleventhGroupBox2", .Text = "eleventhGroupBox2", .Location = New Point(316, 392), .Size = New Size(146, 170)}
        Me.seventhTextBox2 = New TextBox With {.Name = "seventhTextBox2", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.eighthTextBox2 = New TextBox With {.Name = "eighthTextBox2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.ninthTextBox2 = New TextBox With {.Name = "ninthTextBox2", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.twelfthLabel2 = New Label With {.Name = "twelfthLabel2", .Text = "twelfthLabel2", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.thirteenthLabel2 = New Label With {.Name = "thirteenthLabel2", .Text = "thirteenthLabel2", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.fourteenthLabel2 = New Label With {.Name = "fourteenthLabel2", .Text = "fourteenthLabel2", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.contentPanel.Controls.AddRange(New Control() {Me.firstButton2, Me.secondButton2, Me.thirdButton2, Me.checkBoxOne})
        Me.firstGroupBox2.Controls.AddRange(New Control() {Me.checkBoxTwo, Me.checkBoxThree, Me.checkBoxFour, Me.checkBoxFive, Me.checkBoxSix, Me.checkBoxSeven, Me.checkBoxEight})
        Me.secondGroupBox2.Controls.AddRange(New Control() {Me.checkBoxNine, Me.checkBoxTen, Me.checkBoxEleven, Me.checkBoxTwelve, Me.checkBoxThirteen, Me.checkBoxFourteen, Me.checkBoxFifteen, Me.checkBoxSixteen, Me.checkBoxSeventeen, Me.checkBoxEighteen, Me.checkBoxNineteen, Me.checkBoxTwenty})
        Me.thirdGroupBox2.Controls.AddRange(New Control() {Me.checkBoxTwentyOne, Me.checkBoxTwentyTwo, Me.checkBoxTwentyThree, Me.checkBoxTwentyFour})
        Me.fourthGroupBox2.Controls.AddRange(New Control() {Me.checkBoxTwentyFive, Me.checkBoxTwentySix, Me.checkBoxTwentySeven})
        Me.fifthGroupBox2.Controls.AddRange(New Control() {Me.checkBoxTwentyEight, Me.checkBoxTwentyNine, Me.checkBoxThirty})
        Me.sixthGroupBox2.Controls.AddRange(New Control() {Me.firstTextBox2, Me.secondTextBox2, Me.thirdTextBox2, Me.fourthTextBox2, Me.fifthTextBox2, Me.firstLabel2, Me.secondLabel2, Me.thirdLabel2, Me.fourthLabel2, Me.fifthLabel2})
        Me.seventhGroupBox2.Controls.AddRange(New Control() {Me.firstComboBox2, Me.secondComboBox2, Me.thirdComboBox2, Me.fourthComboBox2, Me.fifthComboBox2, Me.fourthButton2, Me.fifthButton2, Me.sixthButton2, Me.seventhButton2, Me.sixthLabel2, Me.seventhLabel2, Me.eighthLabel2, Me.ninthLabel2, Me.tenthLabel2})
        Me.eighthGroupBox2.Controls.AddRange(New Control() {Me.checkBoxThirtyOne, Me.checkBoxThirtyTwo})
        Me.ninthGroupBox2.Controls.AddRange(New Control() {Me.sixthTextBox2, Me.eleventhLabel2})
        Me.tenthGroupBox2.Controls.AddRange(New Control() {Me.firstRadioButton, Me.secondRadioButton})
        Me.eleventhGroupBox2.Controls.AddRange(New Control() {Me.seventhTextBox2, Me.eighthTextBox2, Me.ninthTextBox2, Me.twelfthLabel2, Me.thirteenthLabel2, Me.fourteenthLabel2})
        Me.Name = "DatabaseForm"
        Me.Text = "DatabaseForm"
        Me.ClientSize = New Size(930, 574)
        Me.Controls.AddRange(New Control() {Me.firstTextBox, Me.secondTextBox, Me.firstLabel, Me.secondLabel, Me.thirdLabel, Me.fourthLabel, Me.contentPanel, Me.firstGroupBox2, Me.secondGroupBox2, Me.thirdGroupBox2, Me.fourthGroupBox2, Me.fifthGroupBox2, Me.sixthGroupBox2, Me.seventhGroupBox2, Me.eighthGroupBox2, Me.ninthGroupBox2, Me.tenthGroupBox2, Me.eleventhGroupBox2})
    End Sub
End Class
