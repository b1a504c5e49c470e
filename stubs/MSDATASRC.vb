' Stand-in for MSDATASRC.DataSource, an outside COM type that the program only names.
Namespace MSDATASRC
    Public Interface DataSource
    End Interface
End Namespace
