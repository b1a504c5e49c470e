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
    ''' <summary>
    ''' Top-level controls sit on a grid of six columns 152 pixels apart, starting at x=12, and rows
    ''' 28 pixels apart, starting at y=12. This label is second in the first row, so its x is 12 +
    ''' 152 = 164. Every label, button and box gets its own field name as Text.
    ''' </summary>
    Friend WithEvents _headerLabel As System.Windows.Forms.Label
    Friend WithEvents _captionLabel As System.Windows.Forms.Label
    Friend WithEvents _statusLabel As System.Windows.Forms.Label
    Friend WithEvents _titleLabel As System.Windows.Forms.Label
    Friend WithEvents _modeComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Text boxes and combo boxes get no Text in InitializeComponent, so they start empty. This one
    ''' opens the second row at y = 12 + 28 = 40.
    ''' </summary>
    Friend WithEvents _nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _addressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _phoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _emailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _countryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _regionComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Each row holds six controls, so after _regionComboBox at x=772 this one wraps to x=12 on the
    ''' third row, at y=68.
    ''' </summary>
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
    ''' <summary>
    ''' The two radio buttons are the only children of this group box, so they form one exclusive
    ''' set. Checking one clears the other, and they do not interact with radio buttons in other
    ''' containers.
    ''' </summary>
    Friend WithEvents _primaryGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _firstOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _secondOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _secondaryGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _codeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _codeLabel As System.Windows.Forms.Label
    Friend WithEvents _optionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _enableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _visibleCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This box is 98 pixels tall rather than 74 to fit a third child row. Child rows step 24
    ''' pixels from y=20, so the last label spans y=68 to 90.
    ''' </summary>
    Friend WithEvents _flagsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _flagLabel As System.Windows.Forms.Label
    Friend WithEvents _flagValueLabel As System.Windows.Forms.Label
    Friend WithEvents _flagNoteLabel As System.Windows.Forms.Label
    Friend WithEvents _detailsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _flagCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents _flagCheckBox2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Its ten check boxes fill two columns. Six sit at x=8 from y=20 in 24-pixel steps, so
    ''' _ruleCheckBox6 lands at 20 + 5*24 = 140, and the other four sit at x=144.
    ''' </summary>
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
    ''' <summary>
    ''' Uses the same 282 by 170 frame and column scheme as _ruleGroupBox, with six check boxes in
    ''' the first column and two in the second.
    ''' </summary>
    Friend WithEvents _limitGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _limitCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents _limitCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents _limitCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents _limitCheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents _limitCheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents _limitCheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents _limitCheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents _limitCheckBox8 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The panel spans x 316 to 734 and y 380 to 538, inside the 550-pixel client height. Its
    ''' children use panel coordinates: six controls at x=8 and nine option check boxes in columns
    ''' at x=144 and x=280.
    ''' </summary>
    Friend WithEvents _contentPanel As System.Windows.Forms.Panel
    Friend WithEvents _infoLabel As System.Windows.Forms.Label
    Friend WithEvents _sizeLabel As System.Windows.Forms.Label
    Friend WithEvents _weightLabel As System.Windows.Forms.Label
    Friend WithEvents _widthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _heightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _unitLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Owned by _components rather than by the Controls collection, so it is released when Dispose
    ''' disposes that container.
    ''' </summary>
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
    ''' <summary>
    ''' These four group boxes stack in the last column at x=772, at y=204, 258, 314 and 368. With a
    ''' width of 146 their right edge is 918, inside the 930-pixel client width.
    ''' </summary>
    Friend WithEvents _reportGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _summaryGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Sole child of _summaryGroupBox, placed at (8, 20) inside it.
    ''' </summary>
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
    ''' <summary>
    ''' Boolean fields start as False.
    ''' </summary>
    Private _isLoading As Boolean
    Private _isDirty As Boolean
    ''' <summary>
    ''' String fields start as Nothing, not an empty string, so code that reads them before
    ''' assignment must allow for Nothing.
    ''' </summary>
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
                ' This disposes _toolTip, the one component created with _components as its
                ' container; the controls are not in that container.
                _components.Dispose()
            End If
        Finally
            ' Base disposal releases every control in the form's Controls collection, and each
            ' container disposes its own children, so group box and panel contents go with it.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me._headerTextBox = New TextBox With {.Name = "_headerTextBox", .Location = New Point(12, 12), .Size = New Size(130, 22)}
        Me._headerLabel = New Label With {.Name = "_headerLabel", .Text = "_headerLabel", .Location = New Point(164, 12), .Size = New Size(130, 22)}
        Me._captionLabel = New Label With {.Name = "_captionLabel", .Text = "_captionLabel", .Location = New Point(316, 12), .Size = New Size(130, 22)}
        Me._statusLabel = New Label With {.Name = "_statusLabel", .Text = "_statusLabel", .Location = New Point(468, 12), .Size = New Size(130, 22)}
        Me._titleLabel = New Label With {.Name = "_titleLabel", .Text = "_titleLabel", .Location = New Point(620, 12), .Size = New Size(130, 22)}
        Me._modeComboBox = New ComboBox With {.Name = "_modeComboBox", .Location = New Point(772, 12), .Size = New Size(130, 22)}
        Me._nameTextBox = New TextBox With {.Name = "_nameTextBox", .Location = New Point(12, 40), .Size = New Size(130, 22)}
        Me._addressTextBox = New TextBox With {.Name = "_addressTextBox", .Location = New Point(164, 40), .Size = New Size(130, 22)}
        Me._phoneTextBox = New TextBox With {.Name = "_phoneTextBox", .Location = New Point(316, 40), .Size = New Size(130, 22)}
        Me._emailTextBox = New TextBox With {.Name = "_emailTextBox", .Location = New Point(468, 40), .Size = New Size(130, 22)}
        Me._countryComboBox = New ComboBox With {.Name = "_countryComboBox", .Location = New Point(620, 40), .Size = New Size(130, 22)}
        Me._regionComboBox = New ComboBox With {.Name = "_regionComboBox", .Location = New Point(772, 40), .Size = New Size(130, 22)}
        Me._cityComboBox = New ComboBox With {.Name = "_cityComboBox", .Location = New Point(12, 68), .Size = New Size(130, 22)}
        Me._typeComboBox = New ComboBox With {.Name = "_typeComboBox", .Location = New Point(164, 68), .Size = New Size(130, 22)}
        Me._saveButton = New Button With {.Name = "_saveButton", .Text = "_saveButton", .Location = New Point(316, 68), .Size = New Size(130, 22)}
        Me._cancelButton = New Button With {.Name = "_cancelButton", .Text = "_cancelButton", .Location = New Point(468, 68), .Size = New Size(130, 22)}
        Me._deleteButton = New Button With {.Name = "_deleteButton", .Text = "_deleteButton", .Location = New Point(620, 68), .Size = New Size(130, 22)}
        Me._searchButton = New Button With {.Name = "_searchButton", .Text = "_searchButton", .Location = New Point(772, 68), .Size = New Size(130, 22)}
        Me._dateLabel = New Label With {.Name = "_dateLabel", .Text = "_dateLabel", .Location = New Point(12, 96), .Size = New Size(130, 22)}
        Me._amountLabel = New Label With {.Name = "_amountLabel", .Text = "_amountLabel", .Location = New Point(164, 96), .Size = New Size(130, 22)}
        Me._browseButton = New Button With {.Name = "_browseButton", .Text = "_browseButton", .Location = New Point(316, 96), .Size = New Size(130, 22)}
        Me._noteLabel = New Label With {.Name = "_noteLabel", .Text = "_noteLabel", .Location = New Point(468, 96), .Size = New Size(130, 22)}
        Me._clearButton = New Button With {.Name = "_clearButton", .Text = "_clearButton", .Location = New Point(620, 96), .Size = New Size(130, 22)}
        Me._refreshButton = New Button With {.Name = "_refreshButton", .Text = "_refreshButton", .Location = New Point(772, 96), .Size = New Size(130, 22)}
        Me._noteTextBox = New TextBox With {.Name = "_noteTextBox", .Location = New Point(12, 124), .Size = New Size(130, 22)}
        Me._amountTextBox = New TextBox With {.Name = "_amountTextBox", .Location = New Point(164, 124), .Size = New Size(130, 22)}
        Me._ageLabel = New Label With {.Name = "_ageLabel", .Text = "_ageLabel", .Location = New Point(316, 124), .Size = New Size(130, 22)}
        Me._groupLabel = New Label With {.Name = "_groupLabel", .Text = "_groupLabel", .Location = New Point(468, 124), .Size = New Size(130, 22)}
        Me._primaryGroupBox = New GroupBox With {.Name = "_primaryGroupBox", .Text = "_primaryGroupBox", .Location = New Point(620, 124), .Size = New Size(146, 74)}
        Me._firstOptionRadio = New RadioButton With {.Name = "_firstOptionRadio", .Text = "_firstOptionRadio", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._secondOptionRadio = New RadioButton With {.Name = "_secondOptionRadio", .Text = "_secondOptionRadio", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._secondaryGroupBox = New GroupBox With {.Name = "_secondaryGroupBox", .Text = "_secondaryGroupBox", .Location = New Point(772, 124), .Size = New Size(146, 74)}
        Me._codeTextBox = New TextBox With {.Name = "_codeTextBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._codeLabel = New Label With {.Name = "_codeLabel", .Text = "_codeLabel", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._optionsGroupBox = New GroupBox With {.Name = "_optionsGroupBox", .Text = "_optionsGroupBox", .Location = New Point(12, 152), .Size = New Size(146, 74)}
        Me._enableCheckBox = New CheckBox With {.Name = "_enableCheckBox", .Text = "_enableCheckBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._visibleCheckBox = New CheckBox With {.Name = "_visibleCheckBox", .Text = "_visibleCheckBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._flagsGroupBox = New GroupBox With {.Name = "_flagsGroupBox", .Text = "_flagsGroupBox", .Location = New Point(164, 152), .Size = New Size(146, 98)}
        Me._flagLabel = New Label With {.Name = "_flagLabel", .Text = "_flagLabel", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._flagValueLabel = New Label With {.Name = "_flagValueLabel", .Text = "_flagValueLabel", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._flagNoteLabel = New Label With {.Name = "_flagNoteLabel", .Text = "_flagNoteLabel", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._detailsGroupBox = New GroupBox With {.Name = "_detailsGroupBox", .Text = "_detailsGroupBox", .Location = New Point(316, 152), .Size = New Size(146, 74)}
        Me._flagCheckBox1 = New CheckBox With {.Name = "_flagCheckBox1", .Text = "_flagCheckBox1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._flagCheckBox2 = New CheckBox With {.Name = "_flagCheckBox2", .Text = "_flagCheckBox2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._ruleGroupBox = New GroupBox With {.Name = "_ruleGroupBox", .Text = "_ruleGroupBox", .Location = New Point(468, 204), .Size = New Size(282, 170)}
        Me._ruleCheckBox1 = New CheckBox With {.Name = "_ruleCheckBox1", .Text = "_ruleCheckBox1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._ruleCheckBox2 = New CheckBox With {.Name = "_ruleCheckBox2", .Text = "_ruleCheckBox2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._ruleCheckBox3 = New CheckBox With {.Name = "_ruleCheckBox3", .Text = "_ruleCheckBox3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._ruleCheckBox4 = New CheckBox With {.Name = "_ruleCheckBox4", .Text = "_ruleCheckBox4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._ruleCheckBox5 = New CheckBox With {.Name = "_ruleCheckBox5", .Text = "_ruleCheckBox5", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._ruleCheckBox6 = New CheckBox With {.Name = "_ruleCheckBox6", .Text = "_ruleCheckBox6", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._ruleCheckBox7 = New CheckBox With {.Name = "_ruleCheckBox7", .Text = "_ruleCheckBox7", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me._ruleCheckBox8 = New CheckBox With {.Name = "_ruleCheckBox8", .Text = "_ruleCheckBox8", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me._ruleCheckBox9 = New CheckBox With {.Name = "_ruleCheckBox9", .Text = "_ruleCheckBox9", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me._ruleCheckBox10 = New CheckBox With {.Name = "_ruleCheckBox10", .Text = "_ruleCheckBox10", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me._limitGroupBox = New GroupBox With {.Name = "_limitGroupBox", .Text = "_limitGroupBox", .Location = New Point(12, 256), .Size = New Size(282, 170)}
        Me._limitCheckBox1 = New CheckBox With {.Name = "_limitCheckBox1", .Text = "_limitCheckBox1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._limitCheckBox2 = New CheckBox With {.Name = "_limitCheckBox2", .Text = "_limitCheckBox2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._limitCheckBox3 = New CheckBox With {.Name = "_limitCheckBox3", .Text = "_limitCheckBox3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._limitCheckBox4 = New CheckBox With {.Name = "_limitCheckBox4", .Text = "_limitCheckBox4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._limitCheckBox5 = New CheckBox With {.Name = "_limitCheckBox5", .Text = "_limitCheckBox5", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._limitCheckBox6 = New CheckBox With {.Name = "_limitCheckBox6", .Text = "_limitCheckBox6", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._limitCheckBox7 = New CheckBox With {.Name = "_limitCheckBox7", .Text = "_limitCheckBox7", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me._limitCheckBox8 = New CheckBox With {.Name = "_limitCheckBox8", .Text = "_limitCheckBox8", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me._contentPanel = New Panel With {.Name = "_contentPanel", .Location = New Point(316, 380), .Size = New Size(418, 158)}
        Me._infoLabel = New Label With {.Name = "_infoLabel", .Text = "_infoLabel", .Location = New Point(8, 8), .Size = New Size(130, 22)}
        Me._sizeLabel = New Label With {.Name = "_sizeLabel", .Text = "_sizeLabel", .Location = New Point(8, 32), .Size = New Size(130, 22)}
        Me._weightLabel = New Label With {.Name = "_weightLabel", .Text = "_weightLabel", .Location = New Point(8, 56), .Size = New Size(130, 22)}
        Me._widthTextBox = New TextBox With {.Name = "_widthTextBox", .Location = New Point(8, 80), .Size = New Size(130, 22)}
        Me._heightTextBox = New TextBox With {.Name = "_heightTextBox", .Location = New Point(8, 104), .Size = New Size(130, 22)}
        Me._unitLabel = New Label With {.Name = "_unitLabel", .Text = "_unitLabel", .Location = New Point(8, 128), .Size = New Size(130, 22)}
        Me._toolTip = New ToolTip(Me._components)
        Me._optionCheckBox1 = New CheckBox With {.Name = "_optionCheckBox1", .Text = "_optionCheckBox1", .Location = New Point(144, 8), .Size = New Size(130, 22)}
        Me._optionCheckBox2 = New CheckBox With {.Name = "_optionCheckBox2", .Text = "_optionCheckBox2", .Location = New Point(144, 32), .Size = New Size(130, 22)}
        Me._optionCheckBox3 = New CheckBox With {.Name = "_optionCheckBox3", .Text = "_optionCheckBox3", .Location = New Point(144, 56), .Size = New Size(130, 22)}
        Me._optionCheckBox4 = New CheckBox With {.Name = "_optionCheckBox4", .Text = "_optionCheckBox4", .Location = New Point(144, 80), .Size = New Size(130, 22)}
        Me._optionCheckBox5 = New CheckBox With {.Name = "_optionCheckBox5", .Text = "_optionCheckBox5", .Location = New Point(144, 104), .Size = New Size(130, 22)}
        Me._optionCheckBox6 = New CheckBox With {.Name = "_optionCheckBox6", .Text = "_optionCheckBox6", .Location = New Point(144, 128), .Size = New Size(130, 22)}
        Me._optionCheckBox7 = New CheckBox With {.Name = "_optionCheckBox7", .Text = "_optionCheckBox7", .Location = New Point(280, 8), .Size = New Size(130, 22)}
        Me._optionCheckBox8 = New CheckBox With {.Name = "_optionCheckBox8", .Text = "_optionCheckBox8", .Location = New Point(280, 32), .Size = New Size(130, 22)}
        Me._optionCheckBox9 = New CheckBox With {.Name = "_optionCheckBox9", .Text = "_optionCheckBox9", .Location = New Point(280, 56), .Size = New Size(130, 22)}
        Me._reportGroupBox = New GroupBox With {.Name = "_reportGroupBox", .Text = "_reportGroupBox", .Location = New Point(772, 204), .Size = New Size(146, 48)}
        Me._summaryGroupBox = New GroupBox With {.Name = "_summaryGroupBox", .Text = "_summaryGroupBox", .Location = New Point(772, 258), .Size = New Size(146, 50)}
        Me._summaryCheckBox = New CheckBox With {.Name = "_summaryCheckBox", .Text = "_summaryCheckBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._historyGroupBox = New GroupBox With {.Name = "_historyGroupBox", .Text = "_historyGroupBox", .Location = New Point(772, 314), .Size = New Size(146, 48)}
        Me._archiveGroupBox = New GroupBox With {.Name = "_archiveGroupBox", .Text = "_archiveGroupBox", .Location = New Point(772, 368), .Size = New Size(146, 48)}
        Me._primaryGroupBox.Controls.AddRange(New Control() {Me._firstOptionRadio, Me._secondOptionRadio})
        Me._secondaryGroupBox.Controls.AddRange(New Control() {Me._codeTextBox, Me._codeLabel})
        Me._optionsGroupBox.Controls.AddRange(New Control() {Me._enableCheckBox, Me._visibleCheckBox})
        Me._flagsGroupBox.Controls.AddRange(New Control() {Me._flagLabel, Me._flagValueLabel, Me._flagNoteLabel})
        Me._detailsGroupBox.Controls.AddRange(New Control() {Me._flagCheckBox1, Me._flagCheckBox2})
        Me._ruleGroupBox.Controls.AddRange(New Control() {Me._ruleCheckBox1, Me._ruleCheckBox2, Me._ruleCheckBox3, Me._ruleCheckBox4, Me._ruleCheckBox5, Me._ruleCheckBox6, Me._ruleCheckBox7, Me._ruleCheckBox8, Me._ruleCheckBox9, Me._ruleCheckBox10})
        Me._limitGroupBox.Controls.AddRange(New Control() {Me._limitCheckBox1, Me._limitCheckBox2, Me._limitCheckBox3, Me._limitCheckBox4, Me._limitCheckBox5, Me._limitCheckBox6, Me._limitCheckBox7, Me._limitCheckBox8})
        Me._contentPanel.Controls.AddRange(New Control() {Me._infoLabel, Me._sizeLabel, Me._weightLabel, Me._widthTextBox, Me._heightTextBox, Me._unitLabel, Me._optionCheckBox1, Me._optionCheckBox2, Me._optionCheckBox3, Me._optionCheckBox4, Me._optionCheckBox5, Me._optionCheckBox6, Me._optionCheckBox7, Me._optionCheckBox8, Me._optionCheckBox9})
        Me._summaryGroupBox.Controls.AddRange(New Control() {Me._summaryCheckBox})
        Me.Name = "SettingsForm5"
        Me.Text = "SettingsForm5"
        Me.ClientSize = New Size(930, 550)
        Me.Controls.AddRange(New Control() {Me._headerTextBox, Me._headerLabel, Me._captionLabel, Me._statusLabel, Me._titleLabel, Me._modeComboBox, Me._nameTextBox, Me._addressTextBox, Me._phoneTextBox, Me._emailTextBox, Me._countryComboBox, Me._regionComboBox, Me._cityComboBox, Me._typeComboBox, Me._saveButton, Me._cancelButton, Me._deleteButton, Me._searchButton, Me._dateLabel, Me._amountLabel, Me._browseButton, Me._noteLabel, Me._clearButton, Me._refreshButton, Me._noteTextBox, Me._amountTextBox, Me._ageLabel, Me._groupLabel, Me._primaryGroupBox, Me._secondaryGroupBox, Me._optionsGroupBox, Me._flagsGroupBox, Me._detailsGroupBox, Me._ruleGroupBox, Me._limitGroupBox, Me._contentPanel, Me._reportGroupBox, Me._summaryGroupBox, Me._historyGroupBox, Me._archiveGroupBox})
    End Sub
End Class
