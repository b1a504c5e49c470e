Imports ADODB

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class OptionsForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    Public HelpToolTip As ToolTip
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Assigning a new control to the field
    ''' moves those handlers to it.
    ''' </summary>
    Public WithEvents PrimaryRadio As RadioButton
    Public WithEvents SecondaryRadio As RadioButton
    Public WithEvents ModeGroup As GroupBox
    Public WithEvents AutoStartCheck As CheckBox
    Public WithEvents ServerNameBox As TextBox
    Public WithEvents UserNameBox As TextBox
    Public WithEvents PasswordBox As TextBox
    Public WithEvents DomainBox As TextBox
    Public WithEvents ServerLabel As Label
    Public WithEvents UserLabel As Label
    Public WithEvents PasswordLabel As Label
    Public WithEvents DomainLabel As Label
    Public WithEvents DisplayNameLabel As Label
    Public WithEvents StartTypeLabel As Label
    Public WithEvents StatusLabel As Label
    Friend WithEvents ButtonPanel As Panel
    Friend WithEvents StartButton As Button
    Friend WithEvents StopButton As Button
    Friend WithEvents RefreshButton As Button
    Friend WithEvents PauseCheck As CheckBox
    Friend WithEvents PathGroup As GroupBox
    Friend WithEvents PathLabel As Label
    Friend WithEvents PathCombo As ComboBox
    Friend WithEvents CommandLabel As Label
    Friend WithEvents CommandBox As TextBox
    Friend WithEvents ArgumentsLabel As Label
    Friend WithEvents DependencyLabel As Label
    Friend WithEvents StartupCombo As ComboBox
    Friend WithEvents AccountCombo As ComboBox
    Friend WithEvents BinaryPathBox As TextBox
    Friend WithEvents BrowseButton As Button
    Friend WithEvents ApplyButton As Button
    Friend WithEvents ErrorCombo As ComboBox
    Friend WithEvents TypeCombo As ComboBox
    Friend WithEvents StateCombo As ComboBox
    Friend WithEvents CloseButton As Button
    Friend WithEvents DescriptionLabel As Label
    Friend WithEvents TagLabel As Label
    Friend WithEvents NoteLabel As Label
    Friend WithEvents HintLabel As Label
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents VersionBox As TextBox
    Friend WithEvents TimeoutBox As TextBox
    Friend WithEvents RetryBox As TextBox
    Friend WithEvents PortBox As TextBox
    Friend WithEvents HostBox As TextBox
    Friend WithEvents TokenBox As TextBox
    Friend WithEvents FilterBox As TextBox
    Friend WithEvents TimeoutLabel As Label
    Friend WithEvents RetryLabel As Label
    Friend WithEvents PortLabel As Label
    Friend WithEvents HostLabel As Label
    Friend WithEvents TokenLabel As Label
    Friend WithEvents FilterLabel As Label
    Friend WithEvents SortLabel As Label
    Friend WithEvents LogGroup As GroupBox
    Friend WithEvents LogErrorCheck As CheckBox
    Friend WithEvents LogWarnCheck As CheckBox
    Friend WithEvents LogInfoCheck As CheckBox
    Friend WithEvents LogDebugCheck As CheckBox
    Friend WithEvents LogFileCheck As CheckBox
    Friend WithEvents LogConsoleCheck As CheckBox
    Friend WithEvents LogEventCheck As CheckBox
    Friend WithEvents SecurityGroup As GroupBox
    Friend WithEvents RunAsCheck As CheckBox
    Friend WithEvents ElevateCheck As CheckBox
    Friend WithEvents HideCheck As CheckBox
    Friend WithEvents SilentCheck As CheckBox
    Friend WithEvents ConfirmCheck As CheckBox
    Friend WithEvents RetryOnFailCheck As CheckBox
    Friend WithEvents NotifyCheck As CheckBox
    Friend WithEvents BackupCheck As CheckBox
    Friend WithEvents VerifyCheck As CheckBox
    Friend WithEvents CompressCheck As CheckBox
    Friend WithEvents EncryptCheck As CheckBox
    Friend WithEvents SignCheck As CheckBox
    Friend WithEvents ReportGroup As GroupBox
    Friend WithEvents ReportHeaderCheck As CheckBox
    Friend WithEvents ReportFooterCheck As CheckBox
    Friend WithEvents ReportTotalsCheck As CheckBox
    Friend WithEvents ReportChartCheck As CheckBox
    Friend WithEvents ExportGroup As GroupBox
    Friend WithEvents ExportCsvCheck As CheckBox
    Friend WithEvents ExportXmlCheck As CheckBox
    Friend WithEvents ExportPdfCheck As CheckBox
    Friend WithEvents ScheduleGroup As GroupBox
    Friend WithEvents ScheduleDailyCheck As CheckBox
    Friend WithEvents ScheduleWeeklyCheck As CheckBox
    Friend WithEvents ScheduleMonthlyCheck As CheckBox
    Friend WithEvents ConnectGroup As GroupBox
    Friend WithEvents ConnectHostBox As TextBox
    Friend WithEvents ConnectPortBox As TextBox
    Friend WithEvents ConnectUserBox As TextBox
    Friend WithEvents ConnectPassBox As TextBox
    Friend WithEvents ConnectDbBox As TextBox
    Friend WithEvents ConnectHostLabel As Label
    Friend WithEvents ConnectPortLabel As Label
    Friend WithEvents ConnectUserLabel As Label
    Friend WithEvents ConnectPassLabel As Label
    Friend WithEvents ConnectDbLabel As Label
    Friend WithEvents FilterGroup As GroupBox
    Friend WithEvents FilterTypeCombo As ComboBox
    Friend WithEvents FilterStateCombo As ComboBox
    Friend WithEvents FilterSortCombo As ComboBox
    Friend WithEvents FilterOrderCombo As ComboBox
    Friend WithEvents FilterLimitCombo As ComboBox
    Friend WithEvents OkButton As Button
    Friend WithEvents CancelButton As Button
    Friend WithEvents HelpButton As Button
    Friend WithEvents ResetButton As Button
    Friend WithEvents StatusHintLabel As Label
    Friend WithEvents VersionLabel As Label
    Friend WithEvents CopyrightLabel As Label
    Friend WithEvents LinkLabel As Label
    Friend WithEvents ProgressLabel As Label
    Friend WithEvents MiscGroup As GroupBox
    Friend WithEvents MiscAutoCheck As CheckBox
    Friend WithEvents MiscLockCheck As CheckBox
    Friend WithEvents MiscLabel As Label
    Friend WithEvents MiscBox As TextBox

    ''' <summary>
    ''' These initializers run before the constructor body, so the ADODB objects exist before
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Dim _dbConnection As New ADODB.Connection
    Dim _dbCommand As New ADODB.Command
    Dim _dbRecordset As New ADODB.Recordset

    Dim _isLoaded As Boolean
    Dim _isBusy As Boolean

    Dim _serviceName As String
    Dim _displayName As String
    Dim _binaryPath As String
    Dim _startAccount As String
    Dim _loadOrder As String
    Dim _dependencies As String
    Dim _lastError As String
    Dim _statusText As String
    Dim _configText As String

    Public SelectedServer As String
    Public SelectedService As String
    Public IsConnected As Boolean
    Public Username As String
    Public Password As String
    Public IsElevated As Boolean
    Public DatabaseName As String
    Public TableName As String
    Public ConnectionString As String
    Public QueryText As String
    Public ResultText As String

    ''' <summary>
    ''' Declare without Ansi or Unicode marshals strings as ANSI, which matches the "A" entry
    ''' points. A return value above 32 means the launch succeeded.
    ''' </summary>
    Private Declare Function ShellExecuteA Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hWnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    ''' <summary>
    ''' Every nonzero handle from OpenSCManagerA or OpenServiceA must be released here, or it stays
    ''' open.
    ''' </summary>
    Private Declare Function CloseServiceHandle Lib "advapi32.dll" (ByVal hSCObject As Integer) As Integer
    ''' <summary>
    ''' Fills lpServiceStatus only when the return value is nonzero.
    ''' </summary>
    Private Declare Function QueryServiceStatus Lib "advapi32.dll" (ByVal hService As Integer, ByRef lpServiceStatus As ServiceStatus) As Integer
    ''' <summary>
    ''' Needs a handle from OpenSCManagerA that is still open. Zero means the service was not found
    ''' or access was refused.
    ''' </summary>
    Private Declare Function OpenServiceA Lib "advapi32.dll" Alias "OpenServiceA" (ByVal hSCManager As Integer, ByVal lpServiceName As String, ByVal dwDesiredAccess As Integer) As Integer
    ''' <summary>
    ''' A Nothing machine name targets the local computer. A zero return means the manager could not
    ''' be opened, and no handle was created.
    ''' </summary>
    Private Declare Function OpenSCManagerA Lib "advapi32.dll" Alias "OpenSCManagerA" (ByVal lpMachineName As String, ByVal lpDatabaseName As String, ByVal dwDesiredAccess As Integer) As Integer
    ''' <summary>
    ''' The ByRef Byte takes the first element of a byte buffer, and ccbBufSize must give that
    ''' buffer's full length. If the buffer is too small, the call returns zero and pcbBytesNeeded
    ''' holds the size it needs.
    ''' </summary>
    Private Declare Function QueryServiceConfigA Lib "advapi32.dll" Alias "QueryServiceConfigA" (ByVal hService As Integer, ByRef lpServiceConfig As Byte, ByVal ccbBufSize As Integer, ByRef pcbBytesNeeded As Integer) As Integer
    ''' <summary>
    ''' Copies a null-terminated ANSI string from the address in lpString2 into lpString1. lpString1
    ''' must already hold enough characters for the text plus its terminator.
    ''' </summary>
    Private Declare Function lstrcpyA Lib "kernel32" Alias "lstrcpyA" (ByVal lpString1 As String, ByVal lpString2 As Integer) As Integer

    ''' <summary>
    ''' Until InitializeComponent runs, every control field is Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call. From the finalizer, the managed
        ' components must not be touched.
        If disposing Then
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        ' The base call comes last, so components are released before the window handle goes.
        MyBase.Dispose(disposing)
    End Sub

End Class
