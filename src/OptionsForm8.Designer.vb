Partial Friend NotInheritable Class OptionsForm8
    Inherits System.Windows.Forms.Form

    Friend WithEvents TableLayoutPanel22 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents Button4 As System.Windows.Forms.Button
    Public WithEvents chNuevoTicket As System.Windows.Forms.CheckBox
    Public WithEvents gbNuevoTicket As System.Windows.Forms.GroupBox
    Public WithEvents txtNuevoTicket As System.Windows.Forms.TextBox
    Public WithEvents txtCargadoPor As System.Windows.Forms.TextBox
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents lblCargadoPor As System.Windows.Forms.Label
    Public WithEvents lblNuevoTicket As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents gbPorTienda As System.Windows.Forms.GroupBox
    Public WithEvents chPzasCajaTD As System.Windows.Forms.CheckBox
    Public WithEvents chNombTiendaTD As System.Windows.Forms.CheckBox
    Public WithEvents chFechaFinTD As System.Windows.Forms.CheckBox
    Public WithEvents chFechaIniTD As System.Windows.Forms.CheckBox
    Public WithEvents chKgsTD As System.Windows.Forms.CheckBox
    Public WithEvents chPiezasTD As System.Windows.Forms.CheckBox
    Public WithEvents chNombArchivoTD As System.Windows.Forms.CheckBox
    Public WithEvents gbCDT As System.Windows.Forms.GroupBox
    Public WithEvents chFechaFinCDT As System.Windows.Forms.CheckBox
    Public WithEvents chNombTiendaDCT As System.Windows.Forms.CheckBox
    Public WithEvents chFechaIniCT As System.Windows.Forms.CheckBox
    Public WithEvents chFechaIniCD As System.Windows.Forms.CheckBox
    Public WithEvents chClaveCDT As System.Windows.Forms.CheckBox
    Public WithEvents chNumeroCDT As System.Windows.Forms.CheckBox
    Public WithEvents chDireccionDCT As System.Windows.Forms.CheckBox
    Public WithEvents chTipoCDT As System.Windows.Forms.CheckBox
    Public WithEvents chFleteCDT As System.Windows.Forms.CheckBox
    Public WithEvents chPoblacCDT As System.Windows.Forms.CheckBox
    Public WithEvents chEstadoCDT As System.Windows.Forms.CheckBox
    Public WithEvents chCPCDT As System.Windows.Forms.CheckBox
    Public WithEvents gbPorArticulo As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Public WithEvents chGrupo As System.Windows.Forms.CheckBox
    Public WithEvents chSubG As System.Windows.Forms.CheckBox
    Public WithEvents gbExtrasDevol As System.Windows.Forms.GroupBox
    Public WithEvents chNombArchivoED As System.Windows.Forms.CheckBox
    Public WithEvents chRutaED As System.Windows.Forms.CheckBox
    Public WithEvents chFormatoED As System.Windows.Forms.CheckBox
    Public WithEvents gbTraspasos As System.Windows.Forms.GroupBox
    Public WithEvents chNombArchivoTraspasos As System.Windows.Forms.CheckBox
    Public WithEvents chRutaTraspasos As System.Windows.Forms.CheckBox
    Public WithEvents chFormatoTraspasos As System.Windows.Forms.CheckBox
    Public WithEvents gbAtributos As System.Windows.Forms.GroupBox
    Public WithEvents txtAtributoW As System.Windows.Forms.TextBox
    Public WithEvents txtAtributo2 As System.Windows.Forms.TextBox
    Public WithEvents txtAtributo3 As System.Windows.Forms.TextBox
    Public WithEvents txtAtributo4 As System.Windows.Forms.TextBox
    Public WithEvents txtAtributo5 As System.Windows.Forms.TextBox
    Public WithEvents lblAtributoW As System.Windows.Forms.Label
    Public WithEvents lblAtributo2 As System.Windows.Forms.Label
    Public WithEvents lblAtributo3 As System.Windows.Forms.Label
    Public WithEvents lblAtributo4 As System.Windows.Forms.Label
    Public WithEvents lblNA3 As System.Windows.Forms.Label
    Public WithEvents gbAtributosW As System.Windows.Forms.GroupBox
    Public WithEvents cmbAtributoW As System.Windows.Forms.ComboBox
    Public WithEvents cmbAtributoW2 As System.Windows.Forms.ComboBox
    Public WithEvents cmbAtributoW3 As System.Windows.Forms.ComboBox

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TableLayoutPanel22 = New Panel With {.Name = "TableLayoutPanel22", .Location = New Point(12, 12), .Size = New Size(146, 110)}
        Me.Button1 = New Button With {.Name = "Button1", .Text = "Button1", .Location = New Point(8, 8), .Size = New Size(130, 22)}
        Me.Button2 = New Button With {.Name = "Button2", .Text = "Button2", .Location = New Point(8, 32), .Size = New Size(130, 22)}
        Me.Button4 = New Button With {.Name = "Button4", .Text = "Button4", .Location = New Point(8, 56), .Size = New Size(130, 22)}
        Me.chNuevoTicket = New CheckBox With {.Name = "chNuevoTicket", .Text = "chNuevoTicket", .Location = New Point(8, 80), .Size = New Size(130, 22)}
        Me.gbNuevoTicket = New GroupBox With {.Name = "gbNuevoTicket", .Text = "gbNuevoTicket", .Location = New Point(164, 12), .Size = New Size(146, 170)}
        Me.txtNuevoTicket = New TextBox With {.Name = "txtNuevoTicket", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.txtCargadoPor = New TextBox With {.Name = "txtCargadoPor", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.TextBox1 = New TextBox With {.Name = "TextBox1", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.lblCargadoPor = New Label With {.Name = "lblCargadoPor", .Text = "lblCargadoPor", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.lblNuevoTicket = New Label With {.Name = "lblNuevoTicket", .Text = "lblNuevoTicket", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.Label1 = New Label With {.Name = "Label1", .Text = "Label1", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.gbPorTienda = New GroupBox With {.Name = "gbPorTienda", .Text = "gbPorTienda", .Location = New Point(316, 12), .Size = New Size(282, 170)}
        Me.chPzasCajaTD = New CheckBox With {.Name = "chPzasCajaTD", .Text = "chPzasCajaTD", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.chNombTiendaTD = New CheckBox With {.Name = "chNombTiendaTD", .Text = "chNombTiendaTD", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.chFechaFinTD = New CheckBox With {.Name = "chFechaFinTD", .Text = "chFechaFinTD", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.chFechaIniTD = New CheckBox With {.Name = "chFechaIniTD", .Text = "chFechaIniTD", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.chKgsTD = New CheckBox With {.Name = "chKgsTD", .Text = "chKgsTD", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.chPiezasTD = New CheckBox With {.Name = "chPiezasTD", .Text = "chPiezasTD", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.chNombArchivoTD = New CheckBox With {.Name = "chNombArchivoTD", .Text = "chNombArchivoTD", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.gbCDT = New GroupBox With {.Name = "gbCDT", .Text = "gbCDT", .Location = New Point(620, 12), .Size = New Size(282, 170)}
        Me.chFechaFinCDT = New CheckBox With {.Name = "chFechaFinCDT", .Text = "chFechaFinCDT", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.chNombTiendaDCT = New CheckBox With {.Name = "chNombTiendaDCT", .Text = "chNombTiendaDCT", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.chFechaIniCT = New CheckBox With {.Name = "chFechaIniCT", .Text = "chFechaIniCT", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.chFechaIniCD = New CheckBox With {.Name = "chFechaIniCD", .Text = "chFechaIniCD", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.chClaveCDT = New CheckBox With {.Name = "chClaveCDT", .Text = "chClaveCDT", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.chNumeroCDT = New CheckBox With {.Name = "chNumeroCDT", .Text = "chNumeroCDT", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.chDireccionDCT = New CheckBox With {.Name = "chDireccionDCT", .Text = "chDireccionDCT", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.chTipoCDT = New CheckBox With {.Name = "chTipoCDT", .Text = "chTipoCDT", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.chFleteCDT = New CheckBox With {.Name = "chFleteCDT", .Text = "chFleteCDT", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.chPoblacCDT = New CheckBox With {.Name = "chPoblacCDT", .Text = "chPoblacCDT", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.chEstadoCDT = New CheckBox With {.Name = "chEstadoCDT", .Text = "chEstadoCDT", .Location = New Point(144, 116), .Size = New Size(130, 22)}
        Me.chCPCDT = New CheckBox With {.Name = "chCPCDT", .Text = "chCPCDT", .Location = New Point(144, 140), .Size = New Size(130, 22)}
        Me.gbPorArticulo = New GroupBox With {.Name = "gbPorArticulo", .Text = "gbPorArticulo", .Location = New Point(12, 128), .Size = New Size(146, 122)}
        Me.CheckBox1 = New CheckBox With {.Name = "CheckBox1", .Text = "CheckBox1", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.CheckBox2 = New CheckBox With {.Name = "CheckBox2", .Text = "CheckBox2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.chGrupo = New CheckBox With {.Name = "chGrupo", .Text = "chGrupo", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.chSubG = New CheckBox With {.Name = "chSubG", .Text = "chSubG", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.gbExtrasDevol = New GroupBox With {.Name = "gbExtrasDevol", .Text = "gbExtrasDevol", .Location = New Point(164, 188), .Size = New Size(146, 98)}
        Me.chNombArchivoED = New CheckBox With {.Name = "chNombArchivoED", .Text = "chNombArchivoED", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.chRutaED = New CheckBox With {.Name = "chRutaED", .Text = "chRutaED", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.chFormatoED = New CheckBox With {.Name = "chFormatoED", .Text = "chFormatoED", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.gbTraspasos = New GroupBox With {.Name = "gbTraspasos", .Text = "gbTraspasos", .Location = New Point(316, 188), .Size = New Size(146, 98)}
        Me.chNombArchivoTraspasos = New CheckBox With {.Name = "chNombArchivoTraspasos", .Text = "chNombArchivoTraspasos", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.chRutaTraspasos = New CheckBox With {.Name = "chRutaTraspasos", .Text = "chRutaTraspasos", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.chFormatoTraspasos = New CheckBox With {.Name = "chFormatoTraspasos", .Text = "chFormatoTraspasos", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.gbAtributos = New GroupBox With {.Name = "gbAtributos", .Text = "gbAtributos", .Location = New Point(468, 188), .Size = New Size(282, 170)}
        Me.txtAtributoW = New TextBox With {.Name = "txtAtributoW", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.txtAtributo2 = New TextBox With {.Name = "txtAtributo2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.txtAtributo3 = New TextBox With {.Name = "txtAtributo3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.txtAtributo4 = New TextBox With {.Name = "txtAtributo4", .Location = New Point(8, 92), .Size = New Size(130, 22)}
        Me.txtAtributo5 = New TextBox With {.Name = "txtAtributo5", .Location = New Point(8, 116), .Size = New Size(130, 22)}
        Me.lblAtributoW = New Label With {.Name = "lblAtributoW", .Text = "lblAtributoW", .Location = New Point(8, 140), .Size = New Size(130, 22)}
        Me.lblAtributo2 = New Label With {.Name = "lblAtributo2", .Text = "lblAtributo2", .Location = New Point(144, 20), .Size = New Size(130, 22)}
        Me.lblAtributo3 = New Label With {.Name = "lblAtributo3", .Text = "lblAtributo3", .Location = New Point(144, 44), .Size = New Size(130, 22)}
        Me.lblAtributo4 = New Label With {.Name = "lblAtributo4", .Text = "lblAtributo4", .Location = New Point(144, 68), .Size = New Size(130, 22)}
        Me.lblNA3 = New Label With {.Name = "lblNA3", .Text = "lblNA3", .Location = New Point(144, 92), .Size = New Size(130, 22)}
        Me.gbAtributosW = New GroupBox With {.Name = "gbAtributosW", .Text = "gbAtributosW", .Location = New Point(772, 188), .Size = New Size(146, 98)}
        Me.cmbAtributoW = New ComboBox With {.Name = "cmbAtributoW", .Location = New Point(8, 20), .Size = New Size(130, 22)}
        Me.cmbAtributoW2 = New ComboBox With {.Name = "cmbAtributoW2", .Location = New Point(8, 44), .Size = New Size(130, 22)}
        Me.cmbAtributoW3 = New ComboBox With {.Name = "cmbAtributoW3", .Location = New Point(8, 68), .Size = New Size(130, 22)}
        Me.TableLayoutPanel22.Controls.AddRange(New Control() {Me.Button1, Me.Button2, Me.Button4, Me.chNuevoTicket})
        Me.gbNuevoTicket.Controls.AddRange(New Control() {Me.txtNuevoTicket, Me.txtCargadoPor, Me.TextBox1, Me.lblCargadoPor, Me.lblNuevoTicket, Me.Label1})
        Me.gbPorTienda.Controls.AddRange(New Control() {Me.chPzasCajaTD, Me.chNombTiendaTD, Me.chFechaFinTD, Me.chFechaIniTD, Me.chKgsTD, Me.chPiezasTD, Me.chNombArchivoTD})
        Me.gbCDT.Controls.AddRange(New Control() {Me.chFechaFinCDT, Me.chNombTiendaDCT, Me.chFechaIniCT, Me.chFechaIniCD, Me.chClaveCDT, Me.chNumeroCDT, Me.chDireccionDCT, Me.chTipoCDT, Me.chFleteCDT, Me.chPoblacCDT, Me.chEstadoCDT, Me.chCPCDT})
        Me.gbPorArticulo.Controls.AddRange(New Control() {Me.CheckBox1, Me.CheckBox2, Me.chGrupo, Me.chSubG})
        Me.gbExtrasDevol.Controls.AddRange(New Control() {Me.chNombArchivoED, Me.chRutaED, Me.chFormatoED})
        Me.gbTraspasos.Controls.AddRange(New Control() {Me.chNombArchivoTraspasos, Me.chRutaTraspasos, Me.chFormatoTraspasos})
        Me.gbAtributos.Controls.AddRange(New Control() {Me.txtAtributoW, Me.txtAtributo2, Me.txtAtributo3, Me.txtAtributo4, Me.txtAtributo5, Me.lblAtributoW, Me.lblAtributo2, Me.lblAtributo3, Me.lblAtributo4, Me.lblNA3})
        Me.gbAtributosW.Controls.AddRange(New Control() {Me.cmbAtributoW, Me.cmbAtributoW2, Me.cmbAtributoW3})
        Me.Name = "OptionsForm8"
        Me.Text = "OptionsForm8"
        Me.ClientSize = New Size(930, 370)
        Me.Controls.AddRange(New Control() {Me.TableLayoutPanel22, Me.gbNuevoTicket, Me.gbPorTienda, Me.gbCDT, Me.gbPorArticulo, Me.gbExtrasDevol, Me.gbTraspasos, Me.gbAtributos, Me.gbAtributosW})
    End Sub
End Class
