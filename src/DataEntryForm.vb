' The entry form of DelimitedFieldWriter: the raw string and its parse character go in, the
' parsed fields are shown, and a refused (duplicate) row is reported on ErrorLabel.
Friend NotInheritable Class DataEntryForm
    Inherits Form

    Private ReadOnly _inputBox As New TextBox With {.Location = New Point(8, 8), .Width = 300}
    Private ReadOnly _parseBox As New TextBox With {.Location = New Point(316, 8), .Width = 30, .Text = "|"}
    Friend ReadOnly StoreButton As New Button With {.Location = New Point(354, 6), .Text = "OK"}
    Friend ReadOnly FieldsList As New ListBox With {.Location = New Point(8, 36), .Size = New Size(420, 160)}
    Public ReadOnly ErrorLabel As New Label With {.Location = New Point(8, 204), .AutoSize = True}

    Public Sub New()
        ClientSize = New Size(440, 232)
        Controls.AddRange(New Control() {_inputBox, _parseBox, StoreButton, FieldsList, ErrorLabel})
        AddHandler StoreButton.Click, AddressOf StoreButton_Click
    End Sub

    ' The raw data string that the writer reads.
    Public Property Text_Input As String
        Get
            Return _inputBox.Text
        End Get
        Set(ByVal value As String)
            _inputBox.Text = value
        End Set
    End Property

    Public Property ParseCharacter As String
        Get
            Return _parseBox.Text
        End Get
        Set(ByVal value As String)
            _parseBox.Text = value
        End Set
    End Property

    ' Parse first, then Text: setting Text parses the string and stores its fields.
    Private Sub StoreButton_Click(sender As Object, e As EventArgs)
        Dim writer As New DelimitedFieldWriter
        writer.Parse = ParseCharacter
        writer.Text = Text_Input
        FieldsList.Items.Clear()
        For n As Short = 1 To writer.NumberOfFields
            FieldsList.Items.Add(writer.GetField(n))
        Next
    End Sub
End Class
