Imports System.ComponentModel
Imports ADODB

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent creates the tooltip with the _components container, so the tooltip is
    ''' disposed along with that container. It is not WithEvents, so no Handles clause can attach to
    ''' it.
    ''' </summary>
    Public HintToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' With WithEvents, a Handles clause attaches when this field is assigned. Assigning a
    ''' different control moves the handler to it, and setting the field to Nothing detaches it.
    ''' </summary>
    Public WithEvents _inputTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' InitializeComponent sets each label's Text to its own field name, for example
    ''' "_statusLabel". The Size of 130 by 22 is fixed, so longer text is clipped rather than
    ''' growing the label.
    ''' </summary>
    Public WithEvents _statusLabel As System.Windows.Forms.Label
    Public WithEvents _hintLabel As System.Windows.Forms.Label
    Public WithEvents _titleLabel As System.Windows.Forms.Label
    Public WithEvents _footerLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend members are reachable from anywhere in this assembly. The Public fields above are
    ''' also reachable from outside it.
    ''' </summary>
    Friend WithEvents _buttonPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' The four buttons and five source labels sit inside _buttonPanel, so their Location is
    ''' relative to the panel. _okButton at (8, 8) in a panel placed at (12, 40) appears at (20, 48)
    ''' on the form.
    ''' </summary>
    Friend WithEvents _okButton As System.Windows.Forms.Button
    Friend WithEvents _resetButton As System.Windows.Forms.Button
    Friend WithEvents _refreshButton As System.Windows.Forms.Button
    Friend WithEvents _clearButton As System.Windows.Forms.Button
    ''' <summary>
    ''' The panel is 158 high. _sourceLabel2 ends at 128 + 22 = 150, so it still fits. The labels
    ''' from _sourceLabel3 on start a second column at x 144 and end at 274, inside the panel's
    ''' width of 282.
    ''' </summary>
    Friend WithEvents _sourceLabel1 As System.Windows.Forms.Label
    Friend WithEvents _sourceLabel2 As System.Windows.Forms.Label
    Friend WithEvents _sourceLabel3 As System.Windows.Forms.Label
    Friend WithEvents _sourceLabel4 As System.Windows.Forms.Label
    Friend WithEvents _sourceLabel5 As System.Windows.Forms.Label
    ''' <summary>
    ''' At x 772 with width 146, this group's right edge is 918, which fits inside the client width
    ''' of 930 set at the end of InitializeComponent.
    ''' </summary>
    Friend WithEvents _advancedGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _advancedOption1 As System.Windows.Forms.CheckBox
    Friend WithEvents _advancedOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents _modeGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Both radio buttons share _modeGroup as their parent. WinForms therefore unchecks one
    ''' automatically when the other is checked. Moving either one to another container would break
    ''' that pairing.
    ''' </summary>
    Friend WithEvents _modeRadio1 As System.Windows.Forms.RadioButton
    Friend WithEvents _modeRadio2 As System.Windows.Forms.RadioButton
    Friend WithEvents _targetGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _targetBox1 As System.Windows.Forms.TextBox
    Friend WithEvents _targetBox2 As System.Windows.Forms.TextBox
    Friend WithEvents _targetBox3 As System.Windows.Forms.TextBox
    Friend WithEvents _targetLabel1 As System.Windows.Forms.Label
    Friend WithEvents _targetLabel2 As System.Windows.Forms.Label
    Friend WithEvents _targetLabel3 As System.Windows.Forms.Label
    ''' <summary>
    ''' This group holds 21 controls laid out in four columns at x 8, 144, 280 and 416, with rows
    ''' every 24 pixels from y 20. The last column ends at 416 + 130 = 546, inside the group's width
    ''' of 554.
    ''' </summary>
    Friend WithEvents _outputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _outputLabel As System.Windows.Forms.Label
    Friend WithEvents _outputBox As System.Windows.Forms.TextBox
    Friend WithEvents _outputCaption As System.Windows.Forms.Label
    Friend WithEvents _outputCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _formatLabel As System.Windows.Forms.Label
    Friend WithEvents _formatBox As System.Windows.Forms.TextBox
    Friend WithEvents _formatLabel1 As System.Windows.Forms.Label
    Friend WithEvents _formatLabel2 As System.Windows.Forms.Label
    Friend WithEvents _formatCombo1 As System.Windows.Forms.ComboBox
    Friend WithEvents _formatCombo2 As System.Windows.Forms.ComboBox
    Friend WithEvents _notesBox As System.Windows.Forms.TextBox
    Friend WithEvents _previewButton As System.Windows.Forms.Button
    Friend WithEvents _exportButton As System.Windows.Forms.Button
    Friend WithEvents _typeCombo1 As System.Windows.Forms.ComboBox
    Friend WithEvents _typeCombo2 As System.Windows.Forms.ComboBox
    Friend WithEvents _typeCombo3 As System.Windows.Forms.ComboBox
    Friend WithEvents _testButton As System.Windows.Forms.Button
    Friend WithEvents _footnoteLabel1 As System.Windows.Forms.Label
    Friend WithEvents _footnoteLabel2 As System.Windows.Forms.Label
    Friend WithEvents _footnoteLabel3 As System.Windows.Forms.Label
    Friend WithEvents _footnoteLabel4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Field initializers run before the constructor body, so these three ADO objects exist before
    ''' InitializeComponent. Each form instance creates its own connection, command and recordset.
    ''' None of them is opened here.
    ''' </summary>
    Private _dbConnection As Connection = New ConnectionClass
    Private _dbCommand As Command = New CommandClass
    ''' <summary>
    ''' The recordset starts closed. ADO raises an error if Fields or the Move methods are used
    ''' before it is opened.
    ''' </summary>
    Private _dbRecordset As Recordset = New RecordsetClass
    ''' <summary>
    ''' These settings are Public fields, so any code holding the form can read or overwrite them at
    ''' any time. Nothing in this class checks or normalises their values. For example, it does not
    ''' check that UserId and Password are set when UseIntegratedSecurity is False.
    ''' </summary>
    Public ServerName As String
    ''' <summary>
    ''' Boolean fields start as False, so before anything assigns them, the form counts as neither
    ''' initialized nor busy.
    ''' </summary>
    Private _isInitialized As Boolean
    Private _isBusy As Boolean
    Public DatabaseName As String
    Public UseIntegratedSecurity As Boolean
    Public UserId As String
    Public Password As String
    Public EnableLogging As Boolean
    Public LogFilePath As String
    Public ExportFolder As String
    Public TemplateFile As String
    Public FilePrefix As String
    Public FileSuffix As String
    ''' <summary>
    ''' These String fields start as Nothing, not as an empty string. In VB, comparing them with =
    ''' "" treats Nothing as equal to it, but calling a member such as Length on them throws
    ''' NullReferenceException.
    ''' </summary>
    Private _connectionText As String
    Private _commandText As String
    Private _queryText As String
    Private _sourceFile As String
    Private _targetFile As String
    Private _errorText As String
    Private _statusText As String
    Private _lastQuery As String
    Private _tempPath As String

    ''' <summary>
    ''' Declared Ansi, so every string argument is converted to the system ANSI code page. A path or
    ''' verb with characters outside that code page does not reach the shell intact. ShellExecute
    ''' reports success with a return value greater than 32; smaller values are error codes.
    ''' </summary>
    Private Declare Ansi Function ShellExecuteA Lib "shell32.dll" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    ''' <summary>
    ''' Every control field is Nothing until InitializeComponent runs. Code that touches a control
    ''' must run after this call, not in a field initializer.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' DebuggerNonUserCode marks Dispose as non-user code. With Just My Code enabled, stepping in
    ''' the debugger passes over it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call, not for finalization. Other managed
        ' objects are released only on that path, because during finalization they may already be
        ' gone.
        If disposing Then
            ' The container is created only when the layout holds a component that needs one, such
            ' as the tooltip. It may therefore be Nothing.
            If _components IsNot Nothing Then
                ' The container releases the components registered with it, including HintToolTip.
                ' Controls added to Me.Controls are released separately by the base Dispose call
                ' below.
                _components.Dispose()
            End If
        End If
        ' The base call must run whether or not disposing is True, so the form still releases its
        ' window handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.HintToolTip = New ToolTip(Me._components)
        Me._inputTextBox = New TextBox With {.Name = "_inputTextBox", .Location = New Point(12, 12), .Size = New Size(130, 22)}
        Me._statusLabel = New Label With {.Name = "_statusLabel", .Text = "_statusLabel", .Location = New Point(164, 12), .Size = New Size(130, 22)}
        Me._hintLabel = New Label With {.Name = "_hintLabel", .Text = "_hintLabel", .Location = New Point(316, 12), .Size = New Size(130, 22)}
        Me._titleLabel = New Label With {.Name = "_titleLabel", .Text = "_titleLabel", .Location = New Point(468, 12), .Size = New Size(130, 22)}
        Me._footerLabel = New Label With {.Name = "_footerLabel", .Text = "_footerLabel", .Location = New Point(620, 12), .Size = New Size(130, 22)}
        Me._buttonPanel = New Panel With {.Name = "_buttonPanel", .Location = New Point(12, 40), .Size = New Size(282, 158)}
        Me._okButton = New Button With {.Name = "_okButton", .Text = "_okButton", .Location = New Point(8, 8), .Size = New Size(130, 22)}
        Me._resetButton = New Button With {.Name = "_resetButton", .Text = "_resetButton", .Location = New Point(8, 32), .Size = New Size(130, 22)}
        Me._refreshButton = New Button With {.Name = "_refreshButton", .Text = "_refreshButton", .Location = New Point(8, 56), .Size = New Size(130, 22)}
        Me._clearButton = New Button With {.Name = "_clearButton", .Text = "_clearButton", .Location = New Point(8, 80), .Size = New Size(130, 22)}
        Me._sourceLabel1 = New Label With {.Name = "_sourceLabel1", .Text = "_sourceLabel1", .Location = New Point(8, 104), .Size = New Size(130, 22)}
        Me._sourceLabel2 = New Label With {.Name = "_sourceLabel2", .Text = "_sourceLabel2", .Location = New Point(8, 128), .Size = New Size(130, 22)}
        Me._sourceLabel3 = New Label With {.Name = "_sourceLabel3", .Text = "_sourceLabel3", .Location = New Point(144, 8), .Size = New Size(130, 22)}
        Me._sourceLabel4 = New Label With {.Name = "_sourceLabel4", .Text = "_sourceLabel4", .Location = New Point(144, 32), .Size = New Size(130, 22)}
        Me._sourceLabel5 = New Label With {.Name = "_sourceLabel5", .Text = "_sourceLabel5", .Location = New Point(144, 56), .Size = New Size(130, 22)}
        Me._advancedGroup = New GroupBox With {.Name = "_advancedGroup", .Text = "_advancedGroup", .Location = New Point(772, 12), .Size = New Size(146, 74)}
        Me._advancedOption1 = New CheckBox With {.Name = "_advancedOption1", .Text = "_advancedOption1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._advancedOption2 = New CheckBox With {.Name = "_advancedOption2", .Text = "_advancedOption2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._modeGroup = New GroupBox With {.Name = "_modeGroup", .Text = "_modeGroup", .Location = New Point(316, 40), .Size = New Size(146, 74)}
        Me._modeRadio1 = New RadioButton With {.Name = "_modeRadio1", .Text = "_modeRadio1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._modeRadio2 = New RadioButton With {.Name = "_modeRadio2", .Text = "_modeRadio2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._targetGroup = New GroupBox With {.Name = "_targetGroup", .Text = "_targetGroup", .Location = New Point(468, 40), .Size = New Size(146, 170)}
        Me._targetBox1 = New TextBox With {.Name = "_targetBox1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._targetBox2 = New TextBox With {.Name = "_targetBox2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._targetBox3 = New TextBox With {.Name = "_targetBox3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._targetLabel1 = New Label With {.Name = "_targetLabel1", .Text = "_targetLabel1", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._targetLabel2 = New Label With {.Name = "_targetLabel2", .Text = "_targetLabel2", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._targetLabel3 = New Label With {.Name = "_targetLabel3", .Text = "_targetLabel3", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._outputGroup = New GroupBox With {.Name = "_outputGroup", .Text = "_outputGroup", .Location = New Point(12, 216), .Size = New Size(554, 170)}
        Me._outputLabel = New Label With {.Name = "_outputLabel", .Text = "_outputLabel", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._outputBox = New TextBox With {.Name = "_outputBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._outputCaption = New Label With {.Name = "_outputCaption", .Text = "_outputCaption", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._outputCombo = New ComboBox With {.Name = "_outputCombo", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._formatLabel = New Label With {.Name = "_formatLabel", .Text = "_formatLabel", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._formatBox = New TextBox With {.Name = "_formatBox", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._formatLabel1 = New Label With {.Name = "_formatLabel1", .Text = "_formatLabel1", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me._formatLabel2 = New Label With {.Name = "_formatLabel2", .Text = "_formatLabel2", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me._formatCombo1 = New ComboBox With {.Name = "_formatCombo1", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me._formatCombo2 = New ComboBox With {.Name = "_formatCombo2", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me._notesBox = New TextBox With {.Name = "_notesBox", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me._previewButton = New Button With {.Name = "_previewButton", .Text = "_previewButton", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me._exportButton = New Button With {.Name = "_exportButton", .Text = "_exportButton", .Location = New Point(280, 20), .Size = New Size(130, 22)}
        Me._typeCombo1 = New ComboBox With {.Name = "_typeCombo1", .Location = New Point(280, 44), .Size = New Size(130, 22)}
        Me._typeCombo2 = New ComboBox With {.Name = "_typeCombo2", .Location = New Point(280, 68), .Size = New Size(130, 22)}
        Me._typeCombo3 = New ComboBox With {.Name = "_typeCombo3", .Location = New Point(280, 92), .Size = New Size(130, 22)}
        Me._testButton = New Button With {.Name = "_testButton", .Text = "_testButton", .Location = New Point(280, 116), .Size = New Size(130, 22)}
        Me._footnoteLabel1 = New Label With {.Name = "_footnoteLabel1", .Text = "_footnoteLabel1", .Location = New Point(280, 140), .Size = New Size(130, 22)}
        Me._footnoteLabel2 = New Label With {.Name = "_footnoteLabel2", .Text = "_footnoteLabel2", .Location = New Point(416, 20), .Size = New Size(130, 22)}
        Me._footnoteLabel3 = New Label With {.Name = "_footnoteLabel3", .Text = "_footnoteLabel3", .Location = New Point(416, 44), .Size = New Size(130, 22)}
        Me._footnoteLabel4 = New Label With {.Name = "_footnoteLabel4", .Text = "_footnoteLabel4", .Location = New Point(416, 68), .Size = New Size(130, 22)}
        Me._applyButton = New Button With {.Name = "_applyButton", .Text = "_applyButton", .Location = New Point(620, 40), .Size = New Size(130, 22)}
        Me._cancelButton = New Button With {.Name = "_cancelButton", .Text = "_cancelButton", .Location = New Point(620, 68), .Size = New Size(130, 22)}
        Me._enableAllCheck = New CheckBox With {.Name = "_enableAllCheck", .Text = "_enableAllCheck", .Location = New Point(772, 92), .Size = New Size(130, 22)}
        Me._columnGroup = New GroupBox With {.Name = "_columnGroup", .Text = "_columnGroup", .Location = New Point(620, 120), .Size = New Size(282, 170)}
        Me._columnOption1 = New CheckBox With {.Name = "_columnOption1", .Text = "_columnOption1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._columnOption2 = New CheckBox With {.Name = "_columnOption2", .Text = "_columnOption2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._columnOption3 = New CheckBox With {.Name = "_columnOption3", .Text = "_columnOption3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._columnOption4 = New CheckBox With {.Name = "_columnOption4", .Text = "_columnOption4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._columnOption5 = New CheckBox With {.Name = "_columnOption5", .Text = "_columnOption5", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._columnOption6 = New CheckBox With {.Name = "_columnOption6", .Text = "_columnOption6", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._columnOption7 = New CheckBox With {.Name = "_columnOption7", .Text = "_columnOption7", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me._filterGroup = New GroupBox With {.Name = "_filterGroup", .Text = "_filterGroup", .Location = New Point(620, 296), .Size = New Size(282, 170)}
        Me._filterOption1 = New CheckBox With {.Name = "_filterOption1", .Text = "_filterOption1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._filterOption2 = New CheckBox With {.Name = "_filterOption2", .Text = "_filterOption2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._filterOption3 = New CheckBox With {.Name = "_filterOption3", .Text = "_filterOption3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._filterOption4 = New CheckBox With {.Name = "_filterOption4", .Text = "_filterOption4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._filterOption5 = New CheckBox With {.Name = "_filterOption5", .Text = "_filterOption5", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._filterOption6 = New CheckBox With {.Name = "_filterOption6", .Text = "_filterOption6", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._filterOption7 = New CheckBox With {.Name = "_filterOption7", .Text = "_filterOption7", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me._filterOption8 = New CheckBox With {.Name = "_filterOption8", .Text = "_filterOption8", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me._filterOption9 = New CheckBox With {.Name = "_filterOption9", .Text = "_filterOption9", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me._filterOption10 = New CheckBox With {.Name = "_filterOption10", .Text = "_filterOption10", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me._filterOption11 = New CheckBox With {.Name = "_filterOption11", .Text = "_filterOption11", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me._filterOption12 = New CheckBox With {.Name = "_filterOption12", .Text = "_filterOption12", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me._sortGroup = New GroupBox With {.Name = "_sortGroup", .Text = "_sortGroup", .Location = New Point(12, 392), .Size = New Size(146, 122)}
        Me._sortOption1 = New CheckBox With {.Name = "_sortOption1", .Text = "_sortOption1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._sortOption2 = New CheckBox With {.Name = "_sortOption2", .Text = "_sortOption2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._sortOption3 = New CheckBox With {.Name = "_sortOption3", .Text = "_sortOption3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._sortOption4 = New CheckBox With {.Name = "_sortOption4", .Text = "_sortOption4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._displayGroup = New GroupBox With {.Name = "_displayGroup", .Text = "_displayGroup", .Location = New Point(164, 392), .Size = New Size(146, 98)}
        Me._displayOption1 = New CheckBox With {.Name = "_displayOption1", .Text = "_displayOption1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._displayOption2 = New CheckBox With {.Name = "_displayOption2", .Text = "_displayOption2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._displayOption3 = New CheckBox With {.Name = "_displayOption3", .Text = "_displayOption3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._exportGroup = New GroupBox With {.Name = "_exportGroup", .Text = "_exportGroup", .Location = New Point(316, 392), .Size = New Size(146, 98)}
        Me._exportOption1 = New CheckBox With {.Name = "_exportOption1", .Text = "_exportOption1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._exportOption2 = New CheckBox With {.Name = "_exportOption2", .Text = "_exportOption2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._exportOption3 = New CheckBox With {.Name = "_exportOption3", .Text = "_exportOption3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._rangeGroup = New GroupBox With {.Name = "_rangeGroup", .Text = "_rangeGroup", .Location = New Point(468, 472), .Size = New Size(282, 170)}
        Me._rangeStartBox = New TextBox With {.Name = "_rangeStartBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._rangeEndBox = New TextBox With {.Name = "_rangeEndBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._rangeStepBox = New TextBox With {.Name = "_rangeStepBox", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._rangeMinBox = New TextBox With {.Name = "_rangeMinBox", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._rangeMaxBox = New TextBox With {.Name = "_rangeMaxBox", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._rangeLabel1 = New Label With {.Name = "_rangeLabel1", .Text = "_rangeLabel1", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._rangeLabel2 = New Label With {.Name = "_rangeLabel2", .Text = "_rangeLabel2", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me._rangeLabel3 = New Label With {.Name = "_rangeLabel3", .Text = "_rangeLabel3", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me._rangeLabel4 = New Label With {.Name = "_rangeLabel4", .Text = "_rangeLabel4", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me._rangeLabel5 = New Label With {.Name = "_rangeLabel5", .Text = "_rangeLabel5", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me._sourceGroup = New GroupBox With {.Name = "_sourceGroup", .Text = "_sourceGroup", .Location = New Point(772, 472), .Size = New Size(146, 170)}
        Me._sourceCombo1 = New ComboBox With {.Name = "_sourceCombo1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._sourceCombo2 = New ComboBox With {.Name = "_sourceCombo2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._sourceCombo3 = New ComboBox With {.Name = "_sourceCombo3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._sourceCombo4 = New ComboBox With {.Name = "_sourceCombo4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._sourceCombo5 = New ComboBox With {.Name = "_sourceCombo5", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._browseButton = New Button With {.Name = "_browseButton", .Text = "_browseButton", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._buttonPanel.Controls.AddRange(New Control() {Me._okButton, Me._resetButton, Me._refreshButton, Me._clearButton, Me._sourceLabel1, Me._sourceLabel2, Me._sourceLabel3, Me._sourceLabel4, Me._sourceLabel5})
        Me._advancedGroup.Controls.AddRange(New Control() {Me._advancedOption1, Me._advancedOption2})
        Me._modeGroup.Controls.AddRange(New Control() {Me._modeRadio1, Me._modeRadio2})
        Me._targetGroup.Controls.AddRange(New Control() {Me._targetBox1, Me._targetBox2, Me._targetBox3, Me._targetLabel1, Me._targetLabel2, Me._targetLabel3})
        Me._outputGroup.Controls.AddRange(New Control() {Me._outputLabel, Me._outputBox, Me._outputCaption, Me._outputCombo, Me._formatLabel, Me._formatBox, Me._formatLabel1, Me._formatLabel2, Me._formatCombo1, Me._formatCombo2, Me._notesBox, Me._previewButton, Me._exportButton, Me._typeCombo1, Me._typeCombo2, Me._typeCombo3, Me._testButton, Me._footnoteLabel1, Me._footnoteLabel2, Me._footnoteLabel3, Me._footnoteLabel4})
        Me._columnGroup.Controls.AddRange(New Control() {Me._columnOption1, Me._columnOption2, Me._columnOption3, Me._columnOption4, Me._columnOption5, Me._columnOption6, Me._columnOption7})
        Me._filterGroup.Controls.AddRange(New Control() {Me._filterOption1, Me._filterOption2, Me._filterOption3, Me._filterOption4, Me._filterOption5, Me._filterOption6, Me._filterOption7, Me._filterOption8, Me._filterOption9, Me._filterOption10, Me._filterOption11, Me._filterOption12})
        Me._sortGroup.Controls.AddRange(New Control() {Me._sortOption1, Me._sortOption2, Me._sortOption3, Me._sortOption4})
        Me._displayGroup.Controls.AddRange(New Control() {Me._displayOption1, Me._displayOption2, Me._displayOption3})
        Me._exportGroup.Controls.AddRange(New Control() {Me._exportOption1, Me._exportOption2, Me._exportOption3})
        Me._rangeGroup.Controls.AddRange(New Control() {Me._rangeStartBox, Me._rangeEndBox, Me._rangeStepBox, Me._rangeMinBox, Me._rangeMaxBox, Me._rangeLabel1, Me._rangeLabel2, Me._rangeLabel3, Me._rangeLabel4, Me._rangeLabel5})
        Me._sourceGroup.Controls.AddRange(New Control() {Me._sourceCombo1, Me._sourceCombo2, Me._sourceCombo3, Me._sourceCombo4, Me._sourceCombo5, Me._browseButton})
        Me.Name = "MainForm4"
        Me.Text = "MainForm4"
        Me.ClientSize = New Size(930, 654)
        Me.Controls.AddRange(New Control() {Me._inputTextBox, Me._statusLabel, Me._hintLabel, Me._titleLabel, Me._footerLabel, Me._buttonPanel, Me._advancedGroup, Me._modeGroup, Me._targetGroup, Me._outputGroup, Me._applyButton, Me._cancelButton, Me._enableAllCheck, Me._columnGroup, Me._filterGroup, Me._sortGroup, Me._displayGroup, Me._exportGroup, Me._rangeGroup, Me._sourceGroup})
    End Sub
End Class
