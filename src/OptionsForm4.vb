Imports System.Management
Imports DocumentFormat.OpenXml.Drawing.Charts
Imports System.DirectoryServices
Imports ADODB

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class OptionsForm4
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Public HintToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Each control in the top row sits on the form itself at y 12, and each one starts 152 pixels
    ''' after the last, which is its 130-pixel width plus a 22-pixel gap. This gives x values of 12,
    ''' 164, 316, 468 and 620, and the ConnectionGroup continues the row at 772.
    ''' </summary>
    Public WithEvents ServiceNameCombo As System.Windows.Forms.ComboBox
    Public WithEvents ServiceTypeCombo As System.Windows.Forms.ComboBox
    Public WithEvents AutoStartCheck As System.Windows.Forms.CheckBox
    Public WithEvents ServiceNameLabel As System.Windows.Forms.Label
    Public WithEvents MachineLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Child locations are relative to the group, so MachineNameText at (8, 20) ends up at (780,
    ''' 32) on the form. The four children step down 24 pixels, at 20, 44, 68 and 92. The group's
    ''' height of 122 leaves room below the last 22-pixel row, and its right edge at 772 + 146 = 918
    ''' stays inside the 930-pixel client width.
    ''' </summary>
    Public WithEvents ConnectionGroup As System.Windows.Forms.GroupBox
    Public WithEvents MachineNameText As System.Windows.Forms.TextBox
    Public WithEvents UserNameText As System.Windows.Forms.TextBox
    Public WithEvents BrowseButton As System.Windows.Forms.Button
    Public WithEvents PasswordLabel As System.Windows.Forms.Label
    Public WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Public WithEvents PathText As System.Windows.Forms.TextBox
    Public WithEvents FileText As System.Windows.Forms.TextBox
    Public WithEvents FileLabel As System.Windows.Forms.Label
    Public WithEvents PathLabel As System.Windows.Forms.Label
    Public WithEvents PathGroup As System.Windows.Forms.GroupBox
    Public WithEvents OutputText As System.Windows.Forms.TextBox
    ''' <summary>
    ''' SourceFileDialog is built without the components container and is never added to a Controls
    ''' collection. So neither components.Dispose nor the form's own disposal reaches it.
    ''' </summary>
    Public SourceFileDialog As System.Windows.Forms.OpenFileDialog
    Public WithEvents OutputLabel As System.Windows.Forms.Label
    Public WithEvents StatusLabel As System.Windows.Forms.Label
    Public WithEvents TimeoutLabel As System.Windows.Forms.Label
    Public WithEvents RetryLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The panel has no caption, so its first child starts at y 8 and not at the y 20 the group
    ''' boxes use.
    ''' </summary>
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelDialogButton As System.Windows.Forms.Button
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents VerboseCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Groups with more than six items use a second column at x 144, which is 136 pixels after x 8.
    ''' A height of 170 fits six 24-pixel rows, because the sixth row ends at 140 + 22 = 162.
    ''' </summary>
    Friend WithEvents FlagsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ReadFlag As System.Windows.Forms.CheckBox
    Friend WithEvents WriteFlag As System.Windows.Forms.CheckBox
    Friend WithEvents ExecuteFlag As System.Windows.Forms.CheckBox
    Friend WithEvents DependencyFlag As System.Windows.Forms.CheckBox
    Friend WithEvents RecoveryFlag As System.Windows.Forms.CheckBox
    Friend WithEvents DelayedFlag As System.Windows.Forms.CheckBox
    Friend WithEvents InteractiveFlag As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Its twelve check boxes fill both columns completely, six at x 8 and six at x 144.
    ''' </summary>
    Friend WithEvents RecoveryGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StartOnBootCheck As System.Windows.Forms.CheckBox
    Friend WithEvents StopOnExitCheck As System.Windows.Forms.CheckBox
    Friend WithEvents LogEnabledCheck As System.Windows.Forms.CheckBox
    Friend WithEvents TraceCheck As System.Windows.Forms.CheckBox
    Friend WithEvents RetryCheck As System.Windows.Forms.CheckBox
    Friend WithEvents NotifyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents EncryptCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CompressCheck As System.Windows.Forms.CheckBox
    Friend WithEvents BackupCheck As System.Windows.Forms.CheckBox
    Friend WithEvents HiddenCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ReadOnlyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ArchiveCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A height of 98 fits three rows, since the third row ends at 68 + 22 = 90. The group starts
    ''' at y 140, six pixels below the ConnectionGroup, which ends at 12 + 122 = 134.
    ''' </summary>
    Friend WithEvents AuditGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AuditReadCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AuditWriteCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AuditDeleteCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AlertGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AlertEmailCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AlertSoundCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AlertPopupCheck As System.Windows.Forms.CheckBox
    Friend WithEvents LogGroup As System.Windows.Forms.GroupBox
    Friend WithEvents LogInfoCheck As System.Windows.Forms.CheckBox
    Friend WithEvents LogWarnCheck As System.Windows.Forms.CheckBox
    Friend WithEvents LogErrorCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Ten controls fill five rows in the first column and five in the second. The group's right
    ''' edge at 620 + 282 = 902 lies inside the client width.
    ''' </summary>
    Friend WithEvents LimitsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents MaxSizeText As System.Windows.Forms.TextBox
    Friend WithEvents MaxCountText As System.Windows.Forms.TextBox
    Friend WithEvents MinIntervalText As System.Windows.Forms.TextBox
    Friend WithEvents MaxIntervalText As System.Windows.Forms.TextBox
    Friend WithEvents TimeoutText As System.Windows.Forms.TextBox
    Friend WithEvents MaxSizeLabel As System.Windows.Forms.Label
    Friend WithEvents MaxCountLabel As System.Windows.Forms.Label
    Friend WithEvents MinIntervalLabel As System.Windows.Forms.Label
    Friend WithEvents MaxIntervalLabel As System.Windows.Forms.Label
    Friend WithEvents TimeoutUnitLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A width of 418 leaves room for a third column at x 280. The group's bottom at 368 + 170 =
    ''' 538 stays inside the 550-pixel client height.
    ''' </summary>
    Friend WithEvents ScheduleGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DayCombo As System.Windows.Forms.ComboBox
    Friend WithEvents HourCombo As System.Windows.Forms.ComboBox
    Friend WithEvents MinuteCombo As System.Windows.Forms.ComboBox
    Friend WithEvents MonthCombo As System.Windows.Forms.ComboBox
    Friend WithEvents YearCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents TestButton As System.Windows.Forms.Button
    Friend WithEvents HelpDialogButton As System.Windows.Forms.Button
    Friend WithEvents DayLabel As System.Windows.Forms.Label
    Friend WithEvents HourLabel As System.Windows.Forms.Label
    Friend WithEvents MinuteLabel As System.Windows.Forms.Label
    Friend WithEvents MonthLabel As System.Windows.Forms.Label
    Friend WithEvents YearLabel As System.Windows.Forms.Label
    Friend WithEvents EnabledCheck As System.Windows.Forms.CheckBox

    Private _cachedState As Object
    Private _cachedResult As Object
    Private _lastError As String
    ''' <summary>
    ''' In Visual Basic, these New field initializers run inside the constructor right after
    ''' MyBase.New. So the ADODB objects exist before InitializeComponent runs and before any
    ''' handler can touch them.
    ''' </summary>
    Dim _dbConnection As New ADODB.Connection
    Dim _dbCommand As New ADODB.Command
    Private _dbRecordset As New ADODB.Recordset
    Private _isBusy As Boolean
    Private _isDirty As Boolean
    Private _sourcePath As String
    Private _targetPath As String
    Private _serviceName As String
    Private _displayName As String
    Private _machineName As String
    Private _userName As String
    Private _password As String
    ''' <summary>
    ''' Dim at class level declares a Private field, so it has the same access as the Private fields
    ''' around it.
    ''' </summary>
    Dim _startType As String
    Dim _binaryPath As String
    ''' <summary>
    ''' The public fields from here down have no property logic around them. Any holder of the form
    ''' can read or overwrite them at any time.
    ''' </summary>
    Public Description As String
    Public Dependencies As String
    Public AutoStart As Boolean
    Public LoadOrder As String
    Public Account As String
    Public Interactive As Boolean
    Public FailureCommand As String
    Public ResetPeriod As String
    Public RebootMessage As String
    Public RestartCommand As String
    Public ActionCommand As String

    ''' <summary>
    ''' A return value of 32 or less is an error code. Larger values mean the launch succeeded.
    ''' </summary>
    Private Declare Function ShellExecuteA Lib "shell32.dll" (ByVal hwnd As Integer, ByVal lpszOp As String, ByVal lpszFile As String, ByVal lpszParams As String, ByVal lpszDir As String, ByVal FsShowCmd As Integer) As Integer

    ''' <summary>
    ''' Every nonzero handle from OpenSCManagerA or OpenServiceA must be closed here once, including
    ''' when a later query fails.
    ''' </summary>
    Private Declare Function CloseServiceHandle Lib "advapi32.dll" (ByVal hSCObject As Integer) As Integer

    ''' <summary>
    ''' ServiceStatus is passed ByRef so the API fills it in place. A zero return leaves its
    ''' contents undefined.
    ''' </summary>
    Private Declare Function QueryServiceStatus Lib "advapi32.dll" (ByVal hService As Integer, ByRef lpServiceStatus As ServiceStatus) As Integer

    ''' <summary>
    ''' A zero return means failure. The access mask must include rights for every later call on the
    ''' handle, such as query status and query config.
    ''' </summary>
    Private Declare Function OpenServiceA Lib "advapi32.dll" (ByVal hSCManager As Integer, ByVal lpServiceName As String, ByVal dwDesiredAccess As Integer) As Integer

    ''' <summary>
    ''' Pass Nothing as the machine name for the local computer and Nothing as the database for the
    ''' active one. A zero return means the call failed and no handle is open.
    ''' </summary>
    Private Declare Function OpenSCManagerA Lib "advapi32.dll" (ByVal lpMachineName As String, ByVal lpDatabaseName As String, ByVal dwDesiredAccess As Integer) As Integer

    ''' <summary>
    ''' Pass the first element of a Byte array ByRef so the API writes into that array. A first call
    ''' with a zero buffer size fails and returns the size needed in pcbbytesneeded. Allocate that
    ''' many bytes and call again. The string fields in the result point into the same buffer, so
    ''' read them before the array is released.
    ''' </summary>
    Private Declare Function QueryServiceConfigA Lib "advapi32.dll" (ByVal hService As Integer, ByRef lpserviceconfig As Byte, ByVal cbbufsize As Integer, ByRef pcbbytesneeded As Integer) As Integer

    ''' <summary>
    ''' Copies the null-terminated ANSI text at the address in lpString2 into lpString1. lpString1
    ''' must already be padded to at least that length plus one, or the copy overruns it.
    ''' </summary>
    Private Declare Function lstrcpyA Lib "kernel32" (ByVal lpString1 As String, ByVal lpString2 As Integer) As Integer

    ''' <summary>
    ''' With Just My Code turned on, the debugger steps over this constructor because of the
    ''' attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        ' The base Form has to be built before InitializeComponent adds controls to it.
        ' InitializeComponent in turn has to finish before the MDI parent is set, so the form
        ' joins the parent window with all of its controls in place.
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The form must have its MDI parent set before it is shown, so it opens inside the main
        ' window. MainForm has to be an MDI container or this assignment throws.
        MdiParent = AppContext.Forms.MainForm
        ' Creating this form also makes the main window visible, so a child is never left without
        ' a shown parent.
        AppContext.Forms.MainForm.Show()

    End Sub

    ''' <summary>
    ''' Windows Forms calls this with disposing set to True from Dispose or Close, and with False
    ''' from the finalizer.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose. During finalization they may
        ' already have been collected.
        If disposing Then

            ' InitializeComponent sets components on its first line. The check only matters if the
            ' form is disposed before that line has run.
            If components IsNot Nothing Then
                ' In the shown code, HintToolTip is the only object registered with this
                ' container. The base class disposes the controls separately through the form's
                ' Controls collection.
                components.Dispose()
            End If
        End If
        ' The base class always runs last, whether or not disposing is set.
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.HintToolTip = New ToolTip(Me.components)
        Me.ServiceNameCombo = New ComboBox With {.Name = "ServiceNameCombo", .Location = New Point(12, 12), .Size = New Size(130, 22)}
        Me.ServiceTypeCombo = New ComboBox With {.Name = "ServiceTypeCombo", .Location = New Point(164, 12), .Size = New Size(130, 22)}
        Me.AutoStartCheck = New CheckBox With {.Name = "AutoStartCheck", .Text = "AutoStartCheck", .Location = New Point(316, 12), .Size = New Size(130, 22)}
        Me.ServiceNameLabel = New Label With {.Name = "ServiceNameLabel", .Text = "ServiceNameLabel", .Location = New Point(468, 12), .Size = New Size(130, 22)}
        Me.MachineLabel = New Label With {.Name = "MachineLabel", .Text = "MachineLabel", .Location = New Point(620, 12), .Size = New Size(130, 22)}
        Me.ConnectionGroup = New GroupBox With {.Name = "ConnectionGroup", .Text = "ConnectionGroup", .Location = New Point(772, 12), .Size = New Size(146, 122)}
        Me.MachineNameText = New TextBox With {.Name = "MachineNameText", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.UserNameText = New TextBox With {.Name = "UserNameText", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.BrowseButton = New Button With {.Name = "BrowseButton", .Text = "BrowseButton", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.PasswordLabel = New Label With {.Name = "PasswordLabel", .Text = "PasswordLabel", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.OptionsGroup = New GroupBox With {.Name = "OptionsGroup", .Text = "OptionsGroup", .Location = New Point(12, 40), .Size = New Size(146, 122)}
        Me.PathText = New TextBox With {.Name = "PathText", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.FileText = New TextBox With {.Name = "FileText", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.FileLabel = New Label With {.Name = "FileLabel", .Text = "FileLabel", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.PathLabel = New Label With {.Name = "PathLabel", .Text = "PathLabel", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.PathGroup = New GroupBox With {.Name = "PathGroup", .Text = "PathGroup", .Location = New Point(164, 40), .Size = New Size(146, 146)}
        Me.OutputText = New TextBox With {.Name = "OutputText", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.SourceFileDialog = New OpenFileDialog
        Me.OutputLabel = New Label With {.Name = "OutputLabel", .Text = "OutputLabel", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.StatusLabel = New Label With {.Name = "StatusLabel", .Text = "StatusLabel", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.TimeoutLabel = New Label With {.Name = "TimeoutLabel", .Text = "TimeoutLabel", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.RetryLabel = New Label With {.Name = "RetryLabel", .Text = "RetryLabel", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.ButtonPanel = New Panel With {.Name = "ButtonPanel", .Location = New Point(316, 40), .Size = New Size(146, 110)}
        Me.OkButton = New Button With {.Name = "OkButton", .Text = "OkButton", .Location = New Point(8, 8), .Size = New Size(130, 22)}
        Me.CancelDialogButton = New Button With {.Name = "CancelDialogButton", .Text = "CancelDialogButton", .Location = New Point(8, 32), .Size = New Size(130, 22)}
        Me.ApplyButton = New Button With {.Name = "ApplyButton", .Text = "ApplyButton", .Location = New Point(8, 56), .Size = New Size(130, 22)}
        Me.VerboseCheck = New CheckBox With {.Name = "VerboseCheck", .Text = "VerboseCheck", .Location = New Point(8, 80), .Size = New Size(130, 22)}
        Me.FlagsGroup = New GroupBox With {.Name = "FlagsGroup", .Text = "FlagsGroup", .Location = New Point(468, 40), .Size = New Size(282, 170)}
        Me.ReadFlag = New CheckBox With {.Name = "ReadFlag", .Text = "ReadFlag", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.WriteFlag = New CheckBox With {.Name = "WriteFlag", .Text = "WriteFlag", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.ExecuteFlag = New CheckBox With {.Name = "ExecuteFlag", .Text = "ExecuteFlag", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.DependencyFlag = New CheckBox With {.Name = "DependencyFlag", .Text = "DependencyFlag", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.RecoveryFlag = New CheckBox With {.Name = "RecoveryFlag", .Text = "RecoveryFlag", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.DelayedFlag = New CheckBox With {.Name = "DelayedFlag", .Text = "DelayedFlag", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.InteractiveFlag = New CheckBox With {.Name = "InteractiveFlag", .Text = "InteractiveFlag", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.RecoveryGroup = New GroupBox With {.Name = "RecoveryGroup", .Text = "RecoveryGroup", .Location = New Point(12, 192), .Size = New Size(282, 170)}
        Me.StartOnBootCheck = New CheckBox With {.Name = "StartOnBootCheck", .Text = "StartOnBootCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.StopOnExitCheck = New CheckBox With {.Name = "StopOnExitCheck", .Text = "StopOnExitCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.LogEnabledCheck = New CheckBox With {.Name = "LogEnabledCheck", .Text = "LogEnabledCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.TraceCheck = New CheckBox With {.Name = "TraceCheck", .Text = "TraceCheck", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.RetryCheck = New CheckBox With {.Name = "RetryCheck", .Text = "RetryCheck", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.NotifyCheck = New CheckBox With {.Name = "NotifyCheck", .Text = "NotifyCheck", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.EncryptCheck = New CheckBox With {.Name = "EncryptCheck", .Text = "EncryptCheck", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.CompressCheck = New CheckBox With {.Name = "CompressCheck", .Text = "CompressCheck", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.BackupCheck = New CheckBox With {.Name = "BackupCheck", .Text = "BackupCheck", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.HiddenCheck = New CheckBox With {.Name = "HiddenCheck", .Text = "HiddenCheck", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.ReadOnlyCheck = New CheckBox With {.Name = "ReadOnlyCheck", .Text = "ReadOnlyCheck", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.ArchiveCheck = New CheckBox With {.Name = "ArchiveCheck", .Text = "ArchiveCheck", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.AuditGroup = New GroupBox With {.Name = "AuditGroup", .Text = "AuditGroup", .Location = New Point(772, 140), .Size = New Size(146, 98)}
        Me.AuditReadCheck = New CheckBox With {.Name = "AuditReadCheck", .Text = "AuditReadCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.AuditWriteCheck = New CheckBox With {.Name = "AuditWriteCheck", .Text = "AuditWriteCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.AuditDeleteCheck = New CheckBox With {.Name = "AuditDeleteCheck", .Text = "AuditDeleteCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.AlertGroup = New GroupBox With {.Name = "AlertGroup", .Text = "AlertGroup", .Location = New Point(316, 156), .Size = New Size(146, 98)}
        Me.AlertEmailCheck = New CheckBox With {.Name = "AlertEmailCheck", .Text = "AlertEmailCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.AlertSoundCheck = New CheckBox With {.Name = "AlertSoundCheck", .Text = "AlertSoundCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.AlertPopupCheck = New CheckBox With {.Name = "AlertPopupCheck", .Text = "AlertPopupCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.LogGroup = New GroupBox With {.Name = "LogGroup", .Text = "LogGroup", .Location = New Point(468, 216), .Size = New Size(146, 98)}
        Me.LogInfoCheck = New CheckBox With {.Name = "LogInfoCheck", .Text = "LogInfoCheck", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.LogWarnCheck = New CheckBox With {.Name = "LogWarnCheck", .Text = "LogWarnCheck", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.LogErrorCheck = New CheckBox With {.Name = "LogErrorCheck", .Text = "LogErrorCheck", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.LimitsGroup = New GroupBox With {.Name = "LimitsGroup", .Text = "LimitsGroup", .Location = New Point(620, 244), .Size = New Size(282, 170)}
        Me.MaxSizeText = New TextBox With {.Name = "MaxSizeText", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.MaxCountText = New TextBox With {.Name = "MaxCountText", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.MinIntervalText = New TextBox With {.Name = "MinIntervalText", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.MaxIntervalText = New TextBox With {.Name = "MaxIntervalText", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.TimeoutText = New TextBox With {.Name = "TimeoutText", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.MaxSizeLabel = New Label With {.Name = "MaxSizeLabel", .Text = "MaxSizeLabel", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.MaxCountLabel = New Label With {.Name = "MaxCountLabel", .Text = "MaxCountLabel", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.MinIntervalLabel = New Label With {.Name = "MinIntervalLabel", .Text = "MinIntervalLabel", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.MaxIntervalLabel = New Label With {.Name = "MaxIntervalLabel", .Text = "MaxIntervalLabel", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.TimeoutUnitLabel = New Label With {.Name = "TimeoutUnitLabel", .Text = "TimeoutUnitLabel", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.ScheduleGroup = New GroupBox With {.Name = "ScheduleGroup", .Text = "ScheduleGroup", .Location = New Point(12, 368), .Size = New Size(418, 170)}
        Me.DayCombo = New ComboBox With {.Name = "DayCombo", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.HourCombo = New ComboBox With {.Name = "HourCombo", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.MinuteCombo = New ComboBox With {.Name = "MinuteCombo", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.MonthCombo = New ComboBox With {.Name = "MonthCombo", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.YearCombo = New ComboBox With {.Name = "YearCombo", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.SaveButton = New Button With {.Name = "SaveButton", .Text = "SaveButton", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.ResetButton = New Button With {.Name = "ResetButton", .Text = "ResetButton", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.TestButton = New Button With {.Name = "TestButton", .Text = "TestButton", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.HelpDialogButton = New Button With {.Name = "HelpDialogButton", .Text = "HelpDialogButton", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.DayLabel = New Label With {.Name = "DayLabel", .Text = "DayLabel", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.HourLabel = New Label With {.Name = "HourLabel", .Text = "HourLabel", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.MinuteLabel = New Label With {.Name = "MinuteLabel", .Text = "MinuteLabel", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.MonthLabel = New Label With {.Name = "MonthLabel", .Text = "MonthLabel", .Location = New Point(280, 20), .Size = New Size(130, 22)}
        Me.YearLabel = New Label With {.Name = "YearLabel", .Text = "YearLabel", .Location = New Point(280, 44), .Size = New Size(130, 22)}
        Me.EnabledCheck = New CheckBox With {.Name = "EnabledCheck", .Text = "EnabledCheck", .Location = New Point(280, 68), .Size = New Size(130, 22)}
        Me.ConnectionGroup.Controls.AddRange(New Control() {Me.MachineNameText, Me.UserNameText, Me.BrowseButton, Me.PasswordLabel})
        Me.OptionsGroup.Controls.AddRange(New Control() {Me.PathText, Me.FileText, Me.FileLabel, Me.PathLabel})
        Me.PathGroup.Controls.AddRange(New Control() {Me.OutputText, Me.OutputLabel, Me.StatusLabel, Me.TimeoutLabel, Me.RetryLabel})
        Me.ButtonPanel.Controls.AddRange(New Control() {Me.OkButton, Me.CancelDialogButton, Me.ApplyButton, Me.VerboseCheck})
        Me.FlagsGroup.Controls.AddRange(New Control() {Me.ReadFlag, Me.WriteFlag, Me.ExecuteFlag, Me.DependencyFlag, Me.RecoveryFlag, Me.DelayedFlag, Me.InteractiveFlag})
        Me.RecoveryGroup.Controls.AddRange(New Control() {Me.StartOnBootCheck, Me.StopOnExitCheck, Me.LogEnabledCheck, Me.TraceCheck, Me.RetryCheck, Me.NotifyCheck, Me.EncryptCheck, Me.CompressCheck, Me.BackupCheck, Me.HiddenCheck, Me.ReadOnlyCheck, Me.ArchiveCheck})
        Me.AuditGroup.Controls.AddRange(New Control() {Me.AuditReadCheck, Me.AuditWriteCheck, Me.AuditDeleteCheck})
        Me.AlertGroup.Controls.AddRange(New Control() {Me.AlertEmailCheck, Me.AlertSoundCheck, Me.AlertPopupCheck})
        Me.LogGroup.Controls.AddRange(New Control() {Me.LogInfoCheck, Me.LogWarnCheck, Me.LogErrorCheck})
        Me.LimitsGroup.Controls.AddRange(New Control() {Me.MaxSizeText, Me.MaxCountText, Me.MinIntervalText, Me.MaxIntervalText, Me.TimeoutText, Me.MaxSizeLabel, Me.MaxCountLabel, Me.MinIntervalLabel, Me.MaxIntervalLabel, Me.TimeoutUnitLabel})
        Me.ScheduleGroup.Controls.AddRange(New Control() {Me.DayCombo, Me.HourCombo, Me.MinuteCombo, Me.MonthCombo, Me.YearCombo, Me.SaveButton, Me.ResetButton, Me.TestButton, Me.HelpDialogButton, Me.DayLabel, Me.HourLabel, Me.MinuteLabel, Me.MonthLabel, Me.YearLabel, Me.EnabledCheck})
        Me.Name = "OptionsForm4"
        Me.Text = "OptionsForm4"
        Me.ClientSize = New Size(930, 550)
        Me.Controls.AddRange(New Control() {Me.ServiceNameCombo, Me.ServiceTypeCombo, Me.AutoStartCheck, Me.ServiceNameLabel, Me.MachineLabel, Me.ConnectionGroup, Me.OptionsGroup, Me.PathGroup, Me.ButtonPanel, Me.FlagsGroup, Me.RecoveryGroup, Me.AuditGroup, Me.AlertGroup, Me.LogGroup, Me.LimitsGroup, Me.ScheduleGroup})
    End Sub
End Class
