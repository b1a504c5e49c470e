<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class DatabaseToolForm
    Inherits System.Windows.Forms.Form

    'Windows Form Designer için gerekli

    ''' <summary>
    ''' HelpToolTip, BrowseFileDialog and _components are not WithEvents, so no Handles clause can
    ''' bind to their events; use AddHandler instead.
    ''' </summary>
    Public HelpToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' OutputTextBox is a separate control from OutputTextBox1 to OutputTextBox3 in OutputGroup.
    ''' </summary>
    Public WithEvents OutputTextBox As System.Windows.Forms.TextBox
    Public BrowseFileDialog As System.Windows.Forms.OpenFileDialog
    Public WithEvents TitleLabel As System.Windows.Forms.Label
    Public WithEvents PathLabel As System.Windows.Forms.Label
    Public WithEvents ServerLabel As System.Windows.Forms.Label
    Public WithEvents DatabaseLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one moves its Handles
    ''' bindings to the new instance and drops them from the old one.
    ''' </summary>
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents ConnectButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents TrustedConnectionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ConnectionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OptionCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OptionCheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents TableGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TableCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TableCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TableCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TableCheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents ColumnGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ColumnCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ColumnCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ColumnCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents IndexGroup As System.Windows.Forms.GroupBox
    Friend WithEvents IndexCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents IndexCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents IndexCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents ValuesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ValueTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ValueTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ValueTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ValueTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ValueTextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ValueLabel1 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel2 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel3 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel4 As System.Windows.Forms.Label
    Friend WithEvents ValueLabel5 As System.Windows.Forms.Label
    Friend WithEvents ComboGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents HelpButton1 As System.Windows.Forms.Button
    Friend WithEvents InfoLabel1 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel2 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel3 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel4 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel5 As System.Windows.Forms.Label
    Friend WithEvents FilterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FilterCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents FilterCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ModeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ReadModeRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents WriteModeRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents OutputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OutputTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OutputTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents OutputTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents OutputLabel1 As System.Windows.Forms.Label
    Friend WithEvents OutputLabel2 As System.Windows.Forms.Label
    Friend WithEvents OutputLabel3 As System.Windows.Forms.Label
    Friend WithEvents LogGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ClearLogButton As System.Windows.Forms.Button
    Friend WithEvents LogTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LogTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LogLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' These are typed As Object, so member access on them is late bound and resolved at run time.
    ''' </summary>
    Private _pendingValue As Object
    Private _lastValue As Object
    Private _statusText As String
    ''' <summary>
    ''' The ADODB Connection, Command and Recordset are created here as fields, so each form has
    ''' exactly one of each before InitializeComponent runs. Dispose below only releases _components
    ''' and does not close these objects.
    ''' </summary>
    Private _dbConnection As New ADODB.Connection
    Private _dbCommand As New ADODB.Command
    Private _dbRecordset As New ADODB.Recordset
    ''' <summary>
    ''' These flags start as False until code sets them.
    ''' </summary>
    Private _isConnected As Boolean
    Private _isBusy As Boolean
    Private _serverName As String
    Private _databaseName As String
    Private _userName As String
    Private _password As String
    Private _filePath As String
    Private _sqlText As String

    ''' <summary>
    ''' Declared Ansi, so string arguments are marshaled in the system ANSI code page. File paths
    ''' with characters outside that code page may not reach the shell intact. A return value
    ''' greater than 32 means success; 32 or less is an error code.
    ''' </summary>
    Private Declare Ansi Function ShellExecuteA Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor and Dispose.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Dialog'u bırakmak için form tarafından bırakılır.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, and managed objects such as
        ' _components must not be touched.
        If disposing Then
            If _components IsNot Nothing Then
                _components.Dispose()
            End If
        End If
        ' This call must run on both paths. It releases the window handle and the child controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
