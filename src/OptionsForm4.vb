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
    Public WithEvents ServiceNameCombo As System.Windows.Forms.ComboBox
    Public WithEvents ServiceTypeCombo As System.Windows.Forms.ComboBox
    Public WithEvents AutoStartCheck As System.Windows.Forms.CheckBox
    Public WithEvents ServiceNameLabel As System.Windows.Forms.Label
    Public WithEvents MachineLabel As System.Windows.Forms.Label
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
    Public SourceFileDialog As System.Windows.Forms.OpenFileDialog
    Public WithEvents OutputLabel As System.Windows.Forms.Label
    Public WithEvents StatusLabel As System.Windows.Forms.Label
    Public WithEvents TimeoutLabel As System.Windows.Forms.Label
    Public WithEvents RetryLabel As System.Windows.Forms.Label
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelDialogButton As System.Windows.Forms.Button
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents VerboseCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FlagsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ReadFlag As System.Windows.Forms.CheckBox
    Friend WithEvents WriteFlag As System.Windows.Forms.CheckBox
    Friend WithEvents ExecuteFlag As System.Windows.Forms.CheckBox
    Friend WithEvents DependencyFlag As System.Windows.Forms.CheckBox
    Friend WithEvents RecoveryFlag As System.Windows.Forms.CheckBox
    Friend WithEvents DelayedFlag As System.Windows.Forms.CheckBox
    Friend WithEvents InteractiveFlag As System.Windows.Forms.CheckBox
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
    Dim _startType As String
    Dim _binaryPath As String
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

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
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

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose. During finalization they may
        ' already have been collected.
        If disposing Then

            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        ' The base class always runs last, whether or not disposing is set.
        MyBase.Dispose(disposing)
    End Sub

End Class
