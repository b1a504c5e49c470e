' The SERVICE_STATUS record that QueryServiceStatus (advapi32) fills in place: seven DWORDs.
<Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential)>
Friend Structure ServiceStatus
    Public dwServiceType As Integer
    Public dwCurrentState As Integer
    Public dwControlsAccepted As Integer
    Public dwWin32ExitCode As Integer
    Public dwServiceSpecificExitCode As Integer
    Public dwCheckPoint As Integer
    Public dwWaitHint As Integer
End Structure
