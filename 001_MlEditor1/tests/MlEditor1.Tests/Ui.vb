''' <summary>
''' Starts the main window as Program.Main does and answers the modal windows that a command opens, as a user would.
''' </summary>
Module Ui
    Public Function StartMain() As FormMain
        MlEditor1.My.MySettings.Default.Reset()
        Dim Main = MlEditor1.My.MyProject.Forms.FormMain
        Main.Show()
        Application.DoEvents()
        Return Main
    End Function

    Public Sub CloseMain()
        MlEditor1.My.MyProject.Forms.FormMain.Close()
        MlEditor1.My.MyProject.Forms.FormMain = Nothing
    End Sub

    Public Sub OnNextDialog(ByVal Answer As Action(Of Form))
        Dim Timer As New Timer With {.Interval = 100}
        AddHandler Timer.Tick, Sub()
                                   Dim Dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                                   If Dialog Is Nothing Then Exit Sub
                                   Timer.Dispose()
                                   Answer(Dialog)
                               End Sub
        Timer.Start()
    End Sub

    Public Sub ChooseFile(ByVal Path As String)
        OnNextDialog(Sub(Dialog)
                         Dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = Path
                         CType(Dialog.AcceptButton, Button).PerformClick()
                     End Sub)
    End Sub

    Public Sub Press(ByVal ButtonText As String)
        OnNextDialog(Sub(Dialog) Dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = ButtonText).PerformClick())
    End Sub

    Public Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function
End Module
