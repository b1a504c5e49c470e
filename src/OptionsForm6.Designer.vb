<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class OptionsForm6
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not _components Is Nothing Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer
    Public HelpToolTip As System.Windows.Forms.ToolTip
    Public WithEvents OptionA As System.Windows.Forms.RadioButton
    Public WithEvents OptionB As System.Windows.Forms.RadioButton
    Public WithEvents OptionGroup As System.Windows.Forms.GroupBox
    Public WithEvents HostTextBox As System.Windows.Forms.TextBox
    Public WithEvents PortTextBox As System.Windows.Forms.TextBox
    Public WithEvents UserTextBox As System.Windows.Forms.TextBox
    Public WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Public WithEvents HostLabel As System.Windows.Forms.Label
    Public WithEvents PortLabel As System.Windows.Forms.Label
    Public WithEvents UserLabel As System.Windows.Forms.Label
    Public WithEvents PasswordLabel As System.Windows.Forms.Label
    Public WithEvents DatabaseLabel As System.Windows.Forms.Label
    Public WithEvents TimeoutLabel As System.Windows.Forms.Label
    Public WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents ConnectButton As System.Windows.Forms.Button
    Friend WithEvents ExecuteButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents AutoStartCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ServiceGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ServiceNameBox As System.Windows.Forms.TextBox
    Friend WithEvents DisplayNameBox As System.Windows.Forms.TextBox
    Friend WithEvents BinaryPathBox As System.Windows.Forms.TextBox
    Friend WithEvents ArgumentsBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountBox As System.Windows.Forms.TextBox
    Friend WithEvents DependenciesBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionBox As System.Windows.Forms.TextBox
    Friend WithEvents ServiceNameLabel As System.Windows.Forms.Label
    Friend WithEvents DisplayNameLabel As System.Windows.Forms.Label
    Friend WithEvents BinaryPathLabel As System.Windows.Forms.Label
    Friend WithEvents ArgumentsLabel As System.Windows.Forms.Label
    Friend WithEvents AccountLabel As System.Windows.Forms.Label
    Friend WithEvents DependenciesLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents StatusGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StoppedCheck As System.Windows.Forms.CheckBox
    Friend WithEvents StartPendingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents StopPendingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents RunningCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ContinuePendingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PausePendingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PausedCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ControlsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AcceptStopCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AcceptPauseContinueCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AcceptShutdownCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AcceptParamChangeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AcceptNetBindChangeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AcceptHardwareProfileChangeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AcceptPowerEventCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AcceptSessionChangeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AcceptPreShutdownCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AcceptTimeChangeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AcceptTriggerEventCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AcceptUserModeRebootCheck As System.Windows.Forms.CheckBox
    Friend WithEvents TypeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents KernelDriverCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FileSystemDriverCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Win32OwnProcessCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Win32ShareProcessCheck As System.Windows.Forms.CheckBox
    Friend WithEvents StartGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DemandStartCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DisabledCheck As System.Windows.Forms.CheckBox
    Friend WithEvents BootStartCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorGroup As System.Windows.Forms.GroupBox
    Friend WithEvents IgnoreErrorCheck As System.Windows.Forms.CheckBox
    Friend WithEvents NormalErrorCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SevereErrorCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ConfigGroup As System.Windows.Forms.GroupBox
    Friend WithEvents QueryNameBox As System.Windows.Forms.TextBox
    Friend WithEvents QueryTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents QueryStateBox As System.Windows.Forms.TextBox
    Friend WithEvents QueryControlsBox As System.Windows.Forms.TextBox
    Friend WithEvents QueryErrorBox As System.Windows.Forms.TextBox
    Friend WithEvents QueryNameLabel As System.Windows.Forms.Label
    Friend WithEvents QueryTypeLabel As System.Windows.Forms.Label
    Friend WithEvents QueryStateLabel As System.Windows.Forms.Label
    Friend WithEvents QueryControlsLabel As System.Windows.Forms.Label
    Friend WithEvents QueryErrorLabel As System.Windows.Forms.Label
    Friend WithEvents ComboGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ServiceSelectCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ServiceTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents StartTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ErrorControlCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ComputerCombo As System.Windows.Forms.ComboBox
    Friend WithEvents OpenButton As System.Windows.Forms.Button
    Friend WithEvents QueryButton As System.Windows.Forms.Button
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents ServiceLabel As System.Windows.Forms.Label
    Friend WithEvents ComputerLabel As System.Windows.Forms.Label
    Friend WithEvents ManagerLabel As System.Windows.Forms.Label
    Friend WithEvents ServiceSelectLabel As System.Windows.Forms.Label
    Friend WithEvents ComboCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents VerboseCheck As System.Windows.Forms.CheckBox
    Friend WithEvents LogCheck As System.Windows.Forms.CheckBox
#End Region

    Private DbConnection As New ADODB.Connection
    Private DbCommand As New ADODB.Command
    Private DbRecordset As New ADODB.Recordset
    Private _isConnected As Boolean
    Private _isLoaded As Boolean
    Private _serverHost As String
    Private _serverPort As String
    Private _userName As String
    Private _userPassword As String
    Private _databaseName As String
    Private _timeoutText As String
    Private _lastError As String
    Private _currentSql As String
    Private _lastStatus As String
    Public _serviceName As String
    Public _displayName As String
    Public _autoStart As Boolean
    Public _binaryPath As String
    Public _accountName As String
    Public _isEnabled As Boolean
    Public _dependencies As String
    Public _description As String
    Public _loadOrder As String
    Public _logFilePath As String
    Public _statusText As String

    Private Declare Function ShellExecuteA Lib "shell32.dll" (ByVal hwnd As Integer, ByRef lpOperation As String, ByRef lpFile As String, ByRef lpParameters As String, ByRef lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    Private Declare Function CloseServiceHandle Lib "advapi32.dll" (ByVal hSCObject As Integer) As Integer
    Private Declare Function QueryServiceStatus Lib "advapi32.dll" (ByVal hService As Integer, ByRef lpServiceStatus As ServiceStatus) As Integer
    Private Declare Function OpenServiceA Lib "advapi32.dll" (ByVal hSCManager As Integer, ByRef lpServiceName As String, ByVal dwDesiredAccess As Integer) As Integer
    Private Declare Function OpenSCManagerA Lib "advapi32.dll" (ByRef lpMachineName As String, ByRef lpDatabaseName As String, ByVal dwDesiredAccess As Integer) As Integer
    Private Declare Function QueryServiceConfigA Lib "advapi32.dll" (ByVal hService As Integer, ByRef lpServiceConfig As Byte, ByVal cbBufSize As Integer, ByRef pcbBytesNeeded As Integer) As Integer
    Private Declare Function lstrcpyA Lib "kernel32" (ByRef lpString1 As String, ByVal lpString2 As Integer) As Integer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.HelpToolTip = New ToolTip(Me._components)
        Me.OptionA = New RadioButton With {.Name = "OptionA", .Text = "OptionA", .Location = New Point(12, 12), .Size = New Size(130, 22)}
        Me.OptionB = New RadioButton With {.Name = "OptionB", .Text = "OptionB", .Location = New Point(164, 12), .Size = New Size(130, 22)}
        Me.OptionGroup = New GroupBox With {.Name = "OptionGroup", .Text = "OptionGroup", .Location = New Point(316, 12), .Size = New Size(282, 170)}
        Me.HostTextBox = New TextBox With {.Name = "HostTextBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.PortTextBox = New TextBox With {.Name = "PortTextBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.UserTextBox = New TextBox With {.Name = "UserTextBox", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.PasswordTextBox = New TextBox With {.Name = "PasswordTextBox", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.HostLabel = New Label With {.Name = "HostLabel", .Text = "HostLabel", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.PortLabel = New Label With {.Name = "PortLabel", .Text = "PortLabel", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.UserLabel = New Label With {.Name = "UserLabel", .Text = "UserLabel", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.PasswordLabel = New Label With {.Name = "PasswordLabel", .Text = "PasswordLabel", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.DatabaseLabel = New Label With {.Name = "DatabaseLabel", .Text = "DatabaseLabel", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.TimeoutLabel = New Label With {.Name = "TimeoutLabel", .Text = "TimeoutLabel", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.StatusLabel = New Label With {.Name = "StatusLabel", .Text = "StatusLabel", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.ButtonPanel = New Panel With {.Name = "ButtonPanel", .Location = New Point(620, 12), .Size = New Size(146, 110)}
        Me.ConnectButton = New Button With {.Name = "ConnectButton", .Text = "ConnectButton", .Location = New Point(8, 8), .Size = New Size(130, 22)}
        Me.ExecuteButton = New Button With {.Name = "ExecuteButton", .Text = "ExecuteButton", .Location = New Point(8, 32), .Size = New Size(130, 22)}
        Me.CloseButton = New Button With {.Name = "CloseButton", .Text = "CloseButton", .Location = New Point(8, 56), .Size = New Size(130, 22)}
        Me.AutoStartCheck = New CheckBox With {.Name = "AutoStartCheck", .Text = "AutoStartCheck", .Location = New Point(8, 80), .Size = New Size(130, 22)}
        Me.ServiceGroup = New GroupBox With {.Name = "ServiceGroup", .Text = "ServiceGroup", .Location = New Point(12, 188), .Size = New Size(418, 170)}
        Me.ServiceNameBox = New TextBox With {.Name = "ServiceNameBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.DisplayNameBox = New TextBox With {.Name = "DisplayNameBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.BinaryPathBox = New TextBox With {.Name = "BinaryPathBox", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ArgumentsBox = New TextBox With {.Name = "ArgumentsBox", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.AccountBox = New TextBox With {.Name = "AccountBox", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.DependenciesBox = New TextBox With {.Name = "DependenciesBox", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.DescriptionBox = New TextBox With {.Name = "DescriptionBox", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.ServiceNameLabel = New Label With {.Name = "ServiceNameLabel", .Text = "ServiceNameLabel", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.DisplayNameLabel = New Label With {.Name = "DisplayNameLabel", .Text = "DisplayNameLabel", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.BinaryPathLabel = New Label With {.Name = "BinaryPathLabel", .Text = "BinaryPathLabel", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.ArgumentsLabel = New Label With {.Name = "ArgumentsLabel", .Text = "ArgumentsLabel", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.AccountLabel = New Label With {.Name = "AccountLabel", .Text = "AccountLabel", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.DependenciesLabel = New Label With {.Name = "DependenciesLabel", .Text = "DependenciesLabel", .Location = New Point(280, 20), .Size = New Size(130, 22)}
        Me.DescriptionLabel = New Label With {.Name = "DescriptionLabel", .Text = "DescriptionLabel", .Location = New Point(280, 44), .Size = New Size(130, 22)}
        Me.StatusGroup = New GroupBox With {.Name = "StatusGroup", .Text = "StatusGroup", .Location = New Point(620, 128), .Size = New Size(282, 170)}
        Me.StoppedCheck = New CheckBox With {.Name = "StoppedCheck", .Text = "StoppedCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.StartPendingCheck = New CheckBox With {.Name = "StartPendingCheck", .Text = "StartPendingCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.StopPendingCheck = New CheckBox With {.Name = "StopPendingCheck", .Text = "StopPendingCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.RunningCheck = New CheckBox With {.Name = "RunningCheck", .Text = "RunningCheck", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.ContinuePendingCheck = New CheckBox With {.Name = "ContinuePendingCheck", .Text = "ContinuePendingCheck", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.PausePendingCheck = New CheckBox With {.Name = "PausePendingCheck", .Text = "PausePendingCheck", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.PausedCheck = New CheckBox With {.Name = "PausedCheck", .Text = "PausedCheck", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.ControlsGroup = New GroupBox With {.Name = "ControlsGroup", .Text = "ControlsGroup", .Location = New Point(468, 304), .Size = New Size(282, 170)}
        Me.AcceptStopCheck = New CheckBox With {.Name = "AcceptStopCheck", .Text = "AcceptStopCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.AcceptPauseContinueCheck = New CheckBox With {.Name = "AcceptPauseContinueCheck", .Text = "AcceptPauseContinueCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.AcceptShutdownCheck = New CheckBox With {.Name = "AcceptShutdownCheck", .Text = "AcceptShutdownCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.AcceptParamChangeCheck = New CheckBox With {.Name = "AcceptParamChangeCheck", .Text = "AcceptParamChangeCheck", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.AcceptNetBindChangeCheck = New CheckBox With {.Name = "AcceptNetBindChangeCheck", .Text = "AcceptNetBindChangeCheck", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.AcceptHardwareProfileChangeCheck = New CheckBox With {.Name = "AcceptHardwareProfileChangeCheck", .Text = "AcceptHardwareProfileChangeCheck", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.AcceptPowerEventCheck = New CheckBox With {.Name = "AcceptPowerEventCheck", .Text = "AcceptPowerEventCheck", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.AcceptSessionChangeCheck = New CheckBox With {.Name = "AcceptSessionChangeCheck", .Text = "AcceptSessionChangeCheck", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.AcceptPreShutdownCheck = New CheckBox With {.Name = "AcceptPreShutdownCheck", .Text = "AcceptPreShutdownCheck", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.AcceptTimeChangeCheck = New CheckBox With {.Name = "AcceptTimeChangeCheck", .Text = "AcceptTimeChangeCheck", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.AcceptTriggerEventCheck = New CheckBox With {.Name = "AcceptTriggerEventCheck", .Text = "AcceptTriggerEventCheck", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.AcceptUserModeRebootCheck = New CheckBox With {.Name = "AcceptUserModeRebootCheck", .Text = "AcceptUserModeRebootCheck", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.TypeGroup = New GroupBox With {.Name = "TypeGroup", .Text = "TypeGroup", .Location = New Point(772, 304), .Size = New Size(146, 122)}
        Me.KernelDriverCheck = New CheckBox With {.Name = "KernelDriverCheck", .Text = "KernelDriverCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.FileSystemDriverCheck = New CheckBox With {.Name = "FileSystemDriverCheck", .Text = "FileSystemDriverCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.Win32OwnProcessCheck = New CheckBox With {.Name = "Win32OwnProcessCheck", .Text = "Win32OwnProcessCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.Win32ShareProcessCheck = New CheckBox With {.Name = "Win32ShareProcessCheck", .Text = "Win32ShareProcessCheck", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.StartGroup = New GroupBox With {.Name = "StartGroup", .Text = "StartGroup", .Location = New Point(12, 364), .Size = New Size(146, 98)}
        Me.DemandStartCheck = New CheckBox With {.Name = "DemandStartCheck", .Text = "DemandStartCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.DisabledCheck = New CheckBox With {.Name = "DisabledCheck", .Text = "DisabledCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.BootStartCheck = New CheckBox With {.Name = "BootStartCheck", .Text = "BootStartCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ErrorGroup = New GroupBox With {.Name = "ErrorGroup", .Text = "ErrorGroup", .Location = New Point(164, 364), .Size = New Size(146, 98)}
        Me.IgnoreErrorCheck = New CheckBox With {.Name = "IgnoreErrorCheck", .Text = "IgnoreErrorCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.NormalErrorCheck = New CheckBox With {.Name = "NormalErrorCheck", .Text = "NormalErrorCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.SevereErrorCheck = New CheckBox With {.Name = "SevereErrorCheck", .Text = "SevereErrorCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ConfigGroup = New GroupBox With {.Name = "ConfigGroup", .Text = "ConfigGroup", .Location = New Point(12, 468), .Size = New Size(282, 170)}
        Me.QueryNameBox = New TextBox With {.Name = "QueryNameBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.QueryTypeBox = New TextBox With {.Name = "QueryTypeBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.QueryStateBox = New TextBox With {.Name = "QueryStateBox", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.QueryControlsBox = New TextBox With {.Name = "QueryControlsBox", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.QueryErrorBox = New TextBox With {.Name = "QueryErrorBox", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.QueryNameLabel = New Label With {.Name = "QueryNameLabel", .Text = "QueryNameLabel", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.QueryTypeLabel = New Label With {.Name = "QueryTypeLabel", .Text = "QueryTypeLabel", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.QueryStateLabel = New Label With {.Name = "QueryStateLabel", .Text = "QueryStateLabel", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.QueryControlsLabel = New Label With {.Name = "QueryControlsLabel", .Text = "QueryControlsLabel", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.QueryErrorLabel = New Label With {.Name = "QueryErrorLabel", .Text = "QueryErrorLabel", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.ComboGroup = New GroupBox With {.Name = "ComboGroup", .Text = "ComboGroup", .Location = New Point(316, 480), .Size = New Size(418, 170)}
        Me.ServiceSelectCombo = New ComboBox With {.Name = "ServiceSelectCombo", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.ServiceTypeCombo = New ComboBox With {.Name = "ServiceTypeCombo", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.StartTypeCombo = New ComboBox With {.Name = "StartTypeCombo", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ErrorControlCombo = New ComboBox With {.Name = "ErrorControlCombo", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.ComputerCombo = New ComboBox With {.Name = "ComputerCombo", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.OpenButton = New Button With {.Name = "OpenButton", .Text = "OpenButton", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.QueryButton = New Button With {.Name = "QueryButton", .Text = "QueryButton", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.StopButton = New Button With {.Name = "StopButton", .Text = "StopButton", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.RefreshButton = New Button With {.Name = "RefreshButton", .Text = "RefreshButton", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.ServiceLabel = New Label With {.Name = "ServiceLabel", .Text = "ServiceLabel", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.ComputerLabel = New Label With {.Name = "ComputerLabel", .Text = "ComputerLabel", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.ManagerLabel = New Label With {.Name = "ManagerLabel", .Text = "ManagerLabel", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.ServiceSelectLabel = New Label With {.Name = "ServiceSelectLabel", .Text = "ServiceSelectLabel", .Location = New Point(280, 20), .Size = New Size(130, 22)}
        Me.ComboCaptionLabel = New Label With {.Name = "ComboCaptionLabel", .Text = "ComboCaptionLabel", .Location = New Point(280, 44), .Size = New Size(130, 22)}
        Me.OptionsGroup = New GroupBox With {.Name = "OptionsGroup", .Text = "OptionsGroup", .Location = New Point(772, 432), .Size = New Size(146, 74)}
        Me.VerboseCheck = New CheckBox With {.Name = "VerboseCheck", .Text = "VerboseCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.LogCheck = New CheckBox With {.Name = "LogCheck", .Text = "LogCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.OptionGroup.Controls.AddRange(New Control() {Me.HostTextBox, Me.PortTextBox, Me.UserTextBox, Me.PasswordTextBox, Me.HostLabel, Me.PortLabel, Me.UserLabel, Me.PasswordLabel, Me.DatabaseLabel, Me.TimeoutLabel, Me.StatusLabel})
        Me.ButtonPanel.Controls.AddRange(New Control() {Me.ConnectButton, Me.ExecuteButton, Me.CloseButton, Me.AutoStartCheck})
        Me.ServiceGroup.Controls.AddRange(New Control() {Me.ServiceNameBox, Me.DisplayNameBox, Me.BinaryPathBox, Me.ArgumentsBox, Me.AccountBox, Me.DependenciesBox, Me.DescriptionBox, Me.ServiceNameLabel, Me.DisplayNameLabel, Me.BinaryPathLabel, Me.ArgumentsLabel, Me.AccountLabel, Me.DependenciesLabel, Me.DescriptionLabel})
        Me.StatusGroup.Controls.AddRange(New Control() {Me.StoppedCheck, Me.StartPendingCheck, Me.StopPendingCheck, Me.RunningCheck, Me.ContinuePendingCheck, Me.PausePendingCheck, Me.PausedCheck})
        Me.ControlsGroup.Controls.AddRange(New Control() {Me.AcceptStopCheck, Me.AcceptPauseContinueCheck, Me.AcceptShutdownCheck, Me.AcceptParamChangeCheck, Me.AcceptNetBindChangeCheck, Me.AcceptHardwareProfileChangeCheck, Me.AcceptPowerEventCheck, Me.AcceptSessionChangeCheck, Me.AcceptPreShutdownCheck, Me.AcceptTimeChangeCheck, Me.AcceptTriggerEventCheck, Me.AcceptUserModeRebootCheck})
        Me.TypeGroup.Controls.AddRange(New Control() {Me.KernelDriverCheck, Me.FileSystemDriverCheck, Me.Win32OwnProcessCheck, Me.Win32ShareProcessCheck})
        Me.StartGroup.Controls.AddRange(New Control() {Me.DemandStartCheck, Me.DisabledCheck, Me.BootStartCheck})
        Me.ErrorGroup.Controls.AddRange(New Control() {Me.IgnoreErrorCheck, Me.NormalErrorCheck, Me.SevereErrorCheck})
        Me.ConfigGroup.Controls.AddRange(New Control() {Me.QueryNameBox, Me.QueryTypeBox, Me.QueryStateBox, Me.QueryControlsBox, Me.QueryErrorBox, Me.QueryNameLabel, Me.QueryTypeLabel, Me.QueryStateLabel, Me.QueryControlsLabel, Me.QueryErrorLabel})
        Me.ComboGroup.Controls.AddRange(New Control() {Me.ServiceSelectCombo, Me.ServiceTypeCombo, Me.StartTypeCombo, Me.ErrorControlCombo, Me.ComputerCombo, Me.OpenButton, Me.QueryButton, Me.StopButton, Me.RefreshButton, Me.ServiceLabel, Me.ComputerLabel, Me.ManagerLabel, Me.ServiceSelectLabel, Me.ComboCaptionLabel})
        Me.OptionsGroup.Controls.AddRange(New Control() {Me.VerboseCheck, Me.LogCheck})
        Me.Name = "OptionsForm6"
        Me.Text = "OptionsForm6"
        Me.ClientSize = New Size(930, 662)
        Me.Controls.AddRange(New Control() {Me.OptionA, Me.OptionB, Me.OptionGroup, Me.ButtonPanel, Me.ServiceGroup, Me.StatusGroup, Me.ControlsGroup, Me.TypeGroup, Me.StartGroup, Me.ErrorGroup, Me.ConfigGroup, Me.ComboGroup, Me.OptionsGroup})
    End Sub
End Class
