''' <summary>
''' Starts the main window as Program.Main does and answers the modal windows that a command opens, as a user would.
''' </summary>
Module Ui
    Public ReadOnly ShiftJis As Text.Encoding = Text.Encoding.GetEncoding("shift_jis")

    ''' <summary>
    ''' Runs Test on a thread of its own, the program's UI thread: there the main window is made and shown as
    ''' Program.Main does, with the settings at their defaults, and closed after. With Shown False the test shows it.
    ''' </summary>
    Public Sub WithMain(ByVal Test As Action(Of FormMain), Optional ByVal Shown As Boolean = True)
        Dim Failure As Exception = Nothing
        Dim UiThread As New Threading.Thread(
            Sub()
                Try
                    MlEditor1.My.MySettings.Default.Reset()
                    Dim Main = MlEditor1.My.MyProject.Forms.FormMain
                    If Shown Then Main.Show()
                    Application.DoEvents()
                    Try
                        Test(Main)
                    Finally
                        If Not Main.IsDisposed Then Main.Close()
                    End Try
                Catch ex As Exception
                    Failure = ex
                End Try
            End Sub)
        UiThread.SetApartmentState(Threading.ApartmentState.STA)
        UiThread.Start()
        UiThread.Join()
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    Public Sub OnNextDialog(ByVal Answer As Action(Of Form))
        Dim Open = ModalWindows()
        Dim Timer As New Timer With {.Interval = 100}
        AddHandler Timer.Tick, Sub()
                                   Dim Dialog = ModalWindows().Except(Open).FirstOrDefault()
                                   If Dialog Is Nothing Then Exit Sub
                                   Timer.Dispose()
                                   Answer(Dialog)
                               End Sub
        Timer.Start()
    End Sub

    Private Function ModalWindows() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible).ToList()
    End Function

    Public Sub ChooseFile(ByVal Path As String)
        OnNextDialog(Sub(Dialog)
                         Dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = Path
                         CType(Dialog.AcceptButton, Button).PerformClick()
                     End Sub)
    End Sub

    ''' <summary>
    ''' Hands on the caption of the next message box and presses its first button.
    ''' </summary>
    Public Sub AnswerMessage(ByVal Caption As Action(Of String))
        OnNextDialog(Sub(Box)
                         Caption(Box.Text)
                         Box.Controls.OfType(Of Button)().First().PerformClick()
                     End Sub)
    End Sub

    Public Sub Press(ByVal ButtonText As String)
        OnNextDialog(Sub(Dialog) Dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = ButtonText).PerformClick())
    End Sub

    ''' <summary>
    ''' Opens Path through File > Open and returns its tab.
    ''' </summary>
    Public Function OpenFile(ByVal Main As FormMain, ByVal Path As String) As Dock_02
        ChooseFile(Path)
        Main.開くO9ToolStripMenuItem.PerformClick()
        Return CType(Main.CurEditor, Dock_02)
    End Function

    Public Function Footy(ByVal Editor As Dock_02) As ManagedFooty2.Footy2Control
        Return Editor.EditorFooty1.Controls.OfType(Of ManagedFooty2.Footy2Control)().Single()
    End Function

    Public Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function
End Module
