Public Class MainWindowTests
    Inherits UiTest

    <Fact>
    Public Sub EveryScreenOpensFromTheMenuInsideOrBesideTheMainWindow()
        Dim screens As ToolStripMenuItem = CType(AppContext.Forms.MainForm.MainMenuStrip.Items(0), ToolStripMenuItem)
        For Each name As String In screens.DropDownItems.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToList()
            Assert.True(OpenFromMenu(name).Visible, name)
        Next
        Assert.Same(AppContext.Forms.MainForm, My.Forms.OptionsForm4.MdiParent)
        Assert.Null(My.Forms.DatabaseToolForm.MdiParent)
    End Sub

    <Fact>
    Public Sub HorTellsWhetherTheDatabaseFileIsThere()
        Dim hor As Hor = CType(OpenFromMenu("Hor"), Hor)
        Assert.True(hor.esta_dbf)
        IO.File.Delete(IO.Path.Combine(AppFolder, "Cosmos_EC.mdb"))
        Assert.False(hor.esta_dbf)
    End Sub

    <Fact>
    Public Sub InfoDialogsBackClosesIt()
        Dim info As InfoDialog = CType(OpenFromMenu("InfoDialog"), InfoDialog)
        Assert.True(info.ItemLabel1.Top > info.TitleLabel.Bottom)
        info.BackButton.PerformClick()
        Assert.False(info.Visible)
    End Sub
End Class
