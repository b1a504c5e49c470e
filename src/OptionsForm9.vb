Option Explicit On
Option Strict On
Imports ADODB
Imports System.Data.SqlClient
Imports System.Net.Sockets

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class OptionsForm9
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    Public ToolTip As System.Windows.Forms.ToolTip

    'Descartar los recursos que se estén utilizando
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose; on the finalizer path they may
        ' already have been finalized, so they are left alone.
        If disposing Then
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        ' The base call runs on both paths so the form's own window handle and child controls are
        ' always released.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls; assigning a new control to a field
    ''' moves its handlers from the old control to the new one.
    ''' </summary>
    Public WithEvents ServiceNameBox As System.Windows.Forms.TextBox
    Public WithEvents DisplayNameBox As System.Windows.Forms.TextBox
    Public WithEvents ActionButton As System.Windows.Forms.Button
    Public WithEvents StatusLabel As System.Windows.Forms.Label
    Public WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Public WithEvents PathBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can attach to this dialog's events.
    ''' </summary>
    Public OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Public WithEvents NameLabel As System.Windows.Forms.Label
    Public WithEvents DescriptionLabel As System.Windows.Forms.Label
    Public WithEvents DisplayNameLabel As System.Windows.Forms.Label
    Public WithEvents StartTypeLabel As System.Windows.Forms.Label
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents AutoStartCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ServiceTypeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ServiceTypeOption1 As System.Windows.Forms.CheckBox
    Friend WithEvents ServiceTypeOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents ServiceTypeOption3 As System.Windows.Forms.CheckBox
    Friend WithEvents ServiceTypeOption4 As System.Windows.Forms.CheckBox
    Friend WithEvents ServiceTypeOption5 As System.Windows.Forms.CheckBox
    Friend WithEvents ServiceTypeOption6 As System.Windows.Forms.CheckBox
    Friend WithEvents ServiceTypeOption7 As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorControlGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ErrorControlOption1 As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorControlOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorControlOption3 As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorControlOption4 As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorControlOption5 As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorControlOption6 As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorControlOption7 As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorControlOption8 As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorControlOption9 As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorControlOption10 As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorControlOption11 As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorControlOption12 As System.Windows.Forms.CheckBox
    Friend WithEvents ControlsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ControlOption1 As System.Windows.Forms.CheckBox
    Friend WithEvents ControlOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents ControlOption3 As System.Windows.Forms.CheckBox
    Friend WithEvents ControlOption4 As System.Windows.Forms.CheckBox
    Friend WithEvents StateGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StateOption1 As System.Windows.Forms.CheckBox
    Friend WithEvents StateOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents StateOption3 As System.Windows.Forms.CheckBox
    Friend WithEvents DependencyGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DependencyOption1 As System.Windows.Forms.CheckBox
    Friend WithEvents DependencyOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents DependencyOption3 As System.Windows.Forms.CheckBox
    Friend WithEvents ConfigGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ConfigValueBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ConfigValueBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ConfigValueBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ConfigValueBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ConfigValueBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ConfigLabel1 As System.Windows.Forms.Label
    Friend WithEvents ConfigLabel2 As System.Windows.Forms.Label
    Friend WithEvents ConfigLabel3 As System.Windows.Forms.Label
    Friend WithEvents ConfigLabel4 As System.Windows.Forms.Label
    Friend WithEvents ConfigLabel5 As System.Windows.Forms.Label
    Friend WithEvents AccountGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AccountCombo1 As System.Windows.Forms.ComboBox
    Friend WithEvents AccountCombo2 As System.Windows.Forms.ComboBox
    Friend WithEvents AccountCombo3 As System.Windows.Forms.ComboBox
    Friend WithEvents AccountCombo4 As System.Windows.Forms.ComboBox
    Friend WithEvents AccountCombo5 As System.Windows.Forms.ComboBox
    Friend WithEvents AccountButton1 As System.Windows.Forms.Button
    Friend WithEvents AccountButton2 As System.Windows.Forms.Button
    Friend WithEvents AccountButton3 As System.Windows.Forms.Button
    Friend WithEvents AccountButton4 As System.Windows.Forms.Button
    Friend WithEvents AccountLabel1 As System.Windows.Forms.Label
    Friend WithEvents AccountLabel2 As System.Windows.Forms.Label
    Friend WithEvents AccountLabel3 As System.Windows.Forms.Label
    Friend WithEvents AccountLabel4 As System.Windows.Forms.Label
    Friend WithEvents AccountLabel5 As System.Windows.Forms.Label
    Friend WithEvents RecoveryGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RecoveryOption1 As System.Windows.Forms.CheckBox
    Friend WithEvents RecoveryOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents TriggerGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TriggerBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TriggerBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TriggerBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TriggerBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TriggerBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TriggerLabel1 As System.Windows.Forms.Label
    Friend WithEvents TriggerLabel2 As System.Windows.Forms.Label
    Friend WithEvents TriggerLabel3 As System.Windows.Forms.Label
    Friend WithEvents TriggerLabel4 As System.Windows.Forms.Label
    Friend WithEvents TriggerLabel5 As System.Windows.Forms.Label

    'Declaraciones de variables y funciones(apis)
    Private _tagValue As Object
    Private _dataTag As Object
    Private _statusText As String
    ''' <summary>
    ''' These ADODB objects are created when the form is constructed, before InitializeComponent
    ''' runs, whether or not the database is ever used.
    ''' </summary>
    Private _dbConnection As New ADODB.Connection
    Private _dbCommand As New ADODB.Command
    Private _dbRecordset As New ADODB.Recordset
    Private _isLoaded, _isBusy As Boolean
    Private _serviceName As String
    Private _serviceDisplayName As String
    Private _binaryPath As String
    Private _serviceDescription As String
    Private _startAccountName As String
    Private _dependencyList As String

    ''' <summary>
    ''' Declare without a charset modifier marshals strings as ANSI, which matches the "A" entry
    ''' points used here.
    ''' </summary>
    Private Declare Function ShellExecuteA Lib "shell32.dll" (ByVal Hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    ''' <summary>
    ''' Every nonzero handle returned by OpenSCManagerA or OpenServiceA must be closed here; the
    ''' manager handle should be closed after the service handles opened from it.
    ''' </summary>
    Private Declare Function CloseServiceHandle Lib "advapi32.dll" (ByVal hSCObject As Integer) As Integer 'Este Api cierra la conexión con el servicio
    ''' <summary>
    ''' Returns nonzero on success and fills the ServiceStatus structure passed by reference.
    ''' </summary>
    Private Declare Function QueryServiceStatus Lib "advapi32.dll" (ByVal hService As Integer, ByRef lpServiceStatus As ServiceStatus) As Integer '- Este Api captura el estado actual del servicio
    ''' <summary>
    ''' The manager handle must come from OpenSCManagerA; a zero result means the service could not
    ''' be opened with the requested access.
    ''' </summary>
    Private Declare Function OpenServiceA Lib "advapi32.dll" (ByVal hSCManager As Integer, ByVal lpServiceName As String, ByVal dwDesiredAccess As Integer) As Integer
    ''' <summary>
    ''' Passing Nothing for the machine and database names opens the active service database on the
    ''' local machine.
    ''' </summary>
    Private Declare Function OpenSCManagerA Lib "advapi32.dll" (ByVal lpMachineName As String, ByVal lpDatabaseName As String, ByVal dwDesiredAccess As Integer) As Integer 'Este Api abre la conexión con el controlador de servicios
    ''' <summary>
    ''' Pass the first element of a byte array, since ByRef Byte sends its address. If cbBufSize is
    ''' too small the call fails and pcbBytesNeeded holds the required size. The text fields in the
    ''' result point into this same buffer, so it must stay alive while they are read.
    ''' </summary>
    Private Declare Function QueryServiceConfigA Lib "advapi32.dll" (ByVal hService As Integer, ByRef lpServiceConfig As Byte, ByVal cbBufSize As Integer, ByRef pcbBytesNeeded As Integer) As Integer
    ''' <summary>
    ''' Copies the ANSI text at address lpChain2 into lpChain1, which must already hold enough
    ''' characters for the text and its terminator.
    ''' </summary>
    Private Declare Function lstrcpyA Lib "kernel32" (ByVal lpChain1 As String, ByVal lpChain2 As Integer) As Integer

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.ToolTip = New ToolTip(Me._components)
        Me.ServiceNameBox = New TextBox With {.Name = "ServiceNameBox", .Location = New Point(12, 12), .Size = New Size(130, 22)}
        Me.DisplayNameBox = New TextBox With {.Name = "DisplayNameBox", .Location = New Point(164, 12), .Size = New Size(130, 22)}
        Me.ActionButton = New Button With {.Name = "ActionButton", .Text = "ActionButton", .Location = New Point(316, 12), .Size = New Size(130, 22)}
        Me.StatusLabel = New Label With {.Name = "StatusLabel", .Text = "StatusLabel", .Location = New Point(468, 12), .Size = New Size(130, 22)}
        Me.OptionsGroup = New GroupBox With {.Name = "OptionsGroup", .Text = "OptionsGroup", .Location = New Point(620, 12), .Size = New Size(146, 146)}
        Me.PathBox = New TextBox With {.Name = "PathBox", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.OpenFileDialog = New OpenFileDialog
        Me.NameLabel = New Label With {.Name = "NameLabel", .Text = "NameLabel", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.DescriptionLabel = New Label With {.Name = "DescriptionLabel", .Text = "DescriptionLabel", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.DisplayNameLabel = New Label With {.Name = "DisplayNameLabel", .Text = "DisplayNameLabel", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.StartTypeLabel = New Label With {.Name = "StartTypeLabel", .Text = "StartTypeLabel", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.ButtonPanel = New Panel With {.Name = "ButtonPanel", .Location = New Point(772, 12), .Size = New Size(146, 110)}
        Me.BrowseButton = New Button With {.Name = "BrowseButton", .Text = "BrowseButton", .Location = New Point(8, 8), .Size = New Size(130, 22)}
        Me.StartButton = New Button With {.Name = "StartButton", .Text = "StartButton", .Location = New Point(8, 32), .Size = New Size(130, 22)}
        Me.StopButton = New Button With {.Name = "StopButton", .Text = "StopButton", .Location = New Point(8, 56), .Size = New Size(130, 22)}
        Me.AutoStartCheck = New CheckBox With {.Name = "AutoStartCheck", .Text = "AutoStartCheck", .Location = New Point(8, 80), .Size = New Size(130, 22)}
        Me.ServiceTypeGroup = New GroupBox With {.Name = "ServiceTypeGroup", .Text = "ServiceTypeGroup", .Location = New Point(12, 40), .Size = New Size(282, 170)}
        Me.ServiceTypeOption1 = New CheckBox With {.Name = "ServiceTypeOption1", .Text = "ServiceTypeOption1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.ServiceTypeOption2 = New CheckBox With {.Name = "ServiceTypeOption2", .Text = "ServiceTypeOption2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.ServiceTypeOption3 = New CheckBox With {.Name = "ServiceTypeOption3", .Text = "ServiceTypeOption3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ServiceTypeOption4 = New CheckBox With {.Name = "ServiceTypeOption4", .Text = "ServiceTypeOption4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.ServiceTypeOption5 = New CheckBox With {.Name = "ServiceTypeOption5", .Text = "ServiceTypeOption5", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.ServiceTypeOption6 = New CheckBox With {.Name = "ServiceTypeOption6", .Text = "ServiceTypeOption6", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.ServiceTypeOption7 = New CheckBox With {.Name = "ServiceTypeOption7", .Text = "ServiceTypeOption7", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.ErrorControlGroup = New GroupBox With {.Name = "ErrorControlGroup", .Text = "ErrorControlGroup", .Location = New Point(316, 40), .Size = New Size(282, 170)}
        Me.ErrorControlOption1 = New CheckBox With {.Name = "ErrorControlOption1", .Text = "ErrorControlOption1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.ErrorControlOption2 = New CheckBox With {.Name = "ErrorControlOption2", .Text = "ErrorControlOption2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.ErrorControlOption3 = New CheckBox With {.Name = "ErrorControlOption3", .Text = "ErrorControlOption3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ErrorControlOption4 = New CheckBox With {.Name = "ErrorControlOption4", .Text = "ErrorControlOption4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.ErrorControlOption5 = New CheckBox With {.Name = "ErrorControlOption5", .Text = "ErrorControlOption5", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.ErrorControlOption6 = New CheckBox With {.Name = "ErrorControlOption6", .Text = "ErrorControlOption6", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.ErrorControlOption7 = New CheckBox With {.Name = "ErrorControlOption7", .Text = "ErrorControlOption7", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.ErrorControlOption8 = New CheckBox With {.Name = "ErrorControlOption8", .Text = "ErrorControlOption8", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.ErrorControlOption9 = New CheckBox With {.Name = "ErrorControlOption9", .Text = "ErrorControlOption9", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.ErrorControlOption10 = New CheckBox With {.Name = "ErrorControlOption10", .Text = "ErrorControlOption10", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.ErrorControlOption11 = New CheckBox With {.Name = "ErrorControlOption11", .Text = "ErrorControlOption11", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.ErrorControlOption12 = New CheckBox With {.Name = "ErrorControlOption12", .Text = "ErrorControlOption12", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.ControlsGroup = New GroupBox With {.Name = "ControlsGroup", .Text = "ControlsGroup", .Location = New Point(772, 128), .Size = New Size(146, 122)}
        Me.ControlOption1 = New CheckBox With {.Name = "ControlOption1", .Text = "ControlOption1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.ControlOption2 = New CheckBox With {.Name = "ControlOption2", .Text = "ControlOption2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.ControlOption3 = New CheckBox With {.Name = "ControlOption3", .Text = "ControlOption3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ControlOption4 = New CheckBox With {.Name = "ControlOption4", .Text = "ControlOption4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.StateGroup = New GroupBox With {.Name = "StateGroup", .Text = "StateGroup", .Location = New Point(620, 164), .Size = New Size(146, 98)}
        Me.StateOption1 = New CheckBox With {.Name = "StateOption1", .Text = "StateOption1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.StateOption2 = New CheckBox With {.Name = "StateOption2", .Text = "StateOption2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.StateOption3 = New CheckBox With {.Name = "StateOption3", .Text = "StateOption3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.DependencyGroup = New GroupBox With {.Name = "DependencyGroup", .Text = "DependencyGroup", .Location = New Point(12, 216), .Size = New Size(146, 98)}
        Me.DependencyOption1 = New CheckBox With {.Name = "DependencyOption1", .Text = "DependencyOption1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.DependencyOption2 = New CheckBox With {.Name = "DependencyOption2", .Text = "DependencyOption2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.DependencyOption3 = New CheckBox With {.Name = "DependencyOption3", .Text = "DependencyOption3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ConfigGroup = New GroupBox With {.Name = "ConfigGroup", .Text = "ConfigGroup", .Location = New Point(164, 216), .Size = New Size(282, 170)}
        Me.ConfigValueBox1 = New TextBox With {.Name = "ConfigValueBox1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.ConfigValueBox2 = New TextBox With {.Name = "ConfigValueBox2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.ConfigValueBox3 = New TextBox With {.Name = "ConfigValueBox3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ConfigValueBox4 = New TextBox With {.Name = "ConfigValueBox4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.ConfigValueBox5 = New TextBox With {.Name = "ConfigValueBox5", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.ConfigLabel1 = New Label With {.Name = "ConfigLabel1", .Text = "ConfigLabel1", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.ConfigLabel2 = New Label With {.Name = "ConfigLabel2", .Text = "ConfigLabel2", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.ConfigLabel3 = New Label With {.Name = "ConfigLabel3", .Text = "ConfigLabel3", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.ConfigLabel4 = New Label With {.Name = "ConfigLabel4", .Text = "ConfigLabel4", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.ConfigLabel5 = New Label With {.Name = "ConfigLabel5", .Text = "ConfigLabel5", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.AccountGroup = New GroupBox With {.Name = "AccountGroup", .Text = "AccountGroup", .Location = New Point(468, 268), .Size = New Size(418, 170)}
        Me.AccountCombo1 = New ComboBox With {.Name = "AccountCombo1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.AccountCombo2 = New ComboBox With {.Name = "AccountCombo2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.AccountCombo3 = New ComboBox With {.Name = "AccountCombo3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.AccountCombo4 = New ComboBox With {.Name = "AccountCombo4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.AccountCombo5 = New ComboBox With {.Name = "AccountCombo5", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.AccountButton1 = New Button With {.Name = "AccountButton1", .Text = "AccountButton1", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.AccountButton2 = New Button With {.Name = "AccountButton2", .Text = "AccountButton2", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.AccountButton3 = New Button With {.Name = "AccountButton3", .Text = "AccountButton3", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.AccountButton4 = New Button With {.Name = "AccountButton4", .Text = "AccountButton4", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.AccountLabel1 = New Label With {.Name = "AccountLabel1", .Text = "AccountLabel1", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.AccountLabel2 = New Label With {.Name = "AccountLabel2", .Text = "AccountLabel2", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.AccountLabel3 = New Label With {.Name = "AccountLabel3", .Text = "AccountLabel3", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.AccountLabel4 = New Label With {.Name = "AccountLabel4", .Text = "AccountLabel4", .Location = New Point(280, 20), .Size = New Size(130, 22)}
        Me.AccountLabel5 = New Label With {.Name = "AccountLabel5", .Text = "AccountLabel5", .Location = New Point(280, 44), .Size = New Size(130, 22)}
        Me.RecoveryGroup = New GroupBox With {.Name = "RecoveryGroup", .Text = "RecoveryGroup", .Location = New Point(12, 320), .Size = New Size(146, 74)}
        Me.RecoveryOption1 = New CheckBox With {.Name = "RecoveryOption1", .Text = "RecoveryOption1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.RecoveryOption2 = New CheckBox With {.Name = "RecoveryOption2", .Text = "RecoveryOption2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.TriggerGroup = New GroupBox With {.Name = "TriggerGroup", .Text = "TriggerGroup", .Location = New Point(164, 392), .Size = New Size(282, 170)}
        Me.TriggerBox1 = New TextBox With {.Name = "TriggerBox1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.TriggerBox2 = New TextBox With {.Name = "TriggerBox2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.TriggerBox3 = New TextBox With {.Name = "TriggerBox3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.TriggerBox4 = New TextBox With {.Name = "TriggerBox4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.TriggerBox5 = New TextBox With {.Name = "TriggerBox5", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.TriggerLabel1 = New Label With {.Name = "TriggerLabel1", .Text = "TriggerLabel1", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.TriggerLabel2 = New Label With {.Name = "TriggerLabel2", .Text = "TriggerLabel2", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.TriggerLabel3 = New Label With {.Name = "TriggerLabel3", .Text = "TriggerLabel3", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.TriggerLabel4 = New Label With {.Name = "TriggerLabel4", .Text = "TriggerLabel4", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.TriggerLabel5 = New Label With {.Name = "TriggerLabel5", .Text = "TriggerLabel5", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.OptionsGroup.Controls.AddRange(New Control() {Me.PathBox, Me.NameLabel, Me.DescriptionLabel, Me.DisplayNameLabel, Me.StartTypeLabel})
        Me.ButtonPanel.Controls.AddRange(New Control() {Me.BrowseButton, Me.StartButton, Me.StopButton, Me.AutoStartCheck})
        Me.ServiceTypeGroup.Controls.AddRange(New Control() {Me.ServiceTypeOption1, Me.ServiceTypeOption2, Me.ServiceTypeOption3, Me.ServiceTypeOption4, Me.ServiceTypeOption5, Me.ServiceTypeOption6, Me.ServiceTypeOption7})
        Me.ErrorControlGroup.Controls.AddRange(New Control() {Me.ErrorControlOption1, Me.ErrorControlOption2, Me.ErrorControlOption3, Me.ErrorControlOption4, Me.ErrorControlOption5, Me.ErrorControlOption6, Me.ErrorControlOption7, Me.ErrorControlOption8, Me.ErrorControlOption9, Me.ErrorControlOption10, Me.ErrorControlOption11, Me.ErrorControlOption12})
        Me.ControlsGroup.Controls.AddRange(New Control() {Me.ControlOption1, Me.ControlOption2, Me.ControlOption3, Me.ControlOption4})
        Me.StateGroup.Controls.AddRange(New Control() {Me.StateOption1, Me.StateOption2, Me.StateOption3})
        Me.DependencyGroup.Controls.AddRange(New Control() {Me.DependencyOption1, Me.DependencyOption2, Me.DependencyOption3})
        Me.ConfigGroup.Controls.AddRange(New Control() {Me.ConfigValueBox1, Me.ConfigValueBox2, Me.ConfigValueBox3, Me.ConfigValueBox4, Me.ConfigValueBox5, Me.ConfigLabel1, Me.ConfigLabel2, Me.ConfigLabel3, Me.ConfigLabel4, Me.ConfigLabel5})
        Me.AccountGroup.Controls.AddRange(New Control() {Me.AccountCombo1, Me.AccountCombo2, Me.AccountCombo3, Me.AccountCombo4, Me.AccountCombo5, Me.AccountButton1, Me.AccountButton2, Me.AccountButton3, Me.AccountButton4, Me.AccountLabel1, Me.AccountLabel2, Me.AccountLabel3, Me.AccountLabel4, Me.AccountLabel5})
        Me.RecoveryGroup.Controls.AddRange(New Control() {Me.RecoveryOption1, Me.RecoveryOption2})
        Me.TriggerGroup.Controls.AddRange(New Control() {Me.TriggerBox1, Me.TriggerBox2, Me.TriggerBox3, Me.TriggerBox4, Me.TriggerBox5, Me.TriggerLabel1, Me.TriggerLabel2, Me.TriggerLabel3, Me.TriggerLabel4, Me.TriggerLabel5})
        Me.Name = "OptionsForm9"
        Me.Text = "OptionsForm9"
        Me.ClientSize = New Size(930, 574)
        Me.Controls.AddRange(New Control() {Me.ServiceNameBox, Me.DisplayNameBox, Me.ActionButton, Me.StatusLabel, Me.OptionsGroup, Me.ButtonPanel, Me.ServiceTypeGroup, Me.ErrorControlGroup, Me.ControlsGroup, Me.StateGroup, Me.DependencyGroup, Me.ConfigGroup, Me.AccountGroup, Me.RecoveryGroup, Me.TriggerGroup})
    End Sub
End Class
