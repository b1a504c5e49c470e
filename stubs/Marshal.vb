' Stand-in for System.Runtime.InteropServices.Marshal.ReleaseComObject: under Mono the real one
' throws for any object that is not COM, and the DAO stand-in's objects are plain .NET objects.
' Declared in the program's own source, so this is the Marshal that the program binds to.
Namespace System.Runtime.InteropServices
    Friend NotInheritable Class Marshal
        Public Shared Function ReleaseComObject(ByVal o As Object) As Integer
            Return 0
        End Function
    End Class
End Namespace
