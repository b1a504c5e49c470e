<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class EntryForm
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private _components As System.ComponentModel.IContainer
    Public HintTip As ToolTip
    Public WithEvents textBox01 As TextBox
    Public WithEvents textBox02 As TextBox
    Public WithEvents textBox03 As TextBox
    Public WithEvents textBox04 As TextBox
    Public WithEvents textBox05 As TextBox
    Public WithEvents textBox06 As TextBox
    Public WithEvents textBox07 As TextBox
    Public WithEvents textBox08 As TextBox
    Public WithEvents textBox09 As TextBox
    Public WithEvents textBox10 As TextBox
    Public WithEvents textBox11 As TextBox
    Public WithEvents textBox12 As TextBox
    Public WithEvents textBox13 As TextBox
    Public WithEvents textBox14 As TextBox
    Public WithEvents textBox15 As TextBox
    Public WithEvents textBox16 As TextBox
    Public WithEvents textBox17 As TextBox
    Public WithEvents textBox18 As TextBox
    Public WithEvents textBox19 As TextBox
    Public WithEvents textBox20 As TextBox
    Public WithEvents textBox21 As TextBox
    Public WithEvents textBox22 As TextBox
    Public WithEvents textBox23 As TextBox
    Public WithEvents comboBox01 As ComboBox
    Public WithEvents textBox24 As TextBox
    Public WithEvents textBox25 As TextBox
    Public WithEvents textBox26 As TextBox
    Public WithEvents textBox27 As TextBox
    Public WithEvents comboBox02 As ComboBox
    Public WithEvents label01 As Label
    Public WithEvents label02 As Label
    Public WithEvents label03 As Label
    Public WithEvents label04 As Label
    Public WithEvents label05 As Label
    Public WithEvents label06 As Label
    Public WithEvents label07 As Label
    Public WithEvents label08 As Label
    Public WithEvents label09 As Label
    Public WithEvents label10 As Label
    Public WithEvents label11 As Label
    Public WithEvents label12 As Label
    Friend WithEvents label13 As Label
    Friend WithEvents label14 As Label
    Friend WithEvents label15 As Label
    Friend WithEvents label16 As Label
    Friend WithEvents label17 As Label
    Friend WithEvents label18 As Label
    Friend WithEvents label19 As Label
    Friend WithEvents label20 As Label
    Friend WithEvents label21 As Label
    Friend WithEvents label22 As Label
    Friend WithEvents label23 As Label
    Friend WithEvents label24 As Label
    Friend WithEvents label25 As Label
    Friend WithEvents label26 As Label
    Friend WithEvents panel01 As Panel
    Friend WithEvents button01 As Button
    Friend WithEvents button02 As Button
    Friend WithEvents button03 As Button
    Friend WithEvents button04 As Button
    Friend WithEvents button05 As Button
    Friend WithEvents button06 As Button
    Friend WithEvents button07 As Button
    Friend WithEvents button08 As Button
    Friend WithEvents button09 As Button
    Friend WithEvents button10 As Button
    Friend WithEvents button11 As Button
    Friend WithEvents button12 As Button
    Friend WithEvents button13 As Button
    Friend WithEvents button14 As Button
    Friend WithEvents button15 As Button
    Friend WithEvents label27 As Label
    Friend WithEvents label28 As Label
    Friend WithEvents button16 As Button
    Friend WithEvents button17 As Button
    Friend WithEvents textBox28 As TextBox
    Friend WithEvents label29 As Label
    Friend WithEvents textBox29 As TextBox
    Friend WithEvents label30 As Label
    Friend WithEvents label31 As Label
    Friend WithEvents textBox30 As TextBox
    Friend WithEvents textBox31 As TextBox
    Friend WithEvents textBox32 As TextBox
    Friend WithEvents label32 As Label
    Friend WithEvents label33 As Label
    Friend WithEvents label34 As Label
    Friend WithEvents label35 As Label
    Friend WithEvents textBox33 As TextBox
    Friend WithEvents panel02 As Panel
    Friend WithEvents connection As ADODB.Connection
    Friend WithEvents recordset As ADODB.Recordset
    Friend WithEvents auxRecordset As ADODB.Recordset

    Private Declare Ansi Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
        MdiParent = AppContext.Forms.MainForm
        AppContext.Forms.MainForm.Show()
    End Sub

    'Form requer a substituição do método Dispose para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
