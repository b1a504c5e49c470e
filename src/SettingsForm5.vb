Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class SettingsForm5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for non-control components; it is disposed together with the form in Dispose.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents makes assigning a control to one of these fields attach that control to any
    ''' Handles-clause handlers, and replacing the reference detaches the old one. All of these stay
    ''' Nothing until InitializeComponent has run.
    ''' </summary>
    Friend WithEvents _headerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _headerLabel As System.Windows.Forms.Label
    Friend WithEvents _captionLabel As System.Windows.Forms.Label
    Friend WithEvents _statusLabel As System.Windows.Forms.Label
    Friend WithEvents _titleLabel As System.Windows.Forms.Label
    Friend WithEvents _modeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _addressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _phoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _emailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _countryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _regionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _cityComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _typeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _saveButton As System.Windows.Forms.Button
    Friend WithEvents _cancelButton As System.Windows.Forms.Button
    Friend WithEvents _deleteButton As System.Windows.Forms.Button
    Friend WithEvents _searchButton As System.Windows.Forms.Button
    Friend WithEvents _dateLabel As System.Windows.Forms.Label
    Friend WithEvents _amountLabel As System.Windows.Forms.Label
    Friend WithEvents _browseButton As System.Windows.Forms.Button
    Friend WithEvents _noteLabel As System.Windows.Forms.Label
    Friend WithEvents _clearButton As System.Windows.Forms.Button
    Friend WithEvents _refreshButton As System.Windows.Forms.Button
    Friend WithEvents _noteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _amountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _ageLabel As System.Windows.Forms.Label
    Friend WithEvents _groupLabel As System.Windows.Forms.Label
    Friend WithEvents _primaryGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _firstOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _secondOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _secondaryGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _codeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _codeLabel As System.Windows.Forms.Label
    Friend WithEvents _optionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _enableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _visibleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _flagsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _flagLabel As System.Windows.Forms.Label
    Friend WithEvents _flagValueLabel As System.Windows.Forms.Label
    Friend WithEvents _flagNoteLabel As System.Windows.Forms.Label
    Friend WithEvents _detailsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _flagCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents _flagCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents _ruleGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _ruleCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents _ruleCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents _ruleCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents _ruleCheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents _ruleCheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents _ruleCheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents _ruleCheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents _ruleCheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents _ruleCheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents _ruleCheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents _limitGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _limitCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents _limitCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents _limitCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents _limitCheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents _limitCheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents _limitCheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents _limitCheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents _limitCheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents _contentPanel As System.Windows.Forms.Panel
    Friend WithEvents _infoLabel As System.Windows.Forms.Label
    Friend WithEvents _sizeLabel As System.Windows.Forms.Label
    Friend WithEvents _weightLabel As System.Windows.Forms.Label
    Friend WithEvents _widthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _heightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _unitLabel As System.Windows.Forms.Label
    Friend WithEvents _toolTip As System.Windows.Forms.ToolTip
    Friend WithEvents _optionCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents _optionCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents _optionCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents _optionCheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents _optionCheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents _optionCheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents _optionCheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents _optionCheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents _optionCheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents _reportGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _summaryGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _summaryCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _historyGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _archiveGroupBox As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Created when the form instance is constructed, before InitializeComponent runs, so they
    ''' already exist while the controls are being built.
    ''' </summary>
    Dim _dbConnection As New ADODB.Connection
    Dim _dbCommand As New ADODB.Command
    Dim _dbRecordset As New ADODB.Recordset
    Private _isLoading As Boolean
    Private _isDirty As Boolean
    Dim _lastFilePath As String
    Dim _lastQuery As String
    Dim _userName As String
    Dim _serverName As String
    Dim _databaseName As String
    Dim _connectionString As String

    ''' <summary>
    ''' Declared Ansi with the ShellExecuteA alias, so every string argument is converted to the
    ''' system ANSI code page. A path or parameter with characters outside that code page does not
    ''' reach the shell unchanged. The Win32 call returns a value greater than 32 on success; 32 or
    ''' less is an error code.
    ''' </summary>
    Private Declare Ansi Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    ''' <summary>
    ''' Returns nonzero on success and zero on failure. A handle must be passed here only once,
    ''' because a closed handle value may later be reused by the system.
    ''' </summary>
    Private Declare Ansi Function CloseServiceHandle Lib "advapi32.dll" (ByVal hSCObject As Integer) As Integer

    ''' <summary>
    ''' The debugger steps over this constructor. Any member that touches a control must run after
    ''' InitializeComponent, because the control fields are empty before it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally guarantees the base form releases its window handle and controls even if
        ' disposing a component throws.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be finalized, so only the base class cleanup runs.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
