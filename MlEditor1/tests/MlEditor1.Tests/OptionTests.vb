''' <summary>
''' Drives the Options, Network settings, Version and Debug commands by queueing answers for each
''' modal window before the click that opens it. Inside the Options dialog's answer, further answers
''' are queued in the same way before each button that opens another modal window (font dialog,
''' details grid, confirmation, message box), since each such click blocks until that window closes.
''' The checks cover the chosen font reaching both the editor and its Footy control, the details
''' grid showing the live settings object, restart notices captioned with the product name, the page
''' the network command opens on, and the readme beside the program.
''' </summary>
Public Class OptionTests
    ''' <summary>
    ''' The product name, expected both as the caption of restart notices and as the version
    ''' dialog's product label.
    ''' </summary>
    Private Const Product As String = "MlEditor1"

    <Fact>
    Public Sub OptionsSetTheEditorFontShowTheDetailsAndWarnOfARestart()
        WithMain(Sub(Main)
                     Dim Details As Object = Nothing, Notice As String = Nothing
                     OnNextDialog(Sub(Dialog)
                                      Dim Options = CType(Dialog, OptionDialog)
                                      OnNextDialog(Sub(FontBox)
                                                       ' The font dialog's size list is found as whichever
                                                       ' ListBox contains the entry "14". Its accept button
                                                       ' then closes the dialog with that size.
                                                       Dim Sizes = FontBox.Controls.OfType(Of ListBox)().First(Function(l) l.FindStringExact("14") >= 0)
                                                       Sizes.SelectedIndex = Sizes.FindStringExact("14")
                                                       CType(FontBox.AcceptButton, Button).PerformClick()
                                                   End Sub)
                                      Options.TabControl1.SelectedTab = Options.TabPage_SetEditor
                                      Options.Button_OpenFontDialog.PerformClick()
                                      ' The details window is closed directly rather than through
                                      ' a button, after its selected object has been kept for the
                                      ' assertion.
                                      OnNextDialog(Sub(Grid)
                                                       Details = CType(Grid, OptionSetDetailsDialog).PropertyGrid1.SelectedObject
                                                       Grid.Close()
                                                   End Sub)
                                      Options.TabControl1.SelectedTab = Options.TabPage5
                                      Options.Button_PropertyGridOpen.PerformClick()
                                      ' Queued last because the restart notice only appears once
                                      ' OK is pressed on the Options dialog.
                                      AnswerMessage(Sub(Caption) Notice = Caption)
                                      Options.OK_Button.PerformClick()
                                  End Sub)
                     Main.オプションOToolStripMenuItem.PerformClick()
                     ' The font size is a Single, so CInt turns 14.0 into 14. Both the editor's
                     ' GetFont and the Footy control are checked, so the size reaches the control
                     ' actually drawn.
                     Assert.Equal(14, CInt(Main.CurEditor.GetFont().Size))
                     Assert.Equal(14, CInt(Footy(CType(Main.CurEditor, Dock_02)).Font.Size))
                     ' Same, not Equal: the grid must show the settings object itself, not a copy.
                     Assert.Same(MlEditor1.My.MySettings.Default, Details)
                     Assert.Equal(Product, Notice)
                 End Sub)
    End Sub

    <Fact>
    Public Sub NetworkSettingsOpenOnTheirPageResetAndColoursNeedARestart()
        WithMain(Sub(Main)
                     Dim Page As TabPage = Nothing, Notice As String = Nothing
                     ' WithMain resets settings to their defaults, so setting this to False first
                     ' lets the final True show that the network page's Button2 reset restored the
                     ' default.
                     MlEditor1.My.MySettings.Default.SplashForm_Visible = False
                     OnNextDialog(Sub(Dialog)
                                      Dim Options = CType(Dialog, OptionDialog)
                                      ' Read before switching tabs, so it records the page the
                                      ' network settings command opened on.
                                      Page = Options.TabControl1.SelectedTab
                                      Options.TabControl1.SelectedTab = Options.TabPage5
                                      Options.Button2.PerformClick()
                                      ' Answers the confirmation that Button2 raises with its OK
                                      ' button.
                                      Press("OK")
                                      Options.TabControl1.SelectedTab = Options.TabPage_SetEditor
                                      Options.Button1.PerformClick()
                                      AnswerMessage(Sub(Caption) Notice = Caption)
                                      Options.OK_Button.PerformClick()
                                  End Sub)
                     Main.ネットワークの設定OToolStripMenuItem.PerformClick()
                     Assert.Equal("ネットワーク", Page.Text)
                     Assert.True(MlEditor1.My.MySettings.Default.SplashForm_Visible)
                     Assert.Equal(Product, Notice)
                 End Sub)
    End Sub

    <Fact>
    Public Sub HelpShowsTheVersionAndTheReadmeShipsBesideTheProgram()
        ' CodeBase is a file URI, so LocalPath gives the path of the assembly that is running, and
        ' the readme is looked for in that directory.
        Dim Program = New Uri(GetType(FormMain).Assembly.CodeBase).LocalPath
        Assert.True(IO.File.Exists(Path.Combine(Path.GetDirectoryName(Program), "readme.txt")))
        WithMain(Sub(Main)
                     Dim Shown As String = Nothing
                     OnNextDialog(Sub(Dialog)
                                      ' The label is read before OK closes the dialog.
                                      Shown = CType(Dialog, VersionInfo).Label_Product.Text
                                      CType(Dialog, VersionInfo).OK_Button.PerformClick()
                                  End Sub)
                     Main.バージョン情報AToolStripMenuItem.PerformClick()
                     Assert.Equal(Product, Shown)
                 End Sub)
    End Sub

    <Fact>
    Public Sub DebugMenuShowsItsWindows()
        WithMain(Sub(Main)
                     Main.SplashformToolStripMenuItem.PerformClick()
                     Assert.True(MlEditor1.My.MyProject.Forms.SplashScreen.Visible)
                     Main.VersioninfoToolStripMenuItem.PerformClick()
                     Assert.True(MlEditor1.My.MyProject.Forms.VersionInfo.Visible)
                     Main.OptioneditorSetToolStripMenuItem.PerformClick()
                     ' SetDialog is found among the open forms, since the check only needs it to
                     ' be open.
                     Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is MlIDE.SetDialog)
                     Dim Status As String = Nothing
                     AnswerMessage(Sub(Caption) Status = Caption)
                     Main.StatstringToolStripMenuItem.PerformClick()
                     ' Only the arrival of a message box is checked, not its caption text.
                     Assert.NotNull(Status)
                 End Sub)
    End Sub
End Class
