Partial Friend Class StartupApplication
	Inherits Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase

	Public Sub New()
		MyBase.New(Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
		Me.IsSingleInstance = False
		Me.EnableVisualStyles = True
		Me.SaveMySettingsOnExit = True
		Me.ShutdownStyle = Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
	End Sub

	Protected Overrides Sub OnCreateMainForm()
		Me.MainForm = My.Forms.MonitorForm
	End Sub
End Class
