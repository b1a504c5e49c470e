<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class EntryForm
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private _components As System.ComponentModel.IContainer
    Public HintTip As ToolTip
    Public WithEvents Slot01 As TextBox
    Public WithEvents Slot02 As TextBox
    Public WithEvents companyNameTextBox As TextBox
    Public WithEvents Slot04 As TextBox
    Public WithEvents Slot05 As TextBox
    Public WithEvents Slot06 As TextBox
    Public WithEvents Slot07 As TextBox
    Public WithEvents Slot08 As TextBox
    Public WithEvents Slot09 As TextBox
    Public WithEvents yearTextBox As TextBox
    Public WithEvents Slot11 As TextBox
    Public WithEvents Slot12 As TextBox
    Public WithEvents Slot13 As TextBox
    Public WithEvents Slot14 As TextBox
    Public WithEvents Slot15 As TextBox
    Public WithEvents Slot16 As TextBox
    Public WithEvents Slot17 As TextBox
    Public WithEvents supplierAccountTextBox As TextBox
    Public WithEvents Slot19 As TextBox
    Public WithEvents Slot20 As TextBox
    Public WithEvents Slot21 As TextBox
    Public WithEvents Slot22 As TextBox
    Public WithEvents Slot23 As TextBox
    Public WithEvents periodComboBox As ComboBox
    Public WithEvents categoryTextBox As TextBox
    Public WithEvents Slot26 As TextBox
    Public WithEvents Slot27 As TextBox
    Public WithEvents Slot28 As TextBox
    Public WithEvents Slot29 As ComboBox
    Public WithEvents Slot30 As Label
    Public WithEvents Slot31 As Label
    Public WithEvents Slot32 As Label
    Public WithEvents employeeNumberLabel As Label
    Public WithEvents Slot34 As Label
    Public WithEvents Slot35 As Label
    Public WithEvents Slot36 As Label
    Public WithEvents Slot37 As Label
    Public WithEvents Slot38 As Label
    Public WithEvents Slot39 As Label
    Public WithEvents Slot40 As Label
    Public WithEvents Slot41 As Label
    Friend WithEvents Slot42 As Label
    Friend WithEvents Slot43 As Label
    Friend WithEvents Slot44 As Label
    Friend WithEvents Slot45 As Label
    Friend WithEvents Slot46 As Label
    Friend WithEvents Slot47 As Label
    Friend WithEvents Slot48 As Label
    Friend WithEvents Slot49 As Label
    Friend WithEvents Slot50 As Label
    Friend WithEvents Slot51 As Label
    Friend WithEvents Slot52 As Label
    Friend WithEvents Slot53 As Label
    Friend WithEvents Slot54 As Label
    Friend WithEvents Slot55 As Label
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


    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
        MdiParent = AppContext.Forms.MainForm
        AppContext.Forms.MainForm.Show()
        ' Under Mono, sibling windows stack in the order their handles are made, which puts the
        ' panel over the buttons that the layout places in front of it; once shown, they come
        ' forward again.
        AddHandler Shown, Sub()
                              For Each b As Button In Controls.OfType(Of Button)().ToList()
                                  b.BringToFront()
                              Next
                          End Sub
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
