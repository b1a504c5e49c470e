<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class MainForm5
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Public _toolTip As System.Windows.Forms.ToolTip
    Public _openFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents _actionPanel As System.Windows.Forms.Panel
    Friend WithEvents _applyButton As System.Windows.Forms.Button
    Friend WithEvents _lookupLabel As System.Windows.Forms.Label
    Friend WithEvents _timeoutValueLabel As System.Windows.Forms.Label
    Friend WithEvents _retryLabel As System.Windows.Forms.Label
    Friend WithEvents _tagLabel As System.Windows.Forms.Label
    Friend WithEvents _comboGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _serviceTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _startTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _errorControlCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _groupCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _sidTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _queryButton As System.Windows.Forms.Button
    Friend WithEvents _openButton As System.Windows.Forms.Button
    Friend WithEvents _closeButton As System.Windows.Forms.Button
    Friend WithEvents _refreshButton As System.Windows.Forms.Button
    Friend WithEvents _statusValueLabel As System.Windows.Forms.Label
    Friend WithEvents _pidLabel As System.Windows.Forms.Label
    Friend WithEvents _flagsLabel As System.Windows.Forms.Label
    Friend WithEvents _exitCodeLabel As System.Windows.Forms.Label
    Friend WithEvents _checkpointLabel As System.Windows.Forms.Label
    Friend WithEvents _advancedGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _delayedOnlyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _preserveCheck As System.Windows.Forms.CheckBox

    Private _managerHandle As Object
    Private _serviceHandle As Object
    Private _machineName As String
    Private _dbConnection As ADODB.Connection = New ADODB.Connection
    Private _dbCommand As ADODB.Command = New ADODB.Command
    Private _dbRecordset As ADODB.Recordset = New ADODB.Recordset
    Private _isLoading As Boolean
    Private _isDirty As Boolean
    Private _serviceName As String
    Private _displayName As String
    Private _binaryPath As String
    Private _account As String
    Private _dependencies As String
    Private _description As String

    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    Private Declare Function CloseServiceHandle Lib "advapi32.dll" (ByVal hSCObject As Integer) As Integer
    Private Declare Function QueryServiceStatus Lib "advapi32.dll" (ByVal hService As Integer, ByRef lpServiceStatus As ServiceStatus) As Integer
    Private Declare Function OpenService Lib "advapi32.dll" Alias "OpenServiceA" (ByVal hSCManager As Integer, ByVal lpServiceName As String, ByVal dwDesiredAccess As Integer) As Integer
    Private Declare Function OpenServiceManager Lib "advapi32.dll" Alias "OpenSCManagerA" (ByVal lpMachineName As String, ByVal lpDatabaseName As String, ByVal dwDesiredAccess As Integer) As Integer
    Private Declare Function QueryServiceConfig Lib "advapi32.dll" Alias "QueryServiceConfigA" (ByVal hService As Integer, ByRef lpServiceConfig As Byte, ByVal cbBufSize As Integer, ByRef pcbBytesNeeded As Integer) As Integer
    Private Declare Function lstrcpy Lib "kernel32" Alias "lstrcpyA" (ByVal lpString1 As String, ByVal lpString2 As Integer) As Integer

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If _components IsNot Nothing Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
