''' <summary>
''' Closing a document with the "x" of its tab strip.
''' </summary>
Public Class CloseTests
    Private ReadOnly File As String = Path.Combine(NewFolder(), "page.html")

    Private Function OpenEdited(ByVal Main As FormMain) As Dock_02
        IO.File.WriteAllText(File, "old")
        Main.新規作成NToolStripMenuItem.PerformClick()
        Dim Editor = OpenFile(Main, File)
        Footy(Editor).SelectedText = "new "
        Return Editor
    End Function

    <Fact>
    Public Sub CancelKeepsTheTab()
        WithMain(Sub(Main)
                     Dim Editor = OpenEdited(Main)
                     Press("Cancel")
                     Editor.Pane.CloseActiveContent()
                     Assert.False(Editor.IsDisposed)
                     Assert.Equal(3, Main.DockPanel1.DocumentsCount)
                     Assert.Equal("old", IO.File.ReadAllText(File))
                 End Sub)
    End Sub

    <Fact>
    Public Sub NoDiscardsTheChanges()
        WithMain(Sub(Main)
                     Dim Editor = OpenEdited(Main)
                     Press("No")
                     Editor.Pane.CloseActiveContent()
                     Assert.Equal(2, Main.DockPanel1.DocumentsCount)
                     Assert.Equal("old", IO.File.ReadAllText(File))
                 End Sub)
    End Sub

    <Fact>
    Public Sub YesSavesThenCloses()
        WithMain(Sub(Main)
                     Dim Editor = OpenEdited(Main)
                     Press("Yes")
                     Editor.Pane.CloseActiveContent()
                     Assert.Equal(2, Main.DockPanel1.DocumentsCount)
                     Assert.Equal("new old", IO.File.ReadAllText(File))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheLastDocumentOpensAFreshOne()
        WithMain(Sub(Main)
                     Dim Editor = CType(Main.CurEditor, Dock_02)
                     Editor.Pane.CloseActiveContent()
                     Assert.Equal(1, Main.DockPanel1.DocumentsCount)
                     Assert.NotSame(Editor, Main.DockPanel1.Documents.Single())
                 End Sub)
    End Sub
End Class
