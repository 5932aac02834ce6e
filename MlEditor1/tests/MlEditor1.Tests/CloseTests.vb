''' <summary>
''' Closing a document with the "x" of its tab strip, and choosing one with its tab.
''' </summary>
Public Class CloseTests
    ''' <summary>
    ''' Cancel keeps all three documents: the one Load opens, the one from New and the opened file.
    ''' No and Yes close the opened file, and only Yes writes the edit to disk.
    ''' </summary>
    <Theory>
    <InlineData("Cancel", 3, "old")>
    <InlineData("No", 2, "old")>
    <InlineData("Yes", 2, "new old")>
    Public Sub ClosingAnEditedDocumentAsksToSave(ByVal Answer As String, ByVal Documents As Integer, ByVal Saved As String)
        Dim File = Path.Combine(NewFolder(), "page.html")
        IO.File.WriteAllText(File, "old")
        WithMain(Sub(Main)
                     ' The extra untitled tab keeps more than one document open after the close,
                     ' so ColosedEditor's refill cannot hide whether the close happened.
                     Main.新規作成NToolStripMenuItem.PerformClick()
                     Dim Editor = OpenFile(Main, File)
                     ' The text is inserted at the caret, at the start of the text, so a saved
                     ' file reads "new old".
                     Footy(Editor).SelectedText = "new "
                     ' The answer is queued before the close, because the save prompt is modal and
                     ' blocks until it is answered.
                     Press(Answer)
                     Editor.Pane.CloseActiveContent()
                     Assert.Equal(Documents, Main.DockPanel1.DocumentsCount)
                     Assert.Equal(Saved, IO.File.ReadAllText(File))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ADocumentStaysOpenWhenItsSaveIsCancelled()
        WithMain(Sub(Main)
                     Dim Editor = CType(Main.CurEditor, Dock_02)
                     Footy(Editor).SelectedText = "new"
                     ' Yes on the save prompt leads to a second dialog, answered here through its
                     ' CancelButton. The close must then be abandoned with the edited text kept.
                     OnNextDialog(Sub(Box)
                                      OnNextDialog(Sub(Dialog) CType(Dialog.CancelButton, Button).PerformClick())
                                      Box.Controls.OfType(Of Button)().First(Function(b) b.Text = "Yes").PerformClick()
                                  End Sub)
                     Editor.Pane.CloseActiveContent()
                     Assert.Same(Editor, Main.DockPanel1.Documents.Single())
                     Assert.Equal("new", Footy(Editor).Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheLastDocumentOpensAFreshOne()
        WithMain(Sub(Main)
                     Dim Editor = CType(Main.CurEditor, Dock_02)
                     ' Closing the only document goes through ColosedEditor, which opens a new
                     ' Dock_02. One document remains, but it is not the one that was closed.
                     Editor.Pane.CloseActiveContent()
                     Assert.Equal(1, Main.DockPanel1.DocumentsCount)
                     Assert.NotSame(Editor, Main.DockPanel1.Documents.Single())
                 End Sub)
    End Sub

    <Fact>
    Public Sub TheDocumentThatTheStripShowsIsTheCurrentOne()
        Dim File = Path.Combine(NewFolder(), "page.html")
        IO.File.WriteAllText(File, "old")
        WithMain(Sub(Main)
                     Dim Untitled = Main.CurEditor
                     Dim Editor = OpenFile(Main, File)
                     Dim Strip = Editor.Pane.Controls.OfType(Of WeifenLuo.WinFormsUI.Docking.DockPaneStripBase)().Single()
                     ' OnMouseDown is protected, so reflection calls it to send a left click at
                     ' y=5 on the tab strip. x=5 hits the first tab and Width-5 hits the last one.
                     Dim MouseDown = Sub(X As Integer) GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Strip, {New MouseEventArgs(MouseButtons.Left, 1, X, 5, 0)})
                     MouseDown(5)
                     Assert.Same(Untitled, Main.CurEditor)
                     Assert.StartsWith("Untitled - ", Main.Text)
                     ' Choosing a tab must update CurEditor, the window title, the property pane's
                     ' object and the enabled save commands together.
                     MouseDown(Strip.Width - 5)
                     Assert.Same(Editor, Main.CurEditor)
                     Assert.StartsWith("page.html - ", Main.Text)
                     Assert.Same(Editor.FileProp, Main.Dock07.PropertyGrid1.SelectedObject)
                     Assert.True(Main.上書き保存S9ToolStripMenuItem.Enabled)
                 End Sub)
    End Sub
End Class
