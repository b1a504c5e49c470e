Partial Class ConfigForm
    Inherits System.Windows.Forms.Form
#Region "Metodos"
    Friend WithEvents panel3 As System.Windows.Forms.Panel
    Friend WithEvents desmarcaELog As System.Windows.Forms.Button
    Public WithEvents marcaELog As System.Windows.Forms.Button
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents CHKeventlog As System.Windows.Forms.CheckBox
    Public WithEvents GBeventlog As System.Windows.Forms.GroupBox
    Public WithEvents CHKhardware As System.Windows.Forms.CheckBox
    Public WithEvents CHKhierrofxp As System.Windows.Forms.CheckBox
    Public WithEvents CHKespaciolibre As System.Windows.Forms.CheckBox
    Public WithEvents CHKcpumxp As System.Windows.Forms.CheckBox
    Public WithEvents CHKmemoriafisicaxp As System.Windows.Forms.CheckBox
    Public WithEvents CHKprocessadorxp As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents GBHierrofisicoxp As System.Windows.Forms.GroupBox
    Public WithEvents CHKantivirus As System.Windows.Forms.CheckBox
    Public WithEvents CHKtuning As System.Windows.Forms.CheckBox
    Public WithEvents CHKbackup As System.Windows.Forms.CheckBox
    Public WithEvents CHKantispyware As System.Windows.Forms.CheckBox
    Public WithEvents CHKwindowsupdate As System.Windows.Forms.CheckBox
    Public WithEvents CHKprocessos As System.Windows.Forms.CheckBox
    Public WithEvents CHKperformance As System.Windows.Forms.CheckBox
    Public WithEvents CHKwhoisconnect As System.Windows.Forms.CheckBox
    Public WithEvents CHKredOK As System.Windows.Forms.CheckBox
    Public WithEvents CHKredOFF As System.Windows.Forms.CheckBox
    Public WithEvents CHKexportar As System.Windows.Forms.CheckBox
    Public WithEvents CHKanalisisdefallos As System.Windows.Forms.CheckBox
    Public WithEvents GBSeguridadXP As System.Windows.Forms.GroupBox
    Public WithEvents CHKhardwareservidores As System.Windows.Forms.CheckBox
    Public WithEvents CHKgestorglobal As System.Windows.Forms.CheckBox
    Public WithEvents CHKpack As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Public WithEvents GBGestorGlobal As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents TextBox2 As System.Windows.Forms.TextBox
    Public WithEvents TextBox3 As System.Windows.Forms.TextBox
    Public WithEvents TextBox4 As System.Windows.Forms.TextBox
    Public WithEvents TextBox5 As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Public WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents Button3 As System.Windows.Forms.Button
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.panel3 = New Panel With {.Name = "panel3", .Location = New Point(12, 12), .Size = New Size(146, 110)}
        Me.desmarcaELog = New Button With {.Name = "desmarcaELog", .Text = "desmarcaELog", .Location = New Point(8, 8), .Size = New Size(130, 22)}
        Me.marcaELog = New Button With {.Name = "marcaELog", .Text = "marcaELog", .Location = New Point(8, 32), .Size = New Size(130, 22)}
        Me.Button1 = New Button With {.Name = "Button1", .Text = "Button1", .Location = New Point(8, 56), .Size = New Size(130, 22)}
        Me.CHKeventlog = New CheckBox With {.Name = "CHKeventlog", .Text = "CHKeventlog", .Location = New Point(8, 80), .Size = New Size(130, 22)}
        Me.GBeventlog = New GroupBox With {.Name = "GBeventlog", .Text = "GBeventlog", .Location = New Point(164, 12), .Size = New Size(282, 170)}
        Me.CHKhardware = New CheckBox With {.Name = "CHKhardware", .Text = "CHKhardware", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CHKhierrofxp = New CheckBox With {.Name = "CHKhierrofxp", .Text = "CHKhierrofxp", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.CHKespaciolibre = New CheckBox With {.Name = "CHKespaciolibre", .Text = "CHKespaciolibre", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.CHKcpumxp = New CheckBox With {.Name = "CHKcpumxp", .Text = "CHKcpumxp", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.CHKmemoriafisicaxp = New CheckBox With {.Name = "CHKmemoriafisicaxp", .Text = "CHKmemoriafisicaxp", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.CHKprocessadorxp = New CheckBox With {.Name = "CHKprocessadorxp", .Text = "CHKprocessadorxp", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.CheckBox1 = New CheckBox With {.Name = "CheckBox1", .Text = "CheckBox1", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.GBHierrofisicoxp = New GroupBox With {.Name = "GBHierrofisicoxp", .Text = "GBHierrofisicoxp", .Location = New Point(468, 12), .Size = New Size(282, 170)}
        Me.CHKantivirus = New CheckBox With {.Name = "CHKantivirus", .Text = "CHKantivirus", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CHKtuning = New CheckBox With {.Name = "CHKtuning", .Text = "CHKtuning", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.CHKbackup = New CheckBox With {.Name = "CHKbackup", .Text = "CHKbackup", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.CHKantispyware = New CheckBox With {.Name = "CHKantispyware", .Text = "CHKantispyware", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.CHKwindowsupdate = New CheckBox With {.Name = "CHKwindowsupdate", .Text = "CHKwindowsupdate", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.CHKprocessos = New CheckBox With {.Name = "CHKprocessos", .Text = "CHKprocessos", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.CHKperformance = New CheckBox With {.Name = "CHKperformance", .Text = "CHKperformance", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.CHKwhoisconnect = New CheckBox With {.Name = "CHKwhoisconnect", .Text = "CHKwhoisconnect", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.CHKredOK = New CheckBox With {.Name = "CHKredOK", .Text = "CHKredOK", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.CHKredOFF = New CheckBox With {.Name = "CHKredOFF", .Text = "CHKredOFF", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.CHKexportar = New CheckBox With {.Name = "CHKexportar", .Text = "CHKexportar", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.CHKanalisisdefallos = New CheckBox With {.Name = "CHKanalisisdefallos", .Text = "CHKanalisisdefallos", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.GBSeguridadXP = New GroupBox With {.Name = "GBSeguridadXP", .Text = "GBSeguridadXP", .Location = New Point(772, 12), .Size = New Size(146, 122)}
        Me.CHKhardwareservidores = New CheckBox With {.Name = "CHKhardwareservidores", .Text = "CHKhardwareservidores", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CHKgestorglobal = New CheckBox With {.Name = "CHKgestorglobal", .Text = "CHKgestorglobal", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.CHKpack = New CheckBox With {.Name = "CHKpack", .Text = "CHKpack", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.CheckBox2 = New CheckBox With {.Name = "CheckBox2", .Text = "CheckBox2", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.GBGestorGlobal = New GroupBox With {.Name = "GBGestorGlobal", .Text = "GBGestorGlobal", .Location = New Point(12, 128), .Size = New Size(146, 98)}
        Me.CheckBox3 = New CheckBox With {.Name = "CheckBox3", .Text = "CheckBox3", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CheckBox4 = New CheckBox With {.Name = "CheckBox4", .Text = "CheckBox4", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.CheckBox5 = New CheckBox With {.Name = "CheckBox5", .Text = "CheckBox5", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.GroupBox1 = New GroupBox With {.Name = "GroupBox1", .Text = "GroupBox1", .Location = New Point(772, 140), .Size = New Size(146, 98)}
        Me.CheckBox6 = New CheckBox With {.Name = "CheckBox6", .Text = "CheckBox6", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CheckBox7 = New CheckBox With {.Name = "CheckBox7", .Text = "CheckBox7", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.CheckBox8 = New CheckBox With {.Name = "CheckBox8", .Text = "CheckBox8", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.GroupBox2 = New GroupBox With {.Name = "GroupBox2", .Text = "GroupBox2", .Location = New Point(164, 188), .Size = New Size(282, 170)}
        Me.TextBox1 = New TextBox With {.Name = "TextBox1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.TextBox2 = New TextBox With {.Name = "TextBox2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.TextBox3 = New TextBox With {.Name = "TextBox3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.TextBox4 = New TextBox With {.Name = "TextBox4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.TextBox5 = New TextBox With {.Name = "TextBox5", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.Label1 = New Label With {.Name = "Label1", .Text = "Label1", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.Label2 = New Label With {.Name = "Label2", .Text = "Label2", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.Label3 = New Label With {.Name = "Label3", .Text = "Label3", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.Label4 = New Label With {.Name = "Label4", .Text = "Label4", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.Label5 = New Label With {.Name = "Label5", .Text = "Label5", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.GroupBox3 = New GroupBox With {.Name = "GroupBox3", .Text = "GroupBox3", .Location = New Point(468, 188), .Size = New Size(282, 170)}
        Me.ComboBox1 = New ComboBox With {.Name = "ComboBox1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.ComboBox2 = New ComboBox With {.Name = "ComboBox2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.ComboBox3 = New ComboBox With {.Name = "ComboBox3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.ComboBox4 = New ComboBox With {.Name = "ComboBox4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.ComboBox5 = New ComboBox With {.Name = "ComboBox5", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.Button2 = New Button With {.Name = "Button2", .Text = "Button2", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.Button3 = New Button With {.Name = "Button3", .Text = "Button3", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.panel3.Controls.AddRange(New Control() {Me.desmarcaELog, Me.marcaELog, Me.Button1, Me.CHKeventlog})
        Me.GBeventlog.Controls.AddRange(New Control() {Me.CHKhardware, Me.CHKhierrofxp, Me.CHKespaciolibre, Me.CHKcpumxp, Me.CHKmemoriafisicaxp, Me.CHKprocessadorxp, Me.CheckBox1})
        Me.GBHierrofisicoxp.Controls.AddRange(New Control() {Me.CHKantivirus, Me.CHKtuning, Me.CHKbackup, Me.CHKantispyware, Me.CHKwindowsupdate, Me.CHKprocessos, Me.CHKperformance, Me.CHKwhoisconnect, Me.CHKredOK, Me.CHKredOFF, Me.CHKexportar, Me.CHKanalisisdefallos})
        Me.GBSeguridadXP.Controls.AddRange(New Control() {Me.CHKhardwareservidores, Me.CHKgestorglobal, Me.CHKpack, Me.CheckBox2})
        Me.GBGestorGlobal.Controls.AddRange(New Control() {Me.CheckBox3, Me.CheckBox4, Me.CheckBox5})
        Me.GroupBox1.Controls.AddRange(New Control() {Me.CheckBox6, Me.CheckBox7, Me.CheckBox8})
        Me.GroupBox2.Controls.AddRange(New Control() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5})
        Me.GroupBox3.Controls.AddRange(New Control() {Me.ComboBox1, Me.ComboBox2, Me.ComboBox3, Me.ComboBox4, Me.ComboBox5, Me.Button2, Me.Button3})
        Me.Name = "ConfigForm"
        Me.Text = "ConfigForm"
        Me.ClientSize = New Size(930, 370)
        Me.Controls.AddRange(New Control() {Me.panel3, Me.GBeventlog, Me.GBHierrofisicoxp, Me.GBSeguridadXP, Me.GBGestorGlobal, Me.GroupBox1, Me.GroupBox2, Me.GroupBox3})
    End Sub
End Class
