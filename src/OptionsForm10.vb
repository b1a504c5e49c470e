Imports System.Management
Imports Scripting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class OptionsForm10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This container is disposed together with the form in Dispose.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' HelpToolTips is built with _components as its container, so it is disposed when Dispose
    ''' disposes _components, and it is not added to any Controls collection.
    ''' </summary>
    Public HelpToolTips As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Every control field is WithEvents, so a Handles clause on one of them stays wired when
    ''' InitializeComponent assigns the field. _serviceNameBox and _serviceNameLabel are added
    ''' straight to the form rather than to a group.
    ''' </summary>
    Public WithEvents _serviceNameBox As System.Windows.Forms.TextBox
    Public WithEvents _serviceNameLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The three radio buttons share this one group as their parent, so with the default AutoCheck,
    ''' checking one clears the other two. The height of 98 fits the last row, which runs from y=68
    ''' to 90, plus an 8-pixel margin.
    ''' </summary>
    Public WithEvents _serviceGroup As System.Windows.Forms.GroupBox
    Public WithEvents _autoStartRadio As System.Windows.Forms.RadioButton
    Public WithEvents _manualStartRadio As System.Windows.Forms.RadioButton
    Public WithEvents _disabledStartRadio As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Its five children are stacked at 24-pixel steps from y=20 to y=116. The height of 146 fits
    ''' the last row, which ends at 138, plus the margin.
    ''' </summary>
    Public WithEvents _statusGroup As System.Windows.Forms.GroupBox
    Public WithEvents _statusBox As System.Windows.Forms.TextBox
    Public WithEvents _statusLabel As System.Windows.Forms.Label
    Public WithEvents _statusTitleLabel As System.Windows.Forms.Label
    Public WithEvents _pathLabel As System.Windows.Forms.Label
    Public WithEvents _accountLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a Panel with no caption, and it holds the three buttons together with
    ''' _allowInteractCheck, not a group of options.
    ''' </summary>
    Public WithEvents _buttonPanel As System.Windows.Forms.Panel
    Public WithEvents _queryButton As System.Windows.Forms.Button
    Public WithEvents _startButton As System.Windows.Forms.Button
    Public WithEvents _stopButton As System.Windows.Forms.Button
    Public WithEvents _allowInteractCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Six boxes fill the left column at x=8 and the seventh starts the right column at x=144. The
    ''' width of 282 is 8+130+6+130+8, which gives two 130-pixel columns.
    ''' </summary>
    Public WithEvents _interactGroup As System.Windows.Forms.GroupBox
    Public WithEvents _acceptStopCheck As System.Windows.Forms.CheckBox
    Public WithEvents _acceptPauseCheck As System.Windows.Forms.CheckBox
    Public WithEvents _acceptShutdownCheck As System.Windows.Forms.CheckBox
    Public WithEvents _acceptNetBindCheck As System.Windows.Forms.CheckBox
    Public WithEvents _acceptParamChangeCheck As System.Windows.Forms.CheckBox
    Public WithEvents _acceptPowerCheck As System.Windows.Forms.CheckBox
    Public WithEvents _acceptSessionCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The twelve boxes split six per column at x=8 and x=144, and the group uses the same 282 by
    ''' 170 frame as _interactGroup.
    ''' </summary>
    Public WithEvents _controlsGroup As System.Windows.Forms.GroupBox
    Public WithEvents _ctrlStopCheck As System.Windows.Forms.CheckBox
    Public WithEvents _ctrlPauseCheck As System.Windows.Forms.CheckBox
    Public WithEvents _ctrlContinueCheck As System.Windows.Forms.CheckBox
    Public WithEvents _ctrlShutdownCheck As System.Windows.Forms.CheckBox
    Public WithEvents _ctrlParamChangeCheck As System.Windows.Forms.CheckBox
    Public WithEvents _ctrlNetBindCheck As System.Windows.Forms.CheckBox
    Public WithEvents _ctrlHardwareCheck As System.Windows.Forms.CheckBox
    Public WithEvents _ctrlPowerCheck As System.Windows.Forms.CheckBox
    Public WithEvents _ctrlSessionCheck As System.Windows.Forms.CheckBox
    Public WithEvents _ctrlPreshutdownCheck As System.Windows.Forms.CheckBox
    Public WithEvents _ctrlTriggerCheck As System.Windows.Forms.CheckBox
    Public WithEvents _ctrlFileChangeCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These are CheckBoxes rather than RadioButtons, so nothing in this layout stops several of
    ''' them from being checked at once. The same holds in _errorGroup and _tagGroup.
    ''' </summary>
    Public WithEvents _typeGroup As System.Windows.Forms.GroupBox
    Public WithEvents _typeOwnProcCheck As System.Windows.Forms.CheckBox
    Public WithEvents _typeShareProcCheck As System.Windows.Forms.CheckBox
    Public WithEvents _typeInteractiveCheck As System.Windows.Forms.CheckBox
    Public WithEvents _typeFileSystemCheck As System.Windows.Forms.CheckBox
    Public WithEvents _errorGroup As System.Windows.Forms.GroupBox
    Public WithEvents _errorIgnoreCheck As System.Windows.Forms.CheckBox
    Public WithEvents _errorNormalCheck As System.Windows.Forms.CheckBox
    Public WithEvents _errorSevereCheck As System.Windows.Forms.CheckBox
    Public WithEvents _tagGroup As System.Windows.Forms.GroupBox
    Public WithEvents _tagNoneCheck As System.Windows.Forms.CheckBox
    Public WithEvents _tagOneCheck As System.Windows.Forms.CheckBox
    Public WithEvents _tagAllCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The five text boxes fill the left column first, so _binaryPathLabel lands at the bottom of
    ''' that column (8,140) and the other four labels sit in the right column. A label therefore
    ''' does not sit beside the box with the matching name.
    ''' </summary>
    Public WithEvents _binaryGroup As System.Windows.Forms.GroupBox
    Public WithEvents _binaryPathBox As System.Windows.Forms.TextBox
    Public WithEvents _dependenciesBox As System.Windows.Forms.TextBox
    Public WithEvents _accountNameBox As System.Windows.Forms.TextBox
    Public WithEvents _displayNameBox As System.Windows.Forms.TextBox
    Public WithEvents _descriptionBox As System.Windows.Forms.TextBox
    Public WithEvents _binaryPathLabel As System.Windows.Forms.Label
    Public WithEvents _dependenciesLabel As System.Windows.Forms.Label
    Public WithEvents _accountNameLabel As System.Windows.Forms.Label
    Public WithEvents _displayNameLabel As System.Windows.Forms.Label
    Public WithEvents _descriptionLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The children flow in three columns at x=8, 144 and 280. The width of 418 is 8+3×130+2×6+8,
    ''' and the right edge at 468+418=886 stays inside the client width of 914.
    ''' </summary>
    Public WithEvents _startupGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' No items, DropDownStyle or selection is set for any of the five combo boxes here, so each
    ''' one starts empty.
    ''' </summary>
    Public WithEvents _startTypeCombo As System.Windows.Forms.ComboBox
    Public WithEvents _errorControlCombo As System.Windows.Forms.ComboBox
    Public WithEvents _loadGroupCombo As System.Windows.Forms.ComboBox
    Public WithEvents _serviceTypeCombo As System.Windows.Forms.ComboBox
    Public WithEvents _stateCombo As System.Windows.Forms.ComboBox
    Public WithEvents _applyButton As System.Windows.Forms.Button
    Public WithEvents _refreshButton As System.Windows.Forms.Button
    Public WithEvents _closeButton As System.Windows.Forms.Button
    Public WithEvents _browseButton As System.Windows.Forms.Button
    Public WithEvents _typeLabel As System.Windows.Forms.Label
    Public WithEvents _errorLabel As System.Windows.Forms.Label
    Public WithEvents _startLabel As System.Windows.Forms.Label
    Public WithEvents _groupLabel As System.Windows.Forms.Label
    Public WithEvents _tagLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The height of 74 fits two rows (the second ends at 44+22=66) plus the margin.
    ''' </summary>
    Public WithEvents _triggerGroup As System.Windows.Forms.GroupBox
    Public WithEvents _triggerCheck As System.Windows.Forms.CheckBox
    Public WithEvents _triggerStopCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The group spans y=400 to 570, which stays inside the client height of 582.
    ''' </summary>
    Public WithEvents _recoveryGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These are plain TextBoxes with no input restriction set here, so any text can be typed into
    ''' the count and period boxes.
    ''' </summary>
    Public WithEvents _failCountBox As System.Windows.Forms.TextBox
    Public WithEvents _resetPeriodBox As System.Windows.Forms.TextBox
    Public WithEvents _rebootMessageBox As System.Windows.Forms.TextBox
    Public WithEvents _failCountLabel As System.Windows.Forms.Label
    Public WithEvents _resetPeriodLabel As System.Windows.Forms.Label
    Public WithEvents _rebootMessageLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' These ADODB objects are created once for each form instance and are shared by every database
    ''' call the form makes.
    ''' </summary>
    Dim _dbConnection As New ADODB.Connection
    ''' <summary>
    ''' The As New initializers run right after MyBase.New and before InitializeComponent, so these
    ''' objects exist before any control does. Dispose does not reference them.
    ''' </summary>
    Dim _dbCommand As New ADODB.Command
    Dim _dbRecordset As New ADODB.Recordset
    ''' <summary>
    ''' Both flags start as False, and nothing shown here sets them.
    ''' </summary>
    Dim _isRefreshing As Boolean
    Dim _isUpdating As Boolean
    ''' <summary>
    ''' These String fields start as Nothing, not as empty text, until code assigns them.
    ''' </summary>
    Dim _serviceName As String
    Dim _displayName As String
    Dim _binaryPath As String
    Dim _accountName As String
    Dim _description As String
    Dim _dependencies As String

    ''' <summary>
    ''' These declarations use the ANSI entry points, so every String argument is marshalled as ANSI
    ''' text, and a name outside the system code page cannot be passed exactly.
    ''' </summary>
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    ''' <summary>
    ''' Each nonzero handle from OpenServiceManager or OpenService must be closed exactly once.
    ''' </summary>
    Private Declare Function CloseServiceHandle Lib "advapi32.dll" (ByVal hSCObject As Integer) As Integer
    ''' <summary>
    ''' This fills the caller's ServiceStatus structure in place, and it returns 0 if the handle was
    ''' opened without query-status access.
    ''' </summary>
    Private Declare Function QueryServiceStatus Lib "advapi32.dll" (ByVal hService As Integer, ByRef lpServiceStatus As ServiceStatus) As Integer
    ''' <summary>
    ''' This returns 0 on failure. A nonzero handle is valid only while the manager handle it came
    ''' from is still open.
    ''' </summary>
    Private Declare Function OpenService Lib "advapi32.dll" Alias "OpenServiceA" (ByVal hSCManager As Integer, ByVal lpServiceName As String, ByVal dwDesiredAccess As Integer) As Integer
    ''' <summary>
    ''' A Nothing machine name opens the manager on the local computer. A return of 0 means the open
    ''' failed, and that handle must not be passed to OpenService.
    ''' </summary>
    Private Declare Function OpenServiceManager Lib "advapi32.dll" Alias "OpenSCManagerA" (ByVal lpMachineName As String, ByVal lpDatabaseName As String, ByVal dwDesiredAccess As Integer) As Integer
    ''' <summary>
    ''' lpServiceConfig is ByRef Byte, so the caller passes the first element of a byte array, and
    ''' the API writes up to cbBufSize bytes from that address. If the buffer is too small, the call
    ''' returns 0 and pcbBytesNeeded holds the size to allocate before calling again.
    ''' </summary>
    Private Declare Function QueryServiceConfig Lib "advapi32.dll" Alias "QueryServiceConfigA" (ByVal hService As Integer, ByRef lpServiceConfig As Byte, ByVal cbBufSize As Integer, ByRef pcbBytesNeeded As Integer) As Integer
    ''' <summary>
    ''' This copies a null-terminated ANSI string from a raw address, such as a string pointer
    ''' inside the config buffer, into lpString1. The destination String must already be long enough
    ''' for the text and its terminator, because lstrcpyA does not check its length.
    ''' </summary>
    Private Declare Function CopyString Lib "kernel32" Alias "lstrcpyA" (ByVal lpString1 As String, ByVal lpString2 As Integer) As Integer

    ''' <summary>
    ''' The controls exist only after InitializeComponent runs, so any code that touches the
    ''' WithEvents fields must come after this call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        ' In Visual Basic an explicit MyBase.New must come first, and the field initializers for
        ' the ADODB objects run between it and InitializeComponent.
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this method when Just My Code is on.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False when this is reached from the finalizer, and then other managed
        ' objects must not be touched.
        If Disposing Then
            ' _components is Nothing only if InitializeComponent never reached its first line, for
            ' example if construction failed earlier.
            If Not _components Is Nothing Then
                ' Disposing the container releases HelpToolTips. The controls themselves are
                ' released by MyBase.Dispose through the form's Controls tree.
                _components.Dispose()
            End If
        End If
        ' This runs on both the disposing and the finalizer paths, so the base Form always gets to
        ' release its window handle and child controls.
        MyBase.Dispose(Disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.HelpToolTips = New ToolTip(Me._components)
        Me._serviceNameBox = New TextBox With {.Name = "_serviceNameBox", .Location = New Point(12, 12), .Size = New Size(130, 22)}
        Me._serviceNameLabel = New Label With {.Name = "_serviceNameLabel", .Text = "_serviceNameLabel", .Location = New Point(164, 12), .Size = New Size(130, 22)}
        Me._serviceGroup = New GroupBox With {.Name = "_serviceGroup", .Text = "_serviceGroup", .Location = New Point(316, 12), .Size = New Size(146, 98)}
        Me._autoStartRadio = New RadioButton With {.Name = "_autoStartRadio", .Text = "_autoStartRadio", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._manualStartRadio = New RadioButton With {.Name = "_manualStartRadio", .Text = "_manualStartRadio", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._disabledStartRadio = New RadioButton With {.Name = "_disabledStartRadio", .Text = "_disabledStartRadio", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._statusGroup = New GroupBox With {.Name = "_statusGroup", .Text = "_statusGroup", .Location = New Point(468, 12), .Size = New Size(146, 146)}
        Me._statusBox = New TextBox With {.Name = "_statusBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._statusLabel = New Label With {.Name = "_statusLabel", .Text = "_statusLabel", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._statusTitleLabel = New Label With {.Name = "_statusTitleLabel", .Text = "_statusTitleLabel", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._pathLabel = New Label With {.Name = "_pathLabel", .Text = "_pathLabel", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._accountLabel = New Label With {.Name = "_accountLabel", .Text = "_accountLabel", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._buttonPanel = New Panel With {.Name = "_buttonPanel", .Location = New Point(620, 12), .Size = New Size(146, 110)}
        Me._queryButton = New Button With {.Name = "_queryButton", .Text = "_queryButton", .Location = New Point(8, 8), .Size = New Size(130, 22)}
        Me._startButton = New Button With {.Name = "_startButton", .Text = "_startButton", .Location = New Point(8, 32), .Size = New Size(130, 22)}
        Me._stopButton = New Button With {.Name = "_stopButton", .Text = "_stopButton", .Location = New Point(8, 56), .Size = New Size(130, 22)}
        Me._allowInteractCheck = New CheckBox With {.Name = "_allowInteractCheck", .Text = "_allowInteractCheck", .Location = New Point(8, 80), .Size = New Size(130, 22)}
        Me._interactGroup = New GroupBox With {.Name = "_interactGroup", .Text = "_interactGroup", .Location = New Point(12, 40), .Size = New Size(282, 170)}
        Me._acceptStopCheck = New CheckBox With {.Name = "_acceptStopCheck", .Text = "_acceptStopCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._acceptPauseCheck = New CheckBox With {.Name = "_acceptPauseCheck", .Text = "_acceptPauseCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._acceptShutdownCheck = New CheckBox With {.Name = "_acceptShutdownCheck", .Text = "_acceptShutdownCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._acceptNetBindCheck = New CheckBox With {.Name = "_acceptNetBindCheck", .Text = "_acceptNetBindCheck", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._acceptParamChangeCheck = New CheckBox With {.Name = "_acceptParamChangeCheck", .Text = "_acceptParamChangeCheck", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._acceptPowerCheck = New CheckBox With {.Name = "_acceptPowerCheck", .Text = "_acceptPowerCheck", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._acceptSessionCheck = New CheckBox With {.Name = "_acceptSessionCheck", .Text = "_acceptSessionCheck", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me._controlsGroup = New GroupBox With {.Name = "_controlsGroup", .Text = "_controlsGroup", .Location = New Point(620, 128), .Size = New Size(282, 170)}
        Me._ctrlStopCheck = New CheckBox With {.Name = "_ctrlStopCheck", .Text = "_ctrlStopCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._ctrlPauseCheck = New CheckBox With {.Name = "_ctrlPauseCheck", .Text = "_ctrlPauseCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._ctrlContinueCheck = New CheckBox With {.Name = "_ctrlContinueCheck", .Text = "_ctrlContinueCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._ctrlShutdownCheck = New CheckBox With {.Name = "_ctrlShutdownCheck", .Text = "_ctrlShutdownCheck", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._ctrlParamChangeCheck = New CheckBox With {.Name = "_ctrlParamChangeCheck", .Text = "_ctrlParamChangeCheck", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._ctrlNetBindCheck = New CheckBox With {.Name = "_ctrlNetBindCheck", .Text = "_ctrlNetBindCheck", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._ctrlHardwareCheck = New CheckBox With {.Name = "_ctrlHardwareCheck", .Text = "_ctrlHardwareCheck", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me._ctrlPowerCheck = New CheckBox With {.Name = "_ctrlPowerCheck", .Text = "_ctrlPowerCheck", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me._ctrlSessionCheck = New CheckBox With {.Name = "_ctrlSessionCheck", .Text = "_ctrlSessionCheck", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me._ctrlPreshutdownCheck = New CheckBox With {.Name = "_ctrlPreshutdownCheck", .Text = "_ctrlPreshutdownCheck", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me._ctrlTriggerCheck = New CheckBox With {.Name = "_ctrlTriggerCheck", .Text = "_ctrlTriggerCheck", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me._ctrlFileChangeCheck = New CheckBox With {.Name = "_ctrlFileChangeCheck", .Text = "_ctrlFileChangeCheck", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me._typeGroup = New GroupBox With {.Name = "_typeGroup", .Text = "_typeGroup", .Location = New Point(316, 116), .Size = New Size(146, 122)}
        Me._typeOwnProcCheck = New CheckBox With {.Name = "_typeOwnProcCheck", .Text = "_typeOwnProcCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._typeShareProcCheck = New CheckBox With {.Name = "_typeShareProcCheck", .Text = "_typeShareProcCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._typeInteractiveCheck = New CheckBox With {.Name = "_typeInteractiveCheck", .Text = "_typeInteractiveCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._typeFileSystemCheck = New CheckBox With {.Name = "_typeFileSystemCheck", .Text = "_typeFileSystemCheck", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._errorGroup = New GroupBox With {.Name = "_errorGroup", .Text = "_errorGroup", .Location = New Point(468, 164), .Size = New Size(146, 98)}
        Me._errorIgnoreCheck = New CheckBox With {.Name = "_errorIgnoreCheck", .Text = "_errorIgnoreCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._errorNormalCheck = New CheckBox With {.Name = "_errorNormalCheck", .Text = "_errorNormalCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._errorSevereCheck = New CheckBox With {.Name = "_errorSevereCheck", .Text = "_errorSevereCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._tagGroup = New GroupBox With {.Name = "_tagGroup", .Text = "_tagGroup", .Location = New Point(12, 216), .Size = New Size(146, 98)}
        Me._tagNoneCheck = New CheckBox With {.Name = "_tagNoneCheck", .Text = "_tagNoneCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._tagOneCheck = New CheckBox With {.Name = "_tagOneCheck", .Text = "_tagOneCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._tagAllCheck = New CheckBox With {.Name = "_tagAllCheck", .Text = "_tagAllCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._binaryGroup = New GroupBox With {.Name = "_binaryGroup", .Text = "_binaryGroup", .Location = New Point(164, 244), .Size = New Size(282, 170)}
        Me._binaryPathBox = New TextBox With {.Name = "_binaryPathBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._dependenciesBox = New TextBox With {.Name = "_dependenciesBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._accountNameBox = New TextBox With {.Name = "_accountNameBox", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._displayNameBox = New TextBox With {.Name = "_displayNameBox", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._descriptionBox = New TextBox With {.Name = "_descriptionBox", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._binaryPathLabel = New Label With {.Name = "_binaryPathLabel", .Text = "_binaryPathLabel", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._dependenciesLabel = New Label With {.Name = "_dependenciesLabel", .Text = "_dependenciesLabel", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me._accountNameLabel = New Label With {.Name = "_accountNameLabel", .Text = "_accountNameLabel", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me._displayNameLabel = New Label With {.Name = "_displayNameLabel", .Text = "_displayNameLabel", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me._descriptionLabel = New Label With {.Name = "_descriptionLabel", .Text = "_descriptionLabel", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me._startupGroup = New GroupBox With {.Name = "_startupGroup", .Text = "_startupGroup", .Location = New Point(468, 304), .Size = New Size(418, 170)}
        Me._startTypeCombo = New ComboBox With {.Name = "_startTypeCombo", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._errorControlCombo = New ComboBox With {.Name = "_errorControlCombo", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._loadGroupCombo = New ComboBox With {.Name = "_loadGroupCombo", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._serviceTypeCombo = New ComboBox With {.Name = "_serviceTypeCombo", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._stateCombo = New ComboBox With {.Name = "_stateCombo", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._applyButton = New Button With {.Name = "_applyButton", .Text = "_applyButton", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._refreshButton = New Button With {.Name = "_refreshButton", .Text = "_refreshButton", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me._closeButton = New Button With {.Name = "_closeButton", .Text = "_closeButton", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me._browseButton = New Button With {.Name = "_browseButton", .Text = "_browseButton", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me._typeLabel = New Label With {.Name = "_typeLabel", .Text = "_typeLabel", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me._errorLabel = New Label With {.Name = "_errorLabel", .Text = "_errorLabel", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me._startLabel = New Label With {.Name = "_startLabel", .Text = "_startLabel", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me._groupLabel = New Label With {.Name = "_groupLabel", .Text = "_groupLabel", .Location = New Point(280, 20), .Size = New Size(130, 22)}
        Me._tagLabel = New Label With {.Name = "_tagLabel", .Text = "_tagLabel", .Location = New Point(280, 44), .Size = New Size(130, 22)}
        Me._triggerGroup = New GroupBox With {.Name = "_triggerGroup", .Text = "_triggerGroup", .Location = New Point(12, 320), .Size = New Size(146, 74)}
        Me._triggerCheck = New CheckBox With {.Name = "_triggerCheck", .Text = "_triggerCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._triggerStopCheck = New CheckBox With {.Name = "_triggerStopCheck", .Text = "_triggerStopCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._recoveryGroup = New GroupBox With {.Name = "_recoveryGroup", .Text = "_recoveryGroup", .Location = New Point(12, 400), .Size = New Size(146, 170)}
        Me._failCountBox = New TextBox With {.Name = "_failCountBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me._resetPeriodBox = New TextBox With {.Name = "_resetPeriodBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me._rebootMessageBox = New TextBox With {.Name = "_rebootMessageBox", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me._failCountLabel = New Label With {.Name = "_failCountLabel", .Text = "_failCountLabel", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me._resetPeriodLabel = New Label With {.Name = "_resetPeriodLabel", .Text = "_resetPeriodLabel", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me._rebootMessageLabel = New Label With {.Name = "_rebootMessageLabel", .Text = "_rebootMessageLabel", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me._serviceGroup.Controls.AddRange(New Control() {Me._autoStartRadio, Me._manualStartRadio, Me._disabledStartRadio})
        Me._statusGroup.Controls.AddRange(New Control() {Me._statusBox, Me._statusLabel, Me._statusTitleLabel, Me._pathLabel, Me._accountLabel})
        Me._buttonPanel.Controls.AddRange(New Control() {Me._queryButton, Me._startButton, Me._stopButton, Me._allowInteractCheck})
        Me._interactGroup.Controls.AddRange(New Control() {Me._acceptStopCheck, Me._acceptPauseCheck, Me._acceptShutdownCheck, Me._acceptNetBindCheck, Me._acceptParamChangeCheck, Me._acceptPowerCheck, Me._acceptSessionCheck})
        Me._controlsGroup.Controls.AddRange(New Control() {Me._ctrlStopCheck, Me._ctrlPauseCheck, Me._ctrlContinueCheck, Me._ctrlShutdownCheck, Me._ctrlParamChangeCheck, Me._ctrlNetBindCheck, Me._ctrlHardwareCheck, Me._ctrlPowerCheck, Me._ctrlSessionCheck, Me._ctrlPreshutdownCheck, Me._ctrlTriggerCheck, Me._ctrlFileChangeCheck})
        Me._typeGroup.Controls.AddRange(New Control() {Me._typeOwnProcCheck, Me._typeShareProcCheck, Me._typeInteractiveCheck, Me._typeFileSystemCheck})
        Me._errorGroup.Controls.AddRange(New Control() {Me._errorIgnoreCheck, Me._errorNormalCheck, Me._errorSevereCheck})
        Me._tagGroup.Controls.AddRange(New Control() {Me._tagNoneCheck, Me._tagOneCheck, Me._tagAllCheck})
        Me._binaryGroup.Controls.AddRange(New Control() {Me._binaryPathBox, Me._dependenciesBox, Me._accountNameBox, Me._displayNameBox, Me._descriptionBox, Me._binaryPathLabel, Me._dependenciesLabel, Me._accountNameLabel, Me._displayNameLabel, Me._descriptionLabel})
        Me._startupGroup.Controls.AddRange(New Control() {Me._startTypeCombo, Me._errorControlCombo, Me._loadGroupCombo, Me._serviceTypeCombo, Me._stateCombo, Me._applyButton, Me._refreshButton, Me._closeButton, Me._browseButton, Me._typeLabel, Me._errorLabel, Me._startLabel, Me._groupLabel, Me._tagLabel})
        Me._triggerGroup.Controls.AddRange(New Control() {Me._triggerCheck, Me._triggerStopCheck})
        Me._recoveryGroup.Controls.AddRange(New Control() {Me._failCountBox, Me._resetPeriodBox, Me._rebootMessageBox, Me._failCountLabel, Me._resetPeriodLabel, Me._rebootMessageLabel})
        Me.Name = "OptionsForm10"
        Me.Text = "OptionsForm10"
        Me.ClientSize = New Size(914, 582)
        Me.Controls.AddRange(New Control() {Me._serviceNameBox, Me._serviceNameLabel, Me._serviceGroup, Me._statusGroup, Me._buttonPanel, Me._interactGroup, Me._controlsGroup, Me._typeGroup, Me._errorGroup, Me._tagGroup, Me._binaryGroup, Me._startupGroup, Me._triggerGroup, Me._recoveryGroup})
    End Sub
End Class
