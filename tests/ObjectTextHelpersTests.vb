' The separators and formats are hidden strings: the stand-in gives each id's digits, so these
' results carry those digits where the code puts a separator.
Public Class ObjectTextHelpersTests
    <Fact>
    Public Sub GroupDigitsPutsASeparatorBeforeEachGroupOfThreeFromTheRight()
        Assert.Equal("1" & "136268302" & "234" & "136268302" & "567", GroupDigits("1234567"))
        Assert.Equal("12", GroupDigits("12"))
        Assert.Equal("", GroupDigits(DBNull.Value))
    End Sub

    <Fact>
    Public Sub ObjectToStringOrEmptyGivesTheTextOrTheEmptyValueForDBNull()
        Assert.Equal("abc", ObjectToStringOrEmpty("abc"))
        Assert.Equal("136268294", ObjectToStringOrEmpty(DBNull.Value))
    End Sub

    <Fact>
    Public Sub FormatDateAndTimeOfAKeyWithoutTheMarkerGivesOnlyTheSeparator()
        Assert.Equal("136268377", FormatDateAndTime("20240131"))
        Assert.Equal("136268294", FormatDateAndTime(DBNull.Value))
    End Sub
End Class
