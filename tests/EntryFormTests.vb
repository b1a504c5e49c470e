Public Class EntryFormTests
    Inherits UiTest

    Private ReadOnly _form As EntryForm = CType(OpenFromMenu("EntryForm"), EntryForm)

    Private Shared ReadOnly Property PositionLabel As Label
        Get
            Return AppContext.Forms.MainForm.GetPositionLabel()
        End Get
    End Property

    ' The first category's load (its button has no caption) over the sample rows 1 to 3.
    Private Sub LoadFirstCategory()
        _form.loadTypeDButton.PerformClick()
    End Sub

    <Fact>
    Public Sub TheLoadOnOpenRunsItsHiddenStatementAndShowsItsMessage()
        Assert.Equal("No Hay Data para Hoy", _form.messageLabel.Text)
        Assert.Same(AppContext.Forms.MainForm, _form.MdiParent)
    End Sub

    <Fact>
    Public Sub ACategoryLoadShowsTheFirstRecordInItsBoxesAndItsPosition()
        LoadFirstCategory()
        Assert.Equal("Registro Nº 1 de un total de 3", My.Forms.Hor.PositionLabel.Text)
        Assert.Equal("136303547", _form.categoryTextBox.Text)
        Assert.Equal("A-1", _form.Slot05.Text)
        Assert.Equal("9162-1", _form.Slot02.Text)
        Assert.Equal("8005-1", _form.companyNameTextBox.Text)
        Assert.Equal("", _form.Slot16.Text)
    End Sub

    <Fact>
    Public Sub ACategoryWithoutRowsShowsNoItems()
        _form.loadTypeGButton.PerformClick()
        Assert.Equal("No Items Recordset", My.Forms.Hor.ItemsLabel.Text)
        Assert.Equal("", _form.Slot02.Text)
    End Sub

    <Fact>
    Public Sub PreviousWrapsFromFirstToLastAndNextFromLastToFirst()
        LoadFirstCategory()
        _form.previousRecordButton.PerformClick()
        Assert.Equal("A-3", _form.Slot05.Text)
        Assert.Equal("1362829473136282994" & "3", PositionLabel.Text)
        _form.nextRecordButton.PerformClick()
        Assert.Equal("A-1", _form.Slot05.Text)
        Assert.Equal("1362829471136282994" & "3", PositionLabel.Text)
    End Sub

    ' The lookup as the user runs it: the periods in periodComboBox, the employee in Label3, then a
    ' period picked (period 202402 is the second).
    Private Sub LookUp(ByVal employee As String)
        Assert.True(_form.FillComboFromQuery("Select Distinct LSPeriodo From Prod_Liquid Order By LSPeriodo", _form.periodComboBox, "LSPeriodo"))
        Assert.Equal(2, _form.periodComboBox.Items.Count)
        _form.employeeNumberLabel.Text = employee
        AnswerMessageBoxes(DialogResult.OK)
        _form.periodComboBox.SelectedIndex = 1
    End Sub

    <Fact>
    Public Sub ALookupByPeriodAndEmployeeBringsTheMatchingRows()
        LoadFirstCategory()
        LookUp("100")
        Assert.Equal("1362829471136282994" & "2", PositionLabel.Text)
        Assert.Equal("A-3", _form.Slot05.Text)
    End Sub

    <Fact>
    Public Sub ALookupRightAfterTheFailedLoadOnOpenStillRuns()
        LookUp("100")
        Assert.Equal("A-3", _form.Slot05.Text)
    End Sub

    <Fact>
    Public Sub MovingFromASearchRecordToOneOfTheLastCategoryBlanksSearchAndKey()
        LoadFirstCategory()
        LookUp("300")
        Assert.Equal("4427-6", _form.searchTextBox.Text)
        _form.nextRecordButton.PerformClick()
        Assert.Equal("136296277", _form.categoryTextBox.Text)
        Assert.Equal("", _form.searchTextBox.Text)
        Assert.Equal("", _form.keyTextBox.Text)
    End Sub

    <Fact>
    Public Sub FillComboFromQueryGivesFalseOnABadQuery()
        LoadFirstCategory()
        _form.Slot29.Items.Add("old")
        AnswerMessageBoxes(DialogResult.OK)
        Assert.False(_form.FillComboFromQuery("Select Nothing From Nowhere", _form.Slot29, "LSPeriodo"))
        Assert.Equal(0, _form.Slot29.Items.Count)
    End Sub

    <Fact>
    Public Sub DeleteAnsweredYesRemovesTheRowFromTheFile()
        LoadFirstCategory()
        AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
        _form.deleteButton.PerformClick()
        Assert.Equal(0L, QueryScalar("Cosmos_EC.mdb", "Select Count(*) From Prod_Liquid Where LCodLiq = 1"))
        Assert.Equal("A-2", _form.Slot05.Text)
        Assert.Equal("1362829471136282994" & "2", PositionLabel.Text)
    End Sub

    <Fact>
    Public Sub DeletingTheOnlyRecordBlanksTheFieldsAndKeepsTheFormOpen()
        _form.loadTypeEButton.PerformClick()
        Assert.Equal("B-1", _form.Slot16.Text)
        AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
        _form.deleteButton.PerformClick()
        Assert.Equal(0L, QueryScalar("Cosmos_EC.mdb", "Select Count(*) From Prod_Liquid Where LCodLiq = 4"))
        Assert.False(_form.IsDisposed)
        Assert.Equal("", _form.Slot16.Text)
    End Sub

    <Fact>
    Public Sub DeleteAnsweredNoKeepsTheRow()
        LoadFirstCategory()
        AnswerMessageBoxes(DialogResult.No)
        _form.deleteButton.PerformClick()
        Assert.Equal(1L, QueryScalar("Cosmos_EC.mdb", "Select Count(*) From Prod_Liquid Where LCodLiq = 1"))
        Assert.Equal("A-1", _form.Slot05.Text)
    End Sub

    <Fact>
    Public Sub CancelClosesTheFormAndClearsTheMainWindowsLabels()
        LoadFirstCategory()
        AppContext.Forms.MainForm.GetStatusLabel().Text = "status"
        AppContext.Forms.MainForm.GetTitleLabel().Text = "title"
        _form.closeButton.PerformClick()
        Assert.Equal("", AppContext.Forms.MainForm.GetStatusLabel().Text)
        Assert.Equal("", AppContext.Forms.MainForm.GetTitleLabel().Text)
        Assert.Equal("", PositionLabel.Text)
        Assert.True(_form.IsDisposed)
    End Sub
End Class
