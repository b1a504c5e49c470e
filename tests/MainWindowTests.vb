Public Class MainWindowTests
    Inherits UiTest

    <Fact>
    Public Sub EveryScreenOpensFromTheMenuAndShowsTheControlsItDeclares()
        Dim screens As ToolStripMenuItem = CType(AppContext.Forms.MainForm.MainMenuStrip.Items(0), ToolStripMenuItem)
        For Each name As String In screens.DropDownItems.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToList()
            Dim screen As Form = OpenFromMenu(name)
            Assert.True(screen.Visible, name)
            ' The given layouts of these screens leave some of their declared controls out.
            Dim givenLayout As Boolean = {"EntryForm", "DatabaseToolForm", "MainForm5"}.Contains(name)
            For Each field As Reflection.FieldInfo In screen.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly)
                If Not GetType(Control).IsAssignableFrom(field.FieldType) Then Continue For
                Dim control As Control = CType(field.GetValue(screen), Control)
                If control Is Nothing AndAlso givenLayout Then Continue For
                Assert.True(control IsNot Nothing AndAlso screen.Contains(control), name & "." & field.Name)
            Next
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
