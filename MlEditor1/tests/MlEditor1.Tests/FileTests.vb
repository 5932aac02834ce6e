''' <summary>
''' Checks New, Open, Save and Save As through FormMain's menu items. It looks at the tab count,
''' titles, status bar, property pane and log pane. Folder is made for each class instance, and
''' xUnit creates a new instance for every test.
''' </summary>
Public Class FileTests
    Private ReadOnly Folder As String = NewFolder()

    <Fact>
    Public Sub NewAddsATabAndLogsIt()
        WithMain(Sub(Main)
                     Main.新規作成NToolStripMenuItem.PerformClick()
                     Assert.Equal(2, Main.DockPanel1.DocumentsCount)
                     Assert.EndsWith("#CreateNewFile", Main.Dock04.TextBox1.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub OpenShowsTheShiftJisFileInANewTab()
        Dim File = Path.Combine(Folder, "page.html")
        IO.File.WriteAllBytes(File, ShiftJis.GetBytes("<p>日本語</p>"))
        WithMain(Sub(Main)
                     ' Open must decode Shift_JIS, so the Japanese text reads back unchanged.
                     Dim Editor = OpenFile(Main, File)
                     Assert.Same(Editor.FileProp, Main.Dock07.PropertyGrid1.SelectedObject)
                     Assert.Equal(".html", Editor.FileProp.Extension)
                     Assert.Equal("page.html", Editor.Text)
                     Assert.StartsWith("page.html - ", Main.Text)
                     Assert.Equal("ファイル""page.html""を開きました。", Main.ToolStripStatusLabel1.Text)
                     Assert.Contains("#File[Open] :" & File, Main.Dock04.TextBox1.Text)
                     Assert.Equal("<p>日本語</p>", Footy(Editor).Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesShiftJisWithCrLfAndSaveAsAsksForAName()
        Dim File = Path.Combine(Folder, "page.html"), Other = Path.Combine(Folder, "other.html")
        IO.File.WriteAllText(File, "old")
        WithMain(Sub(Main)
                     Dim Editor = OpenFile(Main, File)
                     ' The editor's LF is written as CRLF, encoded in Shift_JIS.
                     Footy(Editor).Text = "日本" & vbLf & "語"
                     Main.上書き保存S9ToolStripMenuItem.PerformClick()
                     Assert.Equal(ShiftJis.GetBytes("日本" & vbCrLf & "語"), IO.File.ReadAllBytes(File))
                     Assert.Equal("ファイル""page.html""に保存しました。", Main.ToolStripStatusLabel1.Text)

                     ' The file name is queued before the save dialog opens. Save As then writes
                     ' the same bytes to the new name and renames the tab and the window.
                     ChooseFile(Other)
                     Main.名前をつけて保存AToolStripMenuItem.PerformClick()
                     Assert.Equal(ShiftJis.GetBytes("日本" & vbCrLf & "語"), IO.File.ReadAllBytes(Other))
                     Assert.Equal("other.html", Editor.Text)
                     Assert.StartsWith("other.html - ", Main.Text)
                 End Sub)
    End Sub
End Class
