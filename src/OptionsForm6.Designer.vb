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
End Class
