Public Class DataEntryFormTests
    Inherits UiTest

    Private ReadOnly _form As DataEntryForm = CType(OpenFromMenu("DataEntryForm"), DataEntryForm)

    Private Function Store(ByVal raw As String, ByVal parseCharacter As String) As String()
        _form.Text_Input = raw
        _form.ParseCharacter = parseCharacter
        _form.StoreButton.PerformClick()
        Return _form.FieldsList.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub ItsFieldsAreParsedAndStoredEachInItsOwnColumn()
        Assert.Equal({"a", "b", "c", "d", "e", "f", "g"}, Store("a|b|c|d|e|f|g", "|"))
        For n As Integer = 1 To 7
            Assert.Equal(Chr(96 + n).ToString(), QueryScalar("UserData.mdb", "Select field" & n.ToString("00") & " From RawdataFields"))
        Next
        Assert.Equal("", _form.ErrorLabel.Text)
    End Sub

    <Fact>
    Public Sub AnEmptyStringGivesNoFields()
        Assert.Empty(Store("", "|"))
    End Sub

    <Fact>
    Public Sub AParseCharacterNotInTheTextGivesTheWholeTextAsOneField()
        Assert.Equal({"a;b"}, Store("a;b", "|"))
    End Sub

    <Fact>
    Public Sub TheSameRecordTwiceIsReportedAsADuplicate()
        Store("a|b|c", "|")
        Store("a|b|c", "|")
        Assert.Equal("Duplicate record to be stored in database table.", _form.ErrorLabel.Text)
        Assert.Equal(1L, QueryScalar("UserData.mdb", "Select Count(*) From RawdataFields"))
    End Sub
End Class
