Imports System.ComponentModel
Imports ADODB

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Public HintToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' With WithEvents, a Handles clause attaches when this field is assigned. Assigning a
    ''' different control moves the handler to it, and setting the field to Nothing detaches it.
    ''' </summary>
    Public WithEvents _inputTextBox As System.Windows.Forms.TextBox
    Public WithEvents _statusLabel As System.Windows.Forms.Label
    Public WithEvents _hintLabel As System.Windows.Forms.Label
    Public WithEvents _titleLabel As System.Windows.Forms.Label
    Public WithEvents _footerLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend members are reachable from anywhere in this assembly. The Public fields above are
    ''' also reachable from outside it.
    ''' </summary>
    Friend WithEvents _buttonPanel As System.Windows.Forms.Panel
    Friend WithEvents _okButton As System.Windows.Forms.Button
    Friend WithEvents _resetButton As System.Windows.Forms.Button
    Friend WithEvents _refreshButton As System.Windows.Forms.Button
    Friend WithEvents _clearButton As System.Windows.Forms.Button
    Friend WithEvents _sourceLabel1 As System.Windows.Forms.Label
    Friend WithEvents _sourceLabel2 As System.Windows.Forms.Label
    Friend WithEvents _sourceLabel3 As System.Windows.Forms.Label
    Friend WithEvents _sourceLabel4 As System.Windows.Forms.Label
    Friend WithEvents _sourceLabel5 As System.Windows.Forms.Label
    Friend WithEvents _advancedGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _advancedOption1 As System.Windows.Forms.CheckBox
    Friend WithEvents _advancedOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents _modeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _modeRadio1 As System.Windows.Forms.RadioButton
    Friend WithEvents _modeRadio2 As System.Windows.Forms.RadioButton
    Friend WithEvents _targetGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _targetBox1 As System.Windows.Forms.TextBox
    Friend WithEvents _targetBox2 As System.Windows.Forms.TextBox
    Friend WithEvents _targetBox3 As System.Windows.Forms.TextBox
    Friend WithEvents _targetLabel1 As System.Windows.Forms.Label
    Friend WithEvents _targetLabel2 As System.Windows.Forms.Label
    Friend WithEvents _targetLabel3 As System.Windows.Forms.Label
    Friend WithEvents _outputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _outputLabel As System.Windows.Forms.Label
    Friend WithEvents _outputBox As System.Windows.Forms.TextBox
    Friend WithEvents _outputCaption As System.Windows.Forms.Label
    Friend WithEvents _outputCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _formatLabel As System.Windows.Forms.Label
    Friend WithEvents _formatBox As System.Windows.Forms.TextBox
    Friend WithEvents _formatLabel1 As System.Windows.Forms.Label
    Friend WithEvents _formatLabel2 As System.Windows.Forms.Label
    Friend WithEvents _formatCombo1 As System.Windows.Forms.ComboBox
    Friend WithEvents _formatCombo2 As System.Windows.Forms.ComboBox
    Friend WithEvents _notesBox As System.Windows.Forms.TextBox
    Friend WithEvents _previewButton As System.Windows.Forms.Button
    Friend WithEvents _exportButton As System.Windows.Forms.Button
    Friend WithEvents _typeCombo1 As System.Windows.Forms.ComboBox
    Friend WithEvents _typeCombo2 As System.Windows.Forms.ComboBox
    Friend WithEvents _typeCombo3 As System.Windows.Forms.ComboBox
    Friend WithEvents _testButton As System.Windows.Forms.Button
    Friend WithEvents _footnoteLabel1 As System.Windows.Forms.Label
    Friend WithEvents _footnoteLabel2 As System.Windows.Forms.Label
    Friend WithEvents _footnoteLabel3 As System.Windows.Forms.Label
    Friend WithEvents _footnoteLabel4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Field initializers run before the constructor body, so these three ADO objects exist before
    ''' InitializeComponent. Each form instance creates its own connection, command and recordset.
    ''' None of them is opened here.
    ''' </summary>
    Private _dbConnection As Connection = New ConnectionClass
    Private _dbCommand As Command = New CommandClass
    Private _dbRecordset As Recordset = New RecordsetClass
    ''' <summary>
    ''' These settings are Public fields, so any code holding the form can read or overwrite them at
    ''' any time. Nothing in this class checks or normalises their values. For example, it does not
    ''' check that UserId and Password are set when UseIntegratedSecurity is False.
    ''' </summary>
    Public ServerName As String
    Private _isInitialized As Boolean
    Private _isBusy As Boolean
    Public DatabaseName As String
    Public UseIntegratedSecurity As Boolean
    Public UserId As String
    Public Password As String
    Public EnableLogging As Boolean
    Public LogFilePath As String
    Public ExportFolder As String
    Public TemplateFile As String
    Public FilePrefix As String
    Public FileSuffix As String
    Private _connectionText As String
    Private _commandText As String
    Private _queryText As String
    Private _sourceFile As String
    Private _targetFile As String
    Private _errorText As String
    Private _statusText As String
    Private _lastQuery As String
    Private _tempPath As String

    ''' <summary>
    ''' Declared Ansi, so every string argument is converted to the system ANSI code page. A path or
    ''' verb with characters outside that code page does not reach the shell intact. ShellExecute
    ''' reports success with a return value greater than 32; smaller values are error codes.
    ''' </summary>
    Private Declare Ansi Function ShellExecuteA Lib "shell32.dll" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    ''' <summary>
    ''' Every control field is Nothing until InitializeComponent runs. Code that touches a control
    ''' must run after this call, not in a field initializer.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call, not for finalization. Other managed
        ' objects are released only on that path, because during finalization they may already be
        ' gone.
        If disposing Then
            ' The container is created only when the layout holds a component that needs one, such
            ' as the tooltip. It may therefore be Nothing.
            If _components IsNot Nothing Then
                _components.Dispose()
            End If
        End If
        ' The base call must run whether or not disposing is True, so the form still releases its
        ' window handle and child controls.
        MyBase.Dispose(disposing)
    End Sub
End Class
