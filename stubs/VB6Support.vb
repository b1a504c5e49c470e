' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which is not
' to be had here: Support.Format hands on to Microsoft.VisualBasic.Strings.Format.
Namespace Microsoft.VisualBasic.Compatibility.VB6
    Friend Module Support
        Public Function Format(ByVal expression As Object, Optional ByVal style As String = "") As String
            Return Strings.Format(expression, style)
        End Function
    End Module
End Namespace
