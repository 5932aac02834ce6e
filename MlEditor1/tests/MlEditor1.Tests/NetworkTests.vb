''' <summary>
''' The Network menu against a local FTP server (Debian's python3-pyftpdlib) on 127.0.0.1, started for each test.
''' </summary>
Public Class NetworkTests
    Implements IDisposable

    ''' <summary>
    ''' Root folder handed to the server with -d, so a test writes a file here for the server to
    ''' send and reads uploaded files back from here.
    ''' </summary>
    Private ReadOnly Served As String = NewFolder()
    Private ReadOnly Server As Process
    Private ReadOnly Url As String

    Public Sub New()
        ' Binding to port 0 makes the OS pick a free loopback port, and the listener is stopped
        ' again at once so that the FTP server can bind that port.
        Dim Listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Listener.Start()
        Dim Port = CType(Listener.LocalEndpoint, Net.IPEndPoint).Port
        Listener.Stop()
        ' The user and password match what Answer types in ("user" and the test's "secret"), and
        ' -w gives write permission so that uploads succeed.
        Server = Process.Start(New ProcessStartInfo("/usr/bin/python3", $"-m pyftpdlib -i 127.0.0.1 -p {Port} -u user -P secret -d {Served} -w") With {.UseShellExecute = False, .RedirectStandardError = True})
        Url = $"ftp://127.0.0.1:{Port}/"
        ' Polls up to 50 times, 100 ms apart (about five seconds), until a TCP connection
        ' succeeds. If it never does, the loop simply ends and the test fails later, at the
        ' transfer.
        For Attempt = 1 To 50
            Try
                Using New Net.Sockets.TcpClient("127.0.0.1", Port)
                End Using
                Exit For
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' xUnit makes a new instance for each test and disposes it afterwards. Waiting for exit keeps
    ''' one test's server from outliving it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Kill()
        Server.WaitForExit()
    End Sub

    ''' <summary>
    ''' Must be called before the menu click, because that click blocks in the modal DialogOpenNet
    ''' until the queued answer fills in the fields and presses OK.
    ''' </summary>
    Private Shared Sub Answer(ByVal Address As String, ByVal Password As String)
        OnNextDialog(Sub(Dialog)
                         Dim Net = CType(Dialog, ftper.DialogOpenNet)
                         Net.TextBox_URL.Text = Address
                         Net.TextBox_UserName.Text = "user"
                         Net.TextBox_Password.Text = Password
                         Net.OK_Button.PerformClick()
                     End Sub)
    End Sub

    <Fact>
    Public Sub OpenDownloadsIntoANetworkTabAndSaveUploads()
        ' Written as Shift JIS bytes, so the editor's text matches only if it decodes the download
        ' with that encoding.
        IO.File.WriteAllBytes(Path.Combine(Served, "page.html"), ShiftJis.GetBytes("<p>サーバー</p>"))
        WithMain(Sub(Main)
                     Answer(Url & "page.html", "secret")
                     Main.サーバーのファイルを開くOToolStripMenuItem.PerformClick()
                     Dim Editor = CType(Main.CurEditor, Dock_02)
                     Assert.True(Editor.IsNetWorkMode)
                     Assert.Equal("<p>サーバー</p>", Footy(Editor).Text)
                     Assert.Contains("#Network[OPEN] :" & Url & "page.html", Main.Dock04.TextBox1.Text)
                     ' On a network tab, plain Save writes a temporary internet file rather than
                     ' uploading it; the status line says so.
                     Main.上書き保存S9ToolStripMenuItem.PerformClick()
                     Assert.StartsWith("インターネット一時ファイル""page.html""に保存しました。", Main.ToolStripStatusLabel1.Text)

                     Footy(Editor).Text = "<p>更新</p>"
                     Answer(Url & "new.html", "secret")
                     ' Comparing raw bytes checks that the upload to the new name keeps both the
                     ' edited text and its Shift JIS encoding.
                     Main.サーバーに保存SToolStripMenuItem.PerformClick()
                     Assert.Equal(ShiftJis.GetBytes("<p>更新</p>"), IO.File.ReadAllBytes(Path.Combine(Served, "new.html")))
                     Assert.EndsWith("#Network[SAVE] :" & Url & "new.html", Main.Dock04.TextBox1.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub CancelDoesNothingAndAFailedTransferWarnsAndLogsTheException()
        WithMain(Sub(Main)
                     Dim Log = Main.Dock04.TextBox1.Text
                     ' Cancel must leave the log exactly as it was before the command.
                     OnNextDialog(Sub(Dialog) CType(Dialog, ftper.DialogOpenNet).Cancel_Button.PerformClick())
                     Main.サーバーのファイルを開くOToolStripMenuItem.PerformClick()
                     Assert.Equal(Log, Main.Dock04.TextBox1.Text)

                     Dim Warning As String = Nothing
                     Answer(Url & "missing.html", "secret")
                     AnswerMessage(Sub(Caption) Warning = Caption)
                     Main.サーバーのファイルを開くOToolStripMenuItem.PerformClick()
                     Assert.Equal("エラー", Warning)
                     ' A missing file makes the server answer 550, and the log's last entry must
                     ' quote that exception message. The single document left afterwards shows
                     ' that the failed open adds no tab.
                     Assert.Matches("! Application Exception ""The remote server returned an error: \(550\)[\s\S]*""$", Main.Dock04.TextBox1.Text)
                     Assert.Equal(1, Main.DockPanel1.DocumentsCount)
                 End Sub)
    End Sub
End Class
