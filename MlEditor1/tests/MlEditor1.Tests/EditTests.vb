''' <summary>
''' Drives the edit, find, replace and code-test commands through PerformClick on their menu items.
''' It checks the current editor's text and selection, the status bar and the log pane. Each command
''' reaches the editor only through the late-bound CurEditor.
''' </summary>
Public Class EditTests
    <Fact>
    Public Sub EditCommandsActOnTheCurrentEditorAndNeedOne()
        WithMain(Sub(Main)
                     Dim Box = Footy(CType(Main.CurEditor, Dock_02))
                     Box.SelectedText = "abc"
                     Main.全て選択AToolStripMenuItem.PerformClick()
                     Assert.Equal("abc", Box.SelectedText)
                     ' Copy then Cut leave "abc" on the clipboard and empty the box. Two pastes
                     ' give "abcabc", Undo removes one paste and Redo restores it.
                     Main.コピーCToolStripMenuItem.PerformClick()
                     Main.切り取りCToolStripMenuItem.PerformClick()
                     Assert.Equal("", Box.Text)
                     Main.貼り付けPToolStripMenuItem.PerformClick()
                     Main.貼り付けPToolStripMenuItem.PerformClick()
                     Assert.Equal("abcabc", Box.Text)
                     Main.元に戻すUToolStripMenuItem.PerformClick()
                     Assert.Equal("abc", Box.Text)
                     Main.やり直しRToolStripMenuItem.PerformClick()
                     Assert.Equal("abcabc", Box.Text)
                     Assert.EndsWith("#Edit[Redo] :", Main.Dock04.TextBox1.Text)

                     ' Setting Nothing must disable save, paste and find together, through the
                     ' CurEditor setter.
                     Main.CurEditor = Nothing
                     Assert.False(Main.上書き保存S9ToolStripMenuItem.Enabled)
                     Assert.False(Main.貼り付けPToolStripButton.Enabled)
                     Assert.False(Main.検索FToolStripMenuItem.Enabled)
                 End Sub)
    End Sub

    <Fact>
    Public Sub FindSearchesBothWaysAndReplaceReplacesTheSelection()
        WithMain(Sub(Main)
                     Dim Box = Footy(CType(Main.CurEditor, Dock_02))
                     Box.Text = "abc" & vbLf & "def abc"
                     Main.検索FToolStripMenuItem.PerformClick()
                     Dim Find = MlEditor1.My.MyProject.Forms.DialogFind
                     Find.TextBox_find.Text = "abc"
                     Find.OK_Button.PerformClick()
                     Assert.Equal(0, Box.SelectionStart)
                     Find.OK_Button.PerformClick()
                     Assert.Equal(8, Box.SelectionStart)
                     Assert.Equal("2行 , 5列", Main.ToolStripStatusLabel2.Text)
                     Find.RadioButton_front.PerformClick()
                     ' With RadioButton_front the next search lands on offset 0 again.
                     Find.OK_Button.PerformClick()
                     Assert.Equal(0, Box.SelectionStart)

                     Main.置換RToolStripMenuItem.PerformClick()
                     Dim Replace = MlEditor1.My.MyProject.Forms.DialogReplace
                     Replace.TextBox_replace.Text = "X"
                     ' Button_replace replaces the selection left by the find, offsets 0 to 3. The
                     ' text shrinks by two, so the other "abc" now starts at offset 6, where OK
                     ' finds it.
                     Replace.Button_replace.PerformClick()
                     Assert.Equal("X" & vbLf & "def abc", Box.Text)
                     Replace.TextBox_find.Text = "abc"
                     Replace.OK_Button.PerformClick()
                     Assert.Equal(6, Box.SelectionStart)
                 End Sub)
    End Sub

    <Fact>
    Public Sub CodeTestShowsAPreviewAndDeletesItsFileOnClose()
        Dim File = Path.Combine(NewFolder(), "page.html")
        IO.File.WriteAllText(File, "<p>old</p>")
        WithMain(Sub(Main)
                     Footy(OpenFile(Main, File)).Text = "<p>new</p>"
                     Main.コードテストEToolStripMenuItem.PerformClick()
                     Dim Preview = Main.DockPanel1.Documents.OfType(Of Dock_01)().Single()
                     Assert.Equal("プレビュー - " & File, Preview.Text)
                     ' Code test writes the unsaved editor text to page~PREV.html beside the file.
                     ' Closing the preview must delete that file.
                     Dim Temp = Path.Combine(Path.GetDirectoryName(File), "page~PREV.html")
                     Assert.Equal("<p>new</p>", IO.File.ReadAllText(Temp))
                     Preview.Close()
                     Assert.False(IO.File.Exists(Temp))
                 End Sub)
    End Sub
End Class
