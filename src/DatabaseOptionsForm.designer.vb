Partial Friend NotInheritable Class DatabaseOptionsForm
    Inherits System.Windows.Forms.Form

#Region "Propiedades Generadas Automaticamente"

    Friend WithEvents _buttonPanel As System.Windows.Forms.Panel
    Friend WithEvents _okButton As System.Windows.Forms.Button
    Public WithEvents _cancelButton As System.Windows.Forms.Button
    Public WithEvents _applyButton As System.Windows.Forms.Button
    Public WithEvents _enableLoggingCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _firstGroupBox As System.Windows.Forms.GroupBox
    Public WithEvents _optionOneCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _optionTwoCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _optionThreeCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _optionFourCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _optionFiveCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _optionSixCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _optionSevenCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _secondGroupBox As System.Windows.Forms.GroupBox
    Public WithEvents _secondGroupOneCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _secondGroupTwoCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _secondGroupThreeCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _secondGroupFourCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _secondGroupFiveCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _secondGroupSixCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _secondGroupSevenCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _secondGroupEightCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _secondGroupNineCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _secondGroupTenCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _secondGroupElevenCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _secondGroupTwelveCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _thirdGroupBox As System.Windows.Forms.GroupBox
    Public WithEvents _thirdGroupOneCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _thirdGroupTwoCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _thirdGroupThreeCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _thirdGroupFourCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _fourthGroupBox As System.Windows.Forms.GroupBox
    Public WithEvents _fourthGroupOneCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _fourthGroupTwoCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _fourthGroupThreeCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _fifthGroupBox As System.Windows.Forms.GroupBox
    Public WithEvents _fifthGroupOneCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _fifthGroupTwoCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _fifthGroupThreeCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents _sixthGroupBox As System.Windows.Forms.GroupBox
    Public WithEvents _sixthGroupOneTextBox As System.Windows.Forms.TextBox
    Public WithEvents _sixthGroupTwoTextBox As System.Windows.Forms.TextBox
    Public WithEvents _sixthGroupThreeTextBox As System.Windows.Forms.TextBox
    Public WithEvents _sixthGroupFourTextBox As System.Windows.Forms.TextBox
    Public WithEvents _sixthGroupFiveTextBox As System.Windows.Forms.TextBox
    Public WithEvents _sixthGroupOneLabel As System.Windows.Forms.Label
    Public WithEvents _sixthGroupTwoLabel As System.Windows.Forms.Label
    Public WithEvents _sixthGroupThreeLabel As System.Windows.Forms.Label
    Public WithEvents _sixthGroupFourLabel As System.Windows.Forms.Label
    Public WithEvents _sixthGroupFiveLabel As System.Windows.Forms.Label
    Public WithEvents _seventhGroupBox As System.Windows.Forms.GroupBox
    Public WithEvents _seventhGroupOneComboBox As System.Windows.Forms.ComboBox
    Public WithEvents _seventhGroupTwoComboBox As System.Windows.Forms.ComboBox
    Public WithEvents _seventhGroupThreeComboBox As System.Windows.Forms.ComboBox
    Public WithEvents _seventhGroupFourComboBox As System.Windows.Forms.ComboBox
    Public WithEvents _seventhGroupFiveComboBox As System.Windows.Forms.ComboBox
    Public WithEvents _firstActionButton As System.Windows.Forms.Button

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._buttonPanel = New Panel With {.Name = "_buttonPanel", .Location = New Point(12, 12), .Size = New Size(146, 110)}
        Me._okButton = New Button With {.Name = "_okButton", .Text = "_okButton", .Location = New Point(8, 8), .Size = New Size(130, 22)}
        Me._cancelButton = New Button With {.Name = "_cancelButton", .Text = "_cancelButton", .Location = New Point(8, 32), .Size = New Size(130, 22)}
        Me._applyButton = New Button With {.Name = "_applyButton", .Text = "_applyButton", .Location = New Point(8, 56), .Size = New Size(130, 22)}
        Me._enableLoggingCheckBox = New CheckBox With {.Name = "_enableLoggingCheckBox", .Text = "_enableLoggingCheckBox", .Location = New Point(8, 80), .Size = New Size(130, 22)}
        Me._firstGroupBox = New GroupBox With {.Name = "_firstGroupBox", .Text = "_firstGroupBox", .Location = New Point(164, 12), .Size = New Size(282, 170)}
        Me._optionOneCheckBox = New CheckBox With {.Name = "_optionOneCheckBox", .Text = "_optionOneCheckBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._optionTwoCheckBox = New CheckBox With {.Name = "_optionTwoCheckBox", .Text = "_optionTwoCheckBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._optionThreeCheckBox = New CheckBox With {.Name = "_optionThreeCheckBox", .Text = "_optionThreeCheckBox", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._optionFourCheckBox = New CheckBox With {.Name = "_optionFourCheckBox", .Text = "_optionFourCheckBox", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._optionFiveCheckBox = New CheckBox With {.Name = "_optionFiveCheckBox", .Text = "_optionFiveCheckBox", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._optionSixCheckBox = New CheckBox With {.Name = "_optionSixCheckBox", .Text = "_optionSixCheckBox", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._optionSevenCheckBox = New CheckBox With {.Name = "_optionSevenCheckBox", .Text = "_optionSevenCheckBox", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me._secondGroupBox = New GroupBox With {.Name = "_secondGroupBox", .Text = "_secondGroupBox", .Location = New Point(468, 12), .Size = New Size(282, 170)}
        Me._secondGroupOneCheckBox = New CheckBox With {.Name = "_secondGroupOneCheckBox", .Text = "_secondGroupOneCheckBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._secondGroupTwoCheckBox = New CheckBox With {.Name = "_secondGroupTwoCheckBox", .Text = "_secondGroupTwoCheckBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._secondGroupThreeCheckBox = New CheckBox With {.Name = "_secondGroupThreeCheckBox", .Text = "_secondGroupThreeCheckBox", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._secondGroupFourCheckBox = New CheckBox With {.Name = "_secondGroupFourCheckBox", .Text = "_secondGroupFourCheckBox", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._secondGroupFiveCheckBox = New CheckBox With {.Name = "_secondGroupFiveCheckBox", .Text = "_secondGroupFiveCheckBox", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._secondGroupSixCheckBox = New CheckBox With {.Name = "_secondGroupSixCheckBox", .Text = "_secondGroupSixCheckBox", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._secondGroupSevenCheckBox = New CheckBox With {.Name = "_secondGroupSevenCheckBox", .Text = "_secondGroupSevenCheckBox", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me._secondGroupEightCheckBox = New CheckBox With {.Name = "_secondGroupEightCheckBox", .Text = "_secondGroupEightCheckBox", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me._secondGroupNineCheckBox = New CheckBox With {.Name = "_secondGroupNineCheckBox", .Text = "_secondGroupNineCheckBox", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me._secondGroupTenCheckBox = New CheckBox With {.Name = "_secondGroupTenCheckBox", .Text = "_secondGroupTenCheckBox", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me._secondGroupElevenCheckBox = New CheckBox With {.Name = "_secondGroupElevenCheckBox", .Text = "_secondGroupElevenCheckBox", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me._secondGroupTwelveCheckBox = New CheckBox With {.Name = "_secondGroupTwelveCheckBox", .Text = "_secondGroupTwelveCheckBox", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me._thirdGroupBox = New GroupBox With {.Name = "_thirdGroupBox", .Text = "_thirdGroupBox", .Location = New Point(772, 12), .Size = New Size(146, 122)}
        Me._thirdGroupOneCheckBox = New CheckBox With {.Name = "_thirdGroupOneCheckBox", .Text = "_thirdGroupOneCheckBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._thirdGroupTwoCheckBox = New CheckBox With {.Name = "_thirdGroupTwoCheckBox", .Text = "_thirdGroupTwoCheckBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._thirdGroupThreeCheckBox = New CheckBox With {.Name = "_thirdGroupThreeCheckBox", .Text = "_thirdGroupThreeCheckBox", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._thirdGroupFourCheckBox = New CheckBox With {.Name = "_thirdGroupFourCheckBox", .Text = "_thirdGroupFourCheckBox", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._fourthGroupBox = New GroupBox With {.Name = "_fourthGroupBox", .Text = "_fourthGroupBox", .Location = New Point(12, 128), .Size = New Size(146, 98)}
        Me._fourthGroupOneCheckBox = New CheckBox With {.Name = "_fourthGroupOneCheckBox", .Text = "_fourthGroupOneCheckBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._fourthGroupTwoCheckBox = New CheckBox With {.Name = "_fourthGroupTwoCheckBox", .Text = "_fourthGroupTwoCheckBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._fourthGroupThreeCheckBox = New CheckBox With {.Name = "_fourthGroupThreeCheckBox", .Text = "_fourthGroupThreeCheckBox", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._fifthGroupBox = New GroupBox With {.Name = "_fifthGroupBox", .Text = "_fifthGroupBox", .Location = New Point(772, 140), .Size = New Size(146, 98)}
        Me._fifthGroupOneCheckBox = New CheckBox With {.Name = "_fifthGroupOneCheckBox", .Text = "_fifthGroupOneCheckBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._fifthGroupTwoCheckBox = New CheckBox With {.Name = "_fifthGroupTwoCheckBox", .Text = "_fifthGroupTwoCheckBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._fifthGroupThreeCheckBox = New CheckBox With {.Name = "_fifthGroupThreeCheckBox", .Text = "_fifthGroupThreeCheckBox", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._sixthGroupBox = New GroupBox With {.Name = "_sixthGroupBox", .Text = "_sixthGroupBox", .Location = New Point(164, 188), .Size = New Size(282, 170)}
        Me._sixthGroupOneTextBox = New TextBox With {.Name = "_sixthGroupOneTextBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._sixthGroupTwoTextBox = New TextBox With {.Name = "_sixthGroupTwoTextBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._sixthGroupThreeTextBox = New TextBox With {.Name = "_sixthGroupThreeTextBox", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._sixthGroupFourTextBox = New TextBox With {.Name = "_sixthGroupFourTextBox", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._sixthGroupFiveTextBox = New TextBox With {.Name = "_sixthGroupFiveTextBox", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._sixthGroupOneLabel = New Label With {.Name = "_sixthGroupOneLabel", .Text = "_sixthGroupOneLabel", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._sixthGroupTwoLabel = New Label With {.Name = "_sixthGroupTwoLabel", .Text = "_sixthGroupTwoLabel", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me._sixthGroupThreeLabel = New Label With {.Name = "_sixthGroupThreeLabel", .Text = "_sixthGroupThreeLabel", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me._sixthGroupFourLabel = New Label With {.Name = "_sixthGroupFourLabel", .Text = "_sixthGroupFourLabel", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me._sixthGroupFiveLabel = New Label With {.Name = "_sixthGroupFiveLabel", .Text = "_sixthGroupFiveLabel", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me._seventhGroupBox = New GroupBox With {.Name = "_seventhGroupBox", .Text = "_seventhGroupBox", .Location = New Point(468, 188), .Size = New Size(146, 170)}
        Me._seventhGroupOneComboBox = New ComboBox With {.Name = "_seventhGroupOneComboBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._seventhGroupTwoComboBox = New ComboBox With {.Name = "_seventhGroupTwoComboBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._seventhGroupThreeComboBox = New ComboBox With {.Name = "_seventhGroupThreeComboBox", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._seventhGroupFourComboBox = New ComboBox With {.Name = "_seventhGroupFourComboBox", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._seventhGroupFiveComboBox = New ComboBox With {.Name = "_seventhGroupFiveComboBox", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._firstActionButton = New Button With {.Name = "_firstActionButton", .Text = "_firstActionButton", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._buttonPanel.Controls.AddRange(New Control() {Me._okButton, Me._cancelButton, Me._applyButton, Me._enableLoggingCheckBox})
        Me._firstGroupBox.Controls.AddRange(New Control() {Me._optionOneCheckBox, Me._optionTwoCheckBox, Me._optionThreeCheckBox, Me._optionFourCheckBox, Me._optionFiveCheckBox, Me._optionSixCheckBox, Me._optionSevenCheckBox})
        Me._secondGroupBox.Controls.AddRange(New Control() {Me._secondGroupOneCheckBox, Me._secondGroupTwoCheckBox, Me._secondGroupThreeCheckBox, Me._secondGroupFourCheckBox, Me._secondGroupFiveCheckBox, Me._secondGroupSixCheckBox, Me._secondGroupSevenCheckBox, Me._secondGroupEightCheckBox, Me._secondGroupNineCheckBox, Me._secondGroupTenCheckBox, Me._secondGroupElevenCheckBox, Me._secondGroupTwelveCheckBox})
        Me._thirdGroupBox.Controls.AddRange(New Control() {Me._thirdGroupOneCheckBox, Me._thirdGroupTwoCheckBox, Me._thirdGroupThreeCheckBox, Me._thirdGroupFourCheckBox})
        Me._fourthGroupBox.Controls.AddRange(New Control() {Me._fourthGroupOneCheckBox, Me._fourthGroupTwoCheckBox, Me._fourthGroupThreeCheckBox})
        Me._fifthGroupBox.Controls.AddRange(New Control() {Me._fifthGroupOneCheckBox, Me._fifthGroupTwoCheckBox, Me._fifthGroupThreeCheckBox})
        Me._sixthGroupBox.Controls.AddRange(New Control() {Me._sixthGroupOneTextBox, Me._sixthGroupTwoTextBox, Me._sixthGroupThreeTextBox, Me._sixthGroupFourTextBox, Me._sixthGroupFiveTextBox, Me._sixthGroupOneLabel, Me._sixthGroupTwoLabel, Me._sixthGroupThreeLabel, Me._sixthGroupFourLabel, Me._sixthGroupFiveLabel})
        Me._seventhGroupBox.Controls.AddRange(New Control() {Me._seventhGroupOneComboBox, Me._seventhGroupTwoComboBox, Me._seventhGroupThreeComboBox, Me._seventhGroupFourComboBox, Me._seventhGroupFiveComboBox, Me._firstActionButton})
        Me.Name = "DatabaseOptionsForm"
        Me.Text = "DatabaseOptionsForm"
        Me.ClientSize = New Size(930, 370)
        Me.Controls.AddRange(New Control() {Me._buttonPanel, Me._firstGroupBox, Me._secondGroupBox, Me._thirdGroupBox, Me._fourthGroupBox, Me._fifthGroupBox, Me._sixthGroupBox, Me._seventhGroupBox})
    End Sub
End Class
