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
End Class
