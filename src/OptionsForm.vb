Imports ADODB

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class OptionsForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' HelpToolTip is built in InitializeComponent with _components as its container, so it is
    ''' disposed when Dispose disposes that container rather than through the form's Controls.
    ''' </summary>
    Public HelpToolTip As ToolTip
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Assigning a new control to the field
    ''' moves those handlers to it.
    ''' </summary>
    Public WithEvents PrimaryRadio As RadioButton
    ''' <summary>
    ''' PrimaryRadio and SecondaryRadio are both added straight to the form's Controls, so they
    ''' share one parent and checking one unchecks the other under the RadioButton default AutoCheck
    ''' behaviour.
    ''' </summary>
    Public WithEvents SecondaryRadio As RadioButton
    ''' <summary>
    ''' ModeGroup holds the twelve controls from AutoStartCheck to StatusLabel, and their Locations
    ''' are measured from the group's corner, not the form's.
    ''' </summary>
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
    ''' <summary>
    ''' The class is Friend, so these Public fields are reachable only inside the assembly, exactly
    ''' like the Friend fields that follow.
    ''' </summary>
    Public WithEvents StatusLabel As Label
    ''' <summary>
    ''' ButtonPanel sits at (620, 12) and holds StartButton, StopButton, RefreshButton and
    ''' PauseCheck at rows y = 8, 32, 56 and 80, each 24 pixels apart.
    ''' </summary>
    Friend WithEvents ButtonPanel As Panel
    Friend WithEvents StartButton As Button
    Friend WithEvents StopButton As Button
    Friend WithEvents RefreshButton As Button
    Friend WithEvents PauseCheck As CheckBox
    ''' <summary>
    ''' PathGroup lays out its nineteen controls in columns at x = 8 + 136·k, six rows each, so
    ''' HintLabel lands alone at x = 416; the width 554 is 416 + 130 + 8.
    ''' </summary>
    Friend WithEvents PathGroup As GroupBox
    Friend WithEvents PathLabel As Label
    ''' <summary>
    ''' The combo boxes here get no Items in InitializeComponent, so their lists start empty until
    ''' other code fills them.
    ''' </summary>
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
    ''' <summary>
    ''' OptionsGroup uses three columns, so its width is 10 + 136 × 3 = 418, the same rule that
    ''' gives 146, 282 and 554 for one, two and four columns.
    ''' </summary>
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
    ''' <summary>
    ''' LogGroup at x = 620 with width 282 ends at 902, inside the 930-pixel client width set at the
    ''' end of InitializeComponent.
    ''' </summary>
    Friend WithEvents LogGroup As GroupBox
    Friend WithEvents LogErrorCheck As CheckBox
    Friend WithEvents LogWarnCheck As CheckBox
    Friend WithEvents LogInfoCheck As CheckBox
    Friend WithEvents LogDebugCheck As CheckBox
    Friend WithEvents LogFileCheck As CheckBox
    Friend WithEvents LogConsoleCheck As CheckBox
    Friend WithEvents LogEventCheck As CheckBox
    ''' <summary>
    ''' SecurityGroup fills two full columns of six checkboxes, rows y = 20 to 140, which is why its
    ''' height is 140 + 22 + 8 = 170.
    ''' </summary>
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
    ''' <summary>
    ''' ReportGroup is 122 high for four rows: the last row at y = 92, plus 22 for the control and 8
    ''' for the margin.
    ''' </summary>
    Friend WithEvents ReportGroup As GroupBox
    Friend WithEvents ReportHeaderCheck As CheckBox
    Friend WithEvents ReportFooterCheck As CheckBox
    Friend WithEvents ReportTotalsCheck As CheckBox
    Friend WithEvents ReportChartCheck As CheckBox
    ''' <summary>
    ''' ExportGroup and ScheduleGroup hold three rows, so their height is 68 + 22 + 8 = 98.
    ''' </summary>
    Friend WithEvents ExportGroup As GroupBox
    Friend WithEvents ExportCsvCheck As CheckBox
    Friend WithEvents ExportXmlCheck As CheckBox
    Friend WithEvents ExportPdfCheck As CheckBox
    Friend WithEvents ScheduleGroup As GroupBox
    Friend WithEvents ScheduleDailyCheck As CheckBox
    Friend WithEvents ScheduleWeeklyCheck As CheckBox
    Friend WithEvents ScheduleMonthlyCheck As CheckBox
    ''' <summary>
    ''' ConnectGroup spans y = 540 to 710, which overlaps the vertical range of FilterGroup at y =
    ''' 584, but the two do not collide because FilterGroup starts at x = 316, past ConnectGroup's
    ''' right edge at 294.
    ''' </summary>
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
    ''' <summary>
    ''' FilterGroup carries the OK, Cancel, Help and Reset buttons along with the filter combos, so
    ''' moving or hiding this group moves those buttons too.
    ''' </summary>
    Friend WithEvents FilterGroup As GroupBox
    Friend WithEvents FilterTypeCombo As ComboBox
    Friend WithEvents FilterStateCombo As ComboBox
    Friend WithEvents FilterSortCombo As ComboBox
    Friend WithEvents FilterOrderCombo As ComboBox
    Friend WithEvents FilterLimitCombo As ComboBox
    Friend WithEvents OkButton As Button
    ''' <summary>
    ''' CancelButton hides the Form property of the same name, so inside this class Me.CancelButton
    ''' means this Button field, not the form's IButtonControl setting.
    ''' </summary>
    Friend WithEvents CancelButton As Button
    ''' <summary>
    ''' HelpButton hides the Boolean Form.HelpButton property in the same way, so Me.HelpButton is
    ''' this Button field.
    ''' </summary>
    Friend WithEvents HelpButton As Button
    Friend WithEvents ResetButton As Button
    Friend WithEvents StatusHintLabel As Label
    Friend WithEvents VersionLabel As Label
    Friend WithEvents CopyrightLabel As Label
    ''' <summary>
    ''' Because a member named LinkLabel exists, the bare name LinkLabel inside this class resolves
    ''' to this Label field, so the Windows Forms LinkLabel type must be written fully qualified
    ''' here.
    ''' </summary>
    Friend WithEvents LinkLabel As Label
    Friend WithEvents ProgressLabel As Label
    ''' <summary>
    ''' MiscGroup at (772, 584) with height 122 ends at y = 706, within the 766-pixel client height.
    ''' </summary>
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
    ''' <summary>
    ''' As New gives each form instance its own Command and Recordset, created even if the form
    ''' never runs a query.
    ''' </summary>
    Dim _dbCommand As New ADODB.Command
    Dim _dbRecordset As New ADODB.Recordset

    ''' <summary>
    ''' Both flags start False, and InitializeComponent sets neither of them.
    ''' </summary>
    Dim _isLoaded As Boolean
    Dim _isBusy As Boolean

    ''' <summary>
    ''' These String fields start as Nothing rather than "". The VB = operator treats Nothing as
    ''' equal to "", but calling a member such as .Length on them throws until they are assigned.
    ''' </summary>
    Dim _serviceName As String
    Dim _displayName As String
    Dim _binaryPath As String
    Dim _startAccount As String
    Dim _loadOrder As String
    Dim _dependencies As String
    Dim _lastError As String
    Dim _statusText As String
    Dim _configText As String

    ''' <summary>
    ''' These are plain fields with no change notification, so assigning SelectedServer or any other
    ''' of them updates no control on the form.
    ''' </summary>
    Public SelectedServer As String
    Public SelectedService As String
    Public IsConnected As Boolean
    Public Username As String
    Public Password As String
    Public IsElevated As Boolean
    Public DatabaseName As String
    Public TableName As String
    ''' <summary>
    ''' ConnectionString is a separate string; assigning it neither configures nor opens
    ''' _dbConnection.
    ''' </summary>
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

    ''' <summary>
    ''' Releases _components, which owns HelpToolTip. The controls themselves are disposed by the
    ''' base Form, because disposing a Control also disposes the children in its Controls
    ''' collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call. From the finalizer, the managed
        ' components must not be touched.
        If disposing Then
            ' Guards against Dispose running before InitializeComponent has assigned _components.
            If Not (_components Is Nothing) Then
                ' Disposing the container disposes HelpToolTip, the only component created with
                ' _components in InitializeComponent.
                _components.Dispose()
            End If
        End If
        ' The base call comes last, so components are released before the window handle goes.
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.HelpToolTip = New ToolTip(Me._components)
        Me.PrimaryRadio = New RadioButton With {.Name = "PrimaryRadio", .Text = "PrimaryRadio", .Location = New Point(12, 12), .Size = New Size(130, 22)}
        Me.SecondaryRadio = New RadioButton With {.Name = "SecondaryRadio", .Text = "SecondaryRadio", .Location = New Point(164, 12), .Size = New Size(130, 22)}
        Me.ModeGroup = New GroupBox With {.Name = "ModeGroup", .Text = "ModeGroup", .Location = New Point(316, 12), .Size = New Size(282, 170)}
        Me.AutoStartCheck = New CheckBox With {.Name = "AutoStartCheck", .Text = "AutoStartCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.ServerNameBox = New TextBox With {.Name = "ServerNameBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.UserNameBox = New TextBox With {.Name = "UserNameBox", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.PasswordBox = New TextBox With {.Name = "PasswordBox", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.DomainBox = New TextBox With {.Name = "DomainBox", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.ServerLabel = New Label With {.Name = "ServerLabel", .Text = "ServerLabel", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.UserLabel = New Label With {.Name = "UserLabel", .Text = "UserLabel", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.PasswordLabel = New Label With {.Name = "PasswordLabel", .Text = "PasswordLabel", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.DomainLabel = New Label With {.Name = "DomainLabel", .Text = "DomainLabel", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.DisplayNameLabel = New Label With {.Name = "DisplayNameLabel", .Text = "DisplayNameLabel", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.StartTypeLabel = New Label With {.Name = "StartTypeLabel", .Text = "StartTypeLabel", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.StatusLabel = New Label With {.Name = "StatusLabel", .Text = "StatusLabel", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.ButtonPanel = New Panel With {.Name = "ButtonPanel", .Location = New Point(620, 12), .Size = New Size(146, 110)}
        Me.StartButton = New Button With {.Name = "StartButton", .Text = "StartButton", .Location = New Point(8, 8), .Size = New Size(130, 22)}
        Me.StopButton = New Button With {.Name = "StopButton", .Text = "StopButton", .Location = New Point(8, 32), .Size = New Size(130, 22)}
        Me.RefreshButton = New Button With {.Name = "RefreshButton", .Text = "RefreshButton", .Location = New Point(8, 56), .Size = New Size(130, 22)}
        Me.PauseCheck = New CheckBox With {.Name = "PauseCheck", .Text = "PauseCheck", .Location = New Point(8, 80), .Size = New Size(130, 22)}
        Me.PathGroup = New GroupBox With {.Name = "PathGroup", .Text = "PathGroup", .Location = New Point(12, 188), .Size = New Size(554, 170)}
        Me.PathLabel = New Label With {.Name = "PathLabel", .Text = "PathLabel", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.PathCombo = New ComboBox With {.Name = "PathCombo", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.CommandLabel = New Label With {.Name = "CommandLabel", .Text = "CommandLabel", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.CommandBox = New TextBox With {.Name = "CommandBox", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.ArgumentsLabel = New Label With {.Name = "ArgumentsLabel", .Text = "ArgumentsLabel", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.DependencyLabel = New Label With {.Name = "DependencyLabel", .Text = "DependencyLabel", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.StartupCombo = New ComboBox With {.Name = "StartupCombo", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.AccountCombo = New ComboBox With {.Name = "AccountCombo", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.BinaryPathBox = New TextBox With {.Name = "BinaryPathBox", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.BrowseButton = New Button With {.Name = "BrowseButton", .Text = "BrowseButton", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.ApplyButton = New Button With {.Name = "ApplyButton", .Text = "ApplyButton", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.ErrorCombo = New ComboBox With {.Name = "ErrorCombo", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.TypeCombo = New ComboBox With {.Name = "TypeCombo", .Location = New Point(280, 20), .Size = New Size(130, 22)}
        Me.StateCombo = New ComboBox With {.Name = "StateCombo", .Location = New Point(280, 44), .Size = New Size(130, 22)}
        Me.CloseButton = New Button With {.Name = "CloseButton", .Text = "CloseButton", .Location = New Point(280, 68), .Size = New Size(130, 22)}
        Me.DescriptionLabel = New Label With {.Name = "DescriptionLabel", .Text = "DescriptionLabel", .Location = New Point(280, 92), .Size = New Size(130, 22)}
        Me.TagLabel = New Label With {.Name = "TagLabel", .Text = "TagLabel", .Location = New Point(280, 116), .Size = New Size(130, 22)}
        Me.NoteLabel = New Label With {.Name = "NoteLabel", .Text = "NoteLabel", .Location = New Point(280, 140), .Size = New Size(130, 22)}
        Me.HintLabel = New Label With {.Name = "HintLabel", .Text = "HintLabel", .Location = New Point(416, 20), .Size = New Size(130, 22)}
        Me.OptionsGroup = New GroupBox With {.Name = "OptionsGroup", .Text = "OptionsGroup", .Location = New Point(12, 364), .Size = New Size(418, 170)}
        Me.VersionBox = New TextBox With {.Name = "VersionBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.TimeoutBox = New TextBox With {.Name = "TimeoutBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.RetryBox = New TextBox With {.Name = "RetryBox", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.PortBox = New TextBox With {.Name = "PortBox", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.HostBox = New TextBox With {.Name = "HostBox", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.TokenBox = New TextBox With {.Name = "TokenBox", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.FilterBox = New TextBox With {.Name = "FilterBox", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.TimeoutLabel = New Label With {.Name = "TimeoutLabel", .Text = "TimeoutLabel", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.RetryLabel = New Label With {.Name = "RetryLabel", .Text = "RetryLabel", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.PortLabel = New Label With {.Name = "PortLabel", .Text = "PortLabel", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.HostLabel = New Label With {.Name = "HostLabel", .Text = "HostLabel", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.TokenLabel = New Label With {.Name = "TokenLabel", .Text = "TokenLabel", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.FilterLabel = New Label With {.Name = "FilterLabel", .Text = "FilterLabel", .Location = New Point(280, 20), .Size = New Size(130, 22)}
        Me.SortLabel = New Label With {.Name = "SortLabel", .Text = "SortLabel", .Location = New Point(280, 44), .Size = New Size(130, 22)}
        Me.LogGroup = New GroupBox With {.Name = "LogGroup", .Text = "LogGroup", .Location = New Point(620, 128), .Size = New Size(282, 170)}
        Me.LogErrorCheck = New CheckBox With {.Name = "LogErrorCheck", .Text = "LogErrorCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.LogWarnCheck = New CheckBox With {.Name = "LogWarnCheck", .Text = "LogWarnCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.LogInfoCheck = New CheckBox With {.Name = "LogInfoCheck", .Text = "LogInfoCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.LogDebugCheck = New CheckBox With {.Name = "LogDebugCheck", .Text = "LogDebugCheck", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.LogFileCheck = New CheckBox With {.Name = "LogFileCheck", .Text = "LogFileCheck", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.LogConsoleCheck = New CheckBox With {.Name = "LogConsoleCheck", .Text = "LogConsoleCheck", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.LogEventCheck = New CheckBox With {.Name = "LogEventCheck", .Text = "LogEventCheck", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.SecurityGroup = New GroupBox With {.Name = "SecurityGroup", .Text = "SecurityGroup", .Location = New Point(620, 304), .Size = New Size(282, 170)}
        Me.RunAsCheck = New CheckBox With {.Name = "RunAsCheck", .Text = "RunAsCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.ElevateCheck = New CheckBox With {.Name = "ElevateCheck", .Text = "ElevateCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.HideCheck = New CheckBox With {.Name = "HideCheck", .Text = "HideCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.SilentCheck = New CheckBox With {.Name = "SilentCheck", .Text = "SilentCheck", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.ConfirmCheck = New CheckBox With {.Name = "ConfirmCheck", .Text = "ConfirmCheck", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.RetryOnFailCheck = New CheckBox With {.Name = "RetryOnFailCheck", .Text = "RetryOnFailCheck", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.NotifyCheck = New CheckBox With {.Name = "NotifyCheck", .Text = "NotifyCheck", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.BackupCheck = New CheckBox With {.Name = "BackupCheck", .Text = "BackupCheck", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.VerifyCheck = New CheckBox With {.Name = "VerifyCheck", .Text = "VerifyCheck", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.CompressCheck = New CheckBox With {.Name = "CompressCheck", .Text = "CompressCheck", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.EncryptCheck = New CheckBox With {.Name = "EncryptCheck", .Text = "EncryptCheck", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.SignCheck = New CheckBox With {.Name = "SignCheck", .Text = "SignCheck", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.ReportGroup = New GroupBox With {.Name = "ReportGroup", .Text = "ReportGroup", .Location = New Point(468, 364), .Size = New Size(146, 122)}
        Me.ReportHeaderCheck = New CheckBox With {.Name = "ReportHeaderCheck", .Text = "ReportHeaderCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.ReportFooterCheck = New CheckBox With {.Name = "ReportFooterCheck", .Text = "ReportFooterCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.ReportTotalsCheck = New CheckBox With {.Name = "ReportTotalsCheck", .Text = "ReportTotalsCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ReportChartCheck = New CheckBox With {.Name = "ReportChartCheck", .Text = "ReportChartCheck", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.ExportGroup = New GroupBox With {.Name = "ExportGroup", .Text = "ExportGroup", .Location = New Point(620, 480), .Size = New Size(146, 98)}
        Me.ExportCsvCheck = New CheckBox With {.Name = "ExportCsvCheck", .Text = "ExportCsvCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.ExportXmlCheck = New CheckBox With {.Name = "ExportXmlCheck", .Text = "ExportXmlCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.ExportPdfCheck = New CheckBox With {.Name = "ExportPdfCheck", .Text = "ExportPdfCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ScheduleGroup = New GroupBox With {.Name = "ScheduleGroup", .Text = "ScheduleGroup", .Location = New Point(772, 480), .Size = New Size(146, 98)}
        Me.ScheduleDailyCheck = New CheckBox With {.Name = "ScheduleDailyCheck", .Text = "ScheduleDailyCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.ScheduleWeeklyCheck = New CheckBox With {.Name = "ScheduleWeeklyCheck", .Text = "ScheduleWeeklyCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.ScheduleMonthlyCheck = New CheckBox With {.Name = "ScheduleMonthlyCheck", .Text = "ScheduleMonthlyCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ConnectGroup = New GroupBox With {.Name = "ConnectGroup", .Text = "ConnectGroup", .Location = New Point(12, 540), .Size = New Size(282, 170)}
        Me.ConnectHostBox = New TextBox With {.Name = "ConnectHostBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.ConnectPortBox = New TextBox With {.Name = "ConnectPortBox", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.ConnectUserBox = New TextBox With {.Name = "ConnectUserBox", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ConnectPassBox = New TextBox With {.Name = "ConnectPassBox", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.ConnectDbBox = New TextBox With {.Name = "ConnectDbBox", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.ConnectHostLabel = New Label With {.Name = "ConnectHostLabel", .Text = "ConnectHostLabel", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.ConnectPortLabel = New Label With {.Name = "ConnectPortLabel", .Text = "ConnectPortLabel", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.ConnectUserLabel = New Label With {.Name = "ConnectUserLabel", .Text = "ConnectUserLabel", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.ConnectPassLabel = New Label With {.Name = "ConnectPassLabel", .Text = "ConnectPassLabel", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.ConnectDbLabel = New Label With {.Name = "ConnectDbLabel", .Text = "ConnectDbLabel", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.FilterGroup = New GroupBox With {.Name = "FilterGroup", .Text = "FilterGroup", .Location = New Point(316, 584), .Size = New Size(418, 170)}
        Me.FilterTypeCombo = New ComboBox With {.Name = "FilterTypeCombo", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.FilterStateCombo = New ComboBox With {.Name = "FilterStateCombo", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.FilterSortCombo = New ComboBox With {.Name = "FilterSortCombo", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.FilterOrderCombo = New ComboBox With {.Name = "FilterOrderCombo", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.FilterLimitCombo = New ComboBox With {.Name = "FilterLimitCombo", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.OkButton = New Button With {.Name = "OkButton", .Text = "OkButton", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.CancelButton = New Button With {.Name = "CancelButton", .Text = "CancelButton", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.HelpButton = New Button With {.Name = "HelpButton", .Text = "HelpButton", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.ResetButton = New Button With {.Name = "ResetButton", .Text = "ResetButton", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.StatusHintLabel = New Label With {.Name = "StatusHintLabel", .Text = "StatusHintLabel", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.VersionLabel = New Label With {.Name = "VersionLabel", .Text = "VersionLabel", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.CopyrightLabel = New Label With {.Name = "CopyrightLabel", .Text = "CopyrightLabel", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.LinkLabel = New Label With {.Name = "LinkLabel", .Text = "LinkLabel", .Location = New Point(280, 20), .Size = New Size(130, 22)}
        Me.ProgressLabel = New Label With {.Name = "ProgressLabel", .Text = "ProgressLabel", .Location = New Point(280, 44), .Size = New Size(130, 22)}
        Me.MiscGroup = New GroupBox With {.Name = "MiscGroup", .Text = "MiscGroup", .Location = New Point(772, 584), .Size = New Size(146, 122)}
        Me.MiscAutoCheck = New CheckBox With {.Name = "MiscAutoCheck", .Text = "MiscAutoCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.MiscLockCheck = New CheckBox With {.Name = "MiscLockCheck", .Text = "MiscLockCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.MiscLabel = New Label With {.Name = "MiscLabel", .Text = "MiscLabel", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.MiscBox = New TextBox With {.Name = "MiscBox", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.ModeGroup.Controls.AddRange(New Control() {Me.AutoStartCheck, Me.ServerNameBox, Me.UserNameBox, Me.PasswordBox, Me.DomainBox, Me.ServerLabel, Me.UserLabel, Me.PasswordLabel, Me.DomainLabel, Me.DisplayNameLabel, Me.StartTypeLabel, Me.StatusLabel})
        Me.ButtonPanel.Controls.AddRange(New Control() {Me.StartButton, Me.StopButton, Me.RefreshButton, Me.PauseCheck})
        Me.PathGroup.Controls.AddRange(New Control() {Me.PathLabel, Me.PathCombo, Me.CommandLabel, Me.CommandBox, Me.ArgumentsLabel, Me.DependencyLabel, Me.StartupCombo, Me.AccountCombo, Me.BinaryPathBox, Me.BrowseButton, Me.ApplyButton, Me.ErrorCombo, Me.TypeCombo, Me.StateCombo, Me.CloseButton, Me.DescriptionLabel, Me.TagLabel, Me.NoteLabel, Me.HintLabel})
        Me.OptionsGroup.Controls.AddRange(New Control() {Me.VersionBox, Me.TimeoutBox, Me.RetryBox, Me.PortBox, Me.HostBox, Me.TokenBox, Me.FilterBox, Me.TimeoutLabel, Me.RetryLabel, Me.PortLabel, Me.HostLabel, Me.TokenLabel, Me.FilterLabel, Me.SortLabel})
        Me.LogGroup.Controls.AddRange(New Control() {Me.LogErrorCheck, Me.LogWarnCheck, Me.LogInfoCheck, Me.LogDebugCheck, Me.LogFileCheck, Me.LogConsoleCheck, Me.LogEventCheck})
        Me.SecurityGroup.Controls.AddRange(New Control() {Me.RunAsCheck, Me.ElevateCheck, Me.HideCheck, Me.SilentCheck, Me.ConfirmCheck, Me.RetryOnFailCheck, Me.NotifyCheck, Me.BackupCheck, Me.VerifyCheck, Me.CompressCheck, Me.EncryptCheck, Me.SignCheck})
        Me.ReportGroup.Controls.AddRange(New Control() {Me.ReportHeaderCheck, Me.ReportFooterCheck, Me.ReportTotalsCheck, Me.ReportChartCheck})
        Me.ExportGroup.Controls.AddRange(New Control() {Me.ExportCsvCheck, Me.ExportXmlCheck, Me.ExportPdfCheck})
        Me.ScheduleGroup.Controls.AddRange(New Control() {Me.ScheduleDailyCheck, Me.ScheduleWeeklyCheck, Me.ScheduleMonthlyCheck})
        Me.ConnectGroup.Controls.AddRange(New Control() {Me.ConnectHostBox, Me.ConnectPortBox, Me.ConnectUserBox, Me.ConnectPassBox, Me.ConnectDbBox, Me.ConnectHostLabel, Me.ConnectPortLabel, Me.ConnectUserLabel, Me.ConnectPassLabel, Me.ConnectDbLabel})
        Me.FilterGroup.Controls.AddRange(New Control() {Me.FilterTypeCombo, Me.FilterStateCombo, Me.FilterSortCombo, Me.FilterOrderCombo, Me.FilterLimitCombo, Me.OkButton, Me.CancelButton, Me.HelpButton, Me.ResetButton, Me.StatusHintLabel, Me.VersionLabel, Me.CopyrightLabel, Me.LinkLabel, Me.ProgressLabel})
        Me.MiscGroup.Controls.AddRange(New Control() {Me.MiscAutoCheck, Me.MiscLockCheck, Me.MiscLabel, Me.MiscBox})
        Me.Name = "OptionsForm"
        Me.Text = "OptionsForm"
        Me.ClientSize = New Size(930, 766)
        Me.Controls.AddRange(New Control() {Me.PrimaryRadio, Me.SecondaryRadio, Me.ModeGroup, Me.ButtonPanel, Me.PathGroup, Me.OptionsGroup, Me.LogGroup, Me.SecurityGroup, Me.ReportGroup, Me.ExportGroup, Me.ScheduleGroup, Me.ConnectGroup, Me.FilterGroup, Me.MiscGroup})
    End Sub
End Class
