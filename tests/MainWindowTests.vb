Public Class MainWindowTests
    Inherits UiTest

    <Fact>
    Public Sub AMenuItemOpensItsScreenInsideOrBesideTheMainWindow()
        Assert.Same(AppContext.Forms.MainForm, OpenFromMenu("OptionsForm4").MdiParent)
        Dim tool As Form = OpenFromMenu("DatabaseToolForm")
        Assert.True(tool.Visible)
        Assert.Null(tool.MdiParent)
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
