''' <summary>
''' Checks the start-up state (one untitled document, log and property panes shown, error pane
''' hidden), that Exit saves the dock layout, and that the splash screen follows the main window and
''' its setting.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartsWithADocumentTheLogAndThePropertyPaneAndSavesTheLayoutOnExit()
        ' Deleted first, so finding Dock_04 in the file proves that Exit wrote the layout. The
        ' file is read as Shift JIS.
        Dim Layout = Application.UserAppDataPath & "/Forms.xml"
        IO.File.Delete(Layout)
        WithMain(Sub(Main)
                     Assert.Equal("Untitled - MlEditor1", Main.Text)
                     Assert.Equal(1, Main.DockPanel1.DocumentsCount)
                     Assert.True(Main.Dock04.Visible)
                     Assert.True(Main.Dock07.Visible)
                     Assert.False(Main.Dock03.Visible)
                     Assert.Contains("#CreateNewFile", Main.Dock04.TextBox1.Text)
                     Main.終了ToolStripMenuItem.PerformClick()
                     Assert.Contains("Dock_04", IO.File.ReadAllText(Layout, ShiftJis))
                 End Sub)
    End Sub

    <Fact>
    Public Sub SplashShowsUntilTheMainWindowIsShownAndOnlyWhenSet()
        WithMain(Sub(Main)
                     Dim Splash = MlEditor1.My.MyProject.Forms.SplashScreen
                     ' With Shown False the splash comes before the main window. Showing the main
                     ' window and pumping messages disposes it.
                     Splash.ShowSplash(Main)
                     Assert.True(Splash.Visible)
                     Assert.Equal("MlEditor1", Splash.Label_Product.Text)
                     Main.Show()
                     Application.DoEvents()
                     Assert.True(Splash.IsDisposed)

                     MlEditor1.My.MySettings.Default.SplashForm_Visible = False
                     ' The disposed default instance is replaced by a new one here, and with the
                     ' setting off ShowSplash leaves it hidden.
                     Splash = MlEditor1.My.MyProject.Forms.SplashScreen
                     Splash.ShowSplash(Main)
                     Assert.False(Splash.Visible)
                 End Sub, Shown:=False)
    End Sub
End Class
