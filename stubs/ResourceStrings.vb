' Stand-in for the program's hidden-string table. The real texts are hidden and stay hidden: no
' decoder exists. Each id gives its own digits as text (136308346 gives "136308346").
Friend Module ResourceStrings
    Public Function GetString(ByVal id As Integer) As String
        Return id.ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    Public Function gtr(ByVal id As Integer) As String
        Return GetString(id)
    End Function
End Module
