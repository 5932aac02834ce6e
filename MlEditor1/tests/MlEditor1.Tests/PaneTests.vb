''' <summary>
''' Checks the docking panes: View menu toggles write their settings at once and reappear after a
''' restart, a closed pane is hidden rather than disposed, the log pane's buttons, and the property
''' pane showing the current file. Settings is the shared default settings object that WithMain
''' resets before each test.
''' </summary>
Public Class PaneTests
    Private ReadOnly Settings As MlEditor1.My.MySettings = MlEditor1.My.MySettings.Default

    <Fact>
    Public Sub ViewMenuShowsAndHidesPanesAndTheTicksHoldAtTheNextStart()
        WithMain(Sub(Main)
                     ' The log pane is visible at start, so the first click hides it and the
                     ' second shows it again.
                     Main.ログLToolStripMenuItem.PerformClick()
                     Assert.False(Main.Dock04.Visible)
                     Assert.False(Settings.DockWindows_LogWindowShow)
                     Main.ログLToolStripMenuItem.PerformClick()
                     Assert.True(Main.Dock04.Visible)
                     Assert.True(Settings.DockWindows_LogWindowShow)
                     Main.エラー一覧IToolStripMenuItem.PerformClick()
                     Assert.True(Main.Dock03.Visible)
                     Assert.True(Settings.DockWindows_ErrorWindowShow)
                     Main.プロパティウィンドウToolStripMenuItem.PerformClick()
                     Assert.False(Main.Dock07.Visible)
                     Assert.False(Settings.DockWindows_PropertyWindowShow)
                     ' Reload replaces the in-memory values with the stored ones, so the restarted
                     ' window's ticks hold only if closing the window saved them.
                     Main.Close()

                     Settings.Reload()
                     ' The default form instance was disposed by Close, so My.Forms creates a
                     ' fresh window here. This one is closed by the test itself, because WithMain
                     ' only closes the first window.
                     Dim Restarted = MlEditor1.My.MyProject.Forms.FormMain
                     Restarted.Show()
                     Assert.True(Restarted.ログLToolStripMenuItem.Checked)
                     Assert.False(Restarted.プロパティウィンドウToolStripMenuItem.Checked)
                     Assert.False(Restarted.Dock07.Visible)
                     Restarted.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub ClosingAPaneHidesItAndTheMenuShowsItAgainInItsPlace()
        WithMain(Sub(Main)
                     ' Still alive after closing, so the menu can show the same pane again, back
                     ' in its right-hand dock.
                     Main.Dock07.Pane.CloseActiveContent()
                     Assert.False(Main.Dock07.IsDisposed)
                     Assert.False(Main.Dock07.Visible)
                     Assert.False(Main.プロパティウィンドウToolStripMenuItem.Checked)
                     Main.プロパティウィンドウToolStripMenuItem.PerformClick()
                     Assert.True(Main.Dock07.Visible)
                     Assert.Equal(WeifenLuo.WinFormsUI.Docking.DockState.DockRight, Main.Dock07.DockState)
                 End Sub)
    End Sub

    <Fact>
    Public Sub LogPaneClearsExportsAndWraps()
        Dim File = Path.Combine(NewFolder(), "log.txt")
        WithMain(Sub(Main)
                     ' Clearing first leaves the export with only the added line. LogAdd puts a
                     ' CrLf before each entry, as the expected file text shows.
                     Main.Dock04.cls.PerformClick()
                     Assert.Equal("", Main.Dock04.TextBox1.Text)
                     Main.LogAdd("#Line")
                     ' Queued before Export so that its save dialog gets this path.
                     ChooseFile(File)
                     Main.Dock04.エクスポート.PerformClick()
                     Assert.Equal(vbCrLf & "#Line", IO.File.ReadAllText(File))
                     Main.Dock04.wordwrap.PerformClick()
                     Assert.True(Main.Dock04.TextBox1.WordWrap)
                 End Sub)
    End Sub

    <Fact>
    Public Sub PropertyPaneShowsTheFileDetails()
        Dim File = Path.Combine(NewFolder(), "page.html")
        IO.File.WriteAllText(File, "<p>")
        WithMain(Sub(Main)
                     Dim Editor = OpenFile(Main, File)
                     ' Same: the grid shows the editor's FileProp object itself, with the path,
                     ' extension and write time of the opened file.
                     Assert.Same(Editor.FileProp, Main.Dock07.PropertyGrid1.SelectedObject)
                     Assert.Equal("page.html", Main.Dock07.ComboBox_ItemName.Text)
                     Assert.Equal(File, Editor.FileProp.FilePath)
                     Assert.Equal(".html", Editor.FileProp.Extension)
                     Assert.Equal(IO.File.GetLastWriteTime(File), Editor.FileProp.LastWriteTime)
                 End Sub)
    End Sub
End Class
