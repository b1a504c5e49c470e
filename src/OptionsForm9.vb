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

End Class
