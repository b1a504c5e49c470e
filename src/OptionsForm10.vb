Imports System.Management
Imports Scripting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class OptionsForm10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This container is disposed together with the form in Dispose.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    Public HelpToolTips As System.Windows.Forms.ToolTip
    Public WithEvents _serviceNameBox As System.Windows.Forms.TextBox
    Public WithEvents _serviceNameLabel As System.Windows.Forms.Label
    Public WithEvents _serviceGroup As System.Windows.Forms.GroupBox
    Public WithEvents _autoStartRadio As System.Windows.Forms.RadioButton
    Public WithEvents _manualStartRadio As System.Windows.Forms.RadioButton
    Public WithEvents _disabledStartRadio As System.Windows.Forms.RadioButton
    Public WithEvents _statusGroup As System.Windows.Forms.GroupBox
    Public WithEvents _statusBox As System.Windows.Forms.TextBox
    Public WithEvents _statusLabel As System.Windows.Forms.Label
    Public WithEvents _statusTitleLabel As System.Windows.Forms.Label
    Public WithEvents _pathLabel As System.Windows.Forms.Label
    Public WithEvents _accountLabel As System.Windows.Forms.Label
    Public WithEvents _buttonPanel As System.Windows.Forms.Panel
    Public WithEvents _queryButton As System.Windows.Forms.Button
    Public WithEvents _startButton As System.Windows.Forms.Button
    Public WithEvents _stopButton As System.Windows.Forms.Button
    Public WithEvents _allowInteractCheck As System.Windows.Forms.CheckBox
    Public WithEvents _interactGroup As System.Windows.Forms.GroupBox
    Public WithEvents _acceptStopCheck As System.Windows.Forms.CheckBox
    Public WithEvents _acceptPauseCheck As System.Windows.Forms.CheckBox
    Public WithEvents _acceptShutdownCheck As System.Windows.Forms.CheckBox
    Public WithEvents _acceptNetBindCheck As System.Windows.Forms.CheckBox
    Public WithEvents _acceptParamChangeCheck As System.Windows.Forms.CheckBox
    Public WithEvents _acceptPowerCheck As System.Windows.Forms.CheckBox
    Public WithEvents _acceptSessionCheck As System.Windows.Forms.CheckBox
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
    Public WithEvents _startupGroup As System.Windows.Forms.GroupBox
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
    Public WithEvents _triggerGroup As System.Windows.Forms.GroupBox
    Public WithEvents _triggerCheck As System.Windows.Forms.CheckBox
    Public WithEvents _triggerStopCheck As System.Windows.Forms.CheckBox
    Public WithEvents _recoveryGroup As System.Windows.Forms.GroupBox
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
    Dim _dbCommand As New ADODB.Command
    Dim _dbRecordset As New ADODB.Recordset
    Dim _isRefreshing As Boolean
    Dim _isUpdating As Boolean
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
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False when this is reached from the finalizer, and then other managed
        ' objects must not be touched.
        If Disposing Then
            If Not _components Is Nothing Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

End Class
