' Hosts the main editor window: a docking panel that holds editor tabs and tool panes, plus menus
' and toolbar buttons that forward commands to whichever editor is current. Opening a file,
' creating one or fetching one over FTP each builds a new Dock_02, docks it as a document and
' assigns it to CurEditor. That assignment is the single switch that enables or disables every
' editing command. The tool panes are created once as fields and only shown or hidden afterwards;
' their visibility and the window state live in My.Settings, which is saved when the form closes.
Imports WeifenLuo.WinFormsUI.Docking

Public Class FormMain
    Public Enum STATUSBAR As Byte
        STATLABEL_STATE = 0
        STATLABEL_EDITCUR = 1
        STATLABEL_ICON = 2
    End Enum

    ''' <summary>
    ''' Backing store for CurEditor, typed Object so that Save, EditFile, Undo and the other editor
    ''' members are bound late, at run time.
    ''' </summary>
    Private C_Editor As Object
    ''' <summary>
    ''' Holds the text of index.conf when that file exists at startup; otherwise it stays Nothing.
    ''' </summary>
    Public SerchIndexLists As String

    ''' <summary>
    ''' Every handler below calls members on this value, so disabling the commands whenever it is
    ''' Nothing keeps those calls from being reached with no editor.
    ''' </summary>
    Public Property CurEditor() As Object
        Set(ByVal value As Object)
            C_Editor = value

            If C_Editor Is Nothing Then
                上書き保存S9ToolStripMenuItem.Enabled = False
                上書き保存SToolStripButton.Enabled = False
                名前をつけて保存AToolStripMenuItem.Enabled = False
                切り取りCToolStripMenuItem.Enabled = False
                切り取りUToolStripButton.Enabled = False
                コピーCToolStripButton.Enabled = False
                コピーCToolStripMenuItem.Enabled = False
                貼り付けPToolStripButton.Enabled = False
                貼り付けPToolStripMenuItem.Enabled = False
                元に戻すUToolStripButton.Enabled = False
                元に戻すUToolStripMenuItem.Enabled = False
                やり直しRToolStripButton.Enabled = False
                やり直しRToolStripMenuItem.Enabled = False
                コードテストEToolStripMenuItem.Enabled = False
                全て選択AToolStripMenuItem.Enabled = False
                サーバーに保存SToolStripMenuItem.Enabled = False
                検索FToolStripMenuItem.Enabled = False
                置換RToolStripMenuItem.Enabled = False
            Else
                上書き保存S9ToolStripMenuItem.Enabled = True
                上書き保存SToolStripButton.Enabled = True
                名前をつけて保存AToolStripMenuItem.Enabled = True
                切り取りCToolStripMenuItem.Enabled = True
                切り取りUToolStripButton.Enabled = True
                コピーCToolStripButton.Enabled = True
                コピーCToolStripMenuItem.Enabled = True
                貼り付けPToolStripButton.Enabled = True
                貼り付けPToolStripMenuItem.Enabled = True
                元に戻すUToolStripButton.Enabled = True
                元に戻すUToolStripMenuItem.Enabled = True
                やり直しRToolStripButton.Enabled = True
                やり直しRToolStripMenuItem.Enabled = True
                コードテストEToolStripMenuItem.Enabled = True
                全て選択AToolStripMenuItem.Enabled = True
                サーバーに保存SToolStripMenuItem.Enabled = True
                検索FToolStripMenuItem.Enabled = True
                置換RToolStripMenuItem.Enabled = True

                ' Reads back through the getter, which already returns the editor assigned above,
                ' so the log names the newly activated file.
                LogAdd("#Window ChangeActiveEditor :" & CurEditor.EditFile)

            End If
        End Set
        Get
            Return C_Editor
        End Get
    End Property

    ''' <summary>
    ''' Only the panel chosen by Index changes: Str is ignored for the icon slot and Image for the
    ''' text slots, so ChangeStatubarString("", STATUSBAR.STATLABEL_ICON, img) swaps the icon and
    ''' leaves both labels as they were.
    ''' </summary>
    Public Sub ChangeStatubarString(Str As String, Optional Index As Byte = STATUSBAR.STATLABEL_STATE, Optional Image As Image = Nothing)
        Select Case Index
            Case STATUSBAR.STATLABEL_ICON
                ToolStripStatusIcon.Image = Image
            Case STATUSBAR.STATLABEL_STATE
                ToolStripStatusLabel1.Text = Str
            Case STATUSBAR.STATLABEL_EDITCUR
                ToolStripStatusLabel2.Text = Str
        End Select
        ' Forces an immediate repaint so the new text shows even if the UI thread stays busy right
        ' after this call.
        StatusStrip1.Refresh()
    End Sub

    Public Sub ChangeFileTitle(Fname As String)

        ' An empty name shows as "Untitled", so "a.txt" gives the title "a.txt - " followed by the
        ' product name, and "" gives "Untitled - " followed by the product name.
        If Fname = String.Empty Then Fname = "Untitled"

        Me.Text = Fname & " - " & My.Application.Info.ProductName
    End Sub

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Opens a new untitled editor whenever the dock panel holds one document or none, so the
    ''' window is not left without an editor tab.
    ''' </summary>
    Public Sub ColosedEditor()
        If DockPanel1.Documents.Count <= 1 Then
            新規作成()
        End If
    End Sub

    ''' <summary>
    ''' The log pane Dock04 does the writing; the other methods here log only through this call.
    ''' </summary>
    Public Sub LogAdd(StrData As String)
        Dock04.LogAdd(StrData)
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A custom background is loaded only when the setting is not the literal text "null" (in
        ' any letter case) and the file exists; otherwise the designer background stays.
        If My.Settings.MainForm_ToolStripPanel_gbImagePath.ToLower() <> "null" And IO.File.Exists(My.Settings.MainForm_ToolStripPanel_gbImagePath) Then
            ToolStripPanel_FormMain.BackgroundImage = System.Drawing.Image.FromFile(My.Settings.MainForm_ToolStripPanel_gbImagePath)
        End If
        If My.Settings.MainForm_StatusStrip_bgImagePath.ToLower() <> "null" And IO.File.Exists(My.Settings.MainForm_StatusStrip_bgImagePath) Then
            StatusStrip1.BackgroundImage = System.Drawing.Image.FromFile(My.Settings.MainForm_StatusStrip_bgImagePath)
        End If

        ' The error-list setting is cleared before the panes are set up, so the check below hides
        ' that pane and unchecks its menu item on each launch.
        My.Settings.DockWindows_ErrorWindowShow = False
        If IO.File.Exists(Application.StartupPath & "/index.conf") Then
            SerchIndexLists = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "/index.conf")
        End If
        Console.WriteLine( IO.File.Exists(Application.StartupPath & "/index.conf"))
        Console.WriteLine(SerchIndexLists)
        ChangeFileTitle("")
        Console.WriteLine(My.Settings.DockWindows_ErrorWindowShow)
        ' Each pane is shown in its dock position first so that it is attached to DockPanel1; the
        ' later Hide calls, and the plain Show calls in the View menu handlers, then work on a
        ' pane that already has its place.
        Dock03.Show(DockPanel1, DockState.DockBottom)
        Dock04.Show(DockPanel1, DockState.DockBottom)
        Dock07.Show(DockPanel1, DockState.DockRight)
        Me.WindowState = My.Settings.MainForm_WindowState

        新規作成()
        Console.WriteLine(My.Settings.DockWindows_ErrorWindowShow)
        If My.Settings.DockWindows_ErrorWindowShow = False Then
            Dock03.Hide()
        End If
        エラー一覧IToolStripMenuItem.Checked = My.Settings.DockWindows_ErrorWindowShow

        ' Each pane's visibility and its menu check mark are both taken from the same setting, so
        ' the menu starts out matching what is on screen.
        If My.Settings.DockWindows_LogWindowShow = False Then Dock04.Hide()
        ログLToolStripMenuItem.Checked = My.Settings.DockWindows_LogWindowShow

        if My.Settings.DockWindows_PropertyWindowShow = False Then Dock07.Hide
        プロパティウィンドウToolStripMenuItem.Checked = My.Settings.DockWindows_PropertyWindowShow
    End Sub

    Private Sub Form1_Close() Handles MyBase.FormClosed
        ' Writes the current docking layout as Shift_JIS XML under the user's application data
        ' folder before the window state and all settings are saved.
        DockPanel1.SaveAsXml(Application.UserAppDataPath & "/Forms.xml", System.Text.Encoding.GetEncoding("shift_jis"))
        My.Settings.MainForm_WindowState = Me.WindowState
        My.Settings.Save()
    End Sub

    '==============================================================
    '                              File
    '==============================================================

    'New---------------------------------------------------------
    Private Dock_debug As New Dock_00()
    ''' <summary>
    ''' These panes are created once with the form and reused; hiding one keeps the instance, so
    ''' showing it again restores the same content.
    ''' </summary>
    Public Dock03 As New Dock_03()
    Public Dock04 As New Dock_04()
    Public Dock05 As New Dock_05()
    Public Dock06 As New Dock_06()
    Public Dock07 As New Dock_07()
    Public Dock08 As New Dock_08()

    Dim editor As New Dock_02()

    ''' <summary>
    ''' Both arguments are optional so the method serves as a click handler and can also be called
    ''' directly from Form1_Load and ColosedEditor.
    ''' </summary>
    Private Sub 新規作成(Optional ByVal sender As System.Object = Nothing, Optional ByVal e As System.EventArgs = Nothing) _
    Handles 新規作成NToolStripButton.ButtonClick, 新規作成NToolStripMenuItem.Click

        Dim editor = New Dock_02()

        editor.DocumentNew()

        editor.Show(DockPanel1, DockState.Document)
        editor.Focus()

        ' Assigning the editor last, after it is docked, enables the editing commands and logs the
        ' switch through the CurEditor setter.
        CurEditor = editor

        LogAdd("#CreateNewFile")

    End Sub

    Private Sub 開く(Optional ByVal sender As System.Object = Nothing, Optional ByVal e As System.EventArgs = Nothing) Handles 開くO9ToolStripMenuItem.Click, 開くOToolStripButton.Click
        ' The chosen file is opened in oFD1_FileOk, which runs only when the user confirms the
        ' dialog.
        oFD1.ShowDialog()
    End Sub

    Private Sub 上書き保存(sender As Object, e As EventArgs) Handles 上書き保存S9ToolStripMenuItem.Click, 上書き保存SToolStripButton.Click
        ' Save is resolved at run time on the current editor; the log line reads EditFile
        ' afterwards, so it names the file as it stands after saving.
        CurEditor.Save()
        LogAdd("#File[Save] :" & CurEditor.EditFile)
    End Sub
    Private Sub 名前を付けて保存(sender As Object, e As EventArgs) Handles 名前をつけて保存AToolStripMenuItem.Click
        ' Differs from plain save only by passing the "/NULL" argument to the editor's Save.
        CurEditor.Save("/NULL")
        LogAdd("#File[Save] :" & CurEditor.EditFile)
    End Sub

    Private Sub コードテスト(sender As Object, e As EventArgs) Handles コードテストEToolStripMenuItem.Click
        LogAdd("#File[Save] :" & CurEditor.EditFile)
        Dim prev = New Dock_01()
        ' Passes the current file path and the editor's PreView value to a new Dock_01, which
        ' opens as its own document tab beside the editor.
        prev.PreView(CurEditor.EditFile, CurEditor.PreView)
        prev.Show(DockPanel1, DockState.Document)
        prev.Focus()

    End Sub
    Private Sub oFD1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles oFD1.FileOk
        Dim editor2 = New Dock_02()


        editor2.Open(oFD1.FileName)
        editor2.Show(DockPanel1, DockState.Document)
        editor2.Focus()
        ' Focus goes to the tab first and then to its EditorFooty1 control, so typing lands in the
        ' text area of the opened file.
        editor2.EditorFooty1.Focus()

        CurEditor = editor2

        LogAdd("#File[Open] :" & oFD1.FileName)

    End Sub

    '==============================================================
    '                              Edit
    '==============================================================
    '------------------------------------------------------------------

    Private Sub 元に戻す(sender As Object, e As EventArgs) Handles 元に戻すUToolStripButton.Click, 元に戻すUToolStripMenuItem.Click
        ' Each Edit handler forwards to the current editor; the menu items are disabled while
        ' CurEditor is Nothing, so these run only with an editor present.
        CurEditor.Undo()
        LogAdd("#Edit[Undo] :")
    End Sub

    Private Sub やり直し(sender As Object, e As EventArgs) Handles やり直しRToolStripButton.Click, やり直しRToolStripMenuItem.Click
        CurEditor.Redo()
        LogAdd("#Edit[Redo] :")
    End Sub

    Private Sub 切り取り(sender As Object, e As EventArgs) Handles 切り取りCToolStripMenuItem.Click, 切り取りUToolStripButton.Click
        CurEditor.Cut()
        LogAdd("#Edit[Cut] :")
    End Sub

    Private Sub コピー(sender As Object, e As EventArgs) Handles コピーCToolStripButton.Click, コピーCToolStripMenuItem.Click
        CurEditor.Copy()

        LogAdd("#Edit[Copy] :")
    End Sub

    Private Sub 貼り付け(sender As Object, e As EventArgs) Handles 貼り付けPToolStripButton.Click, 貼り付けPToolStripMenuItem.Click
        CurEditor.Paste()
        LogAdd("#Edit[Paste] :")
    End Sub

    Private Sub 終了(sender As Object, e As EventArgs) Handles 終了ToolStripMenuItem.Click
        Me.Close()

    End Sub

    Private Sub 全て選択(sender As Object, e As EventArgs) Handles 全て選択AToolStripMenuItem.Click
        CurEditor.SelectAll()
    End Sub

    Private Sub エラー一覧(sender As Object, e As EventArgs) Handles エラー一覧IToolStripMenuItem.Click
        ' Copies the item's check state into the setting, then shows or hides the pane to match;
        ' the setting is written to disk only when the form closes.
        My.Settings.DockWindows_ErrorWindowShow = sender.Checked
        If エラー一覧IToolStripMenuItem.Checked = False Then
            Dock03.Hide()
        Else
            Dock03.Show()
        End If
    End Sub

    Private Sub ログ(sender As Object, e As EventArgs) Handles ログLToolStripMenuItem.Click
        My.Settings.DockWindows_LogWindowShow = sender.Checked
        If ログLToolStripMenuItem.Checked = False Then
            Dock04.Hide()
        Else
            Dock04.Show()
        End If
    End Sub

    Private Sub プロパティウィンドウ(sender As Object, e As EventArgs) Handles プロパティウィンドウToolStripMenuItem.Click
        My.Settings.DockWindows_PropertyWindowShow = sender.Checked
        If プロパティウィンドウToolStripMenuItem.Checked = False Then
            Dock07.Hide()
        Else
            Dock07.Show()
        End If
    End Sub

    Private Sub スタートページ(sender As Object, e As EventArgs) Handles スタートページToolStripMenuItem.Click
        ' Unlike the other pane toggles, the start page has no setting, so its visibility is not
        ' carried over to the next launch.
        If スタートページToolStripMenuItem.Checked = False Then
            Dock05.Hide()
        Else
            Dock05.Show()
        End If
    End Sub

    '==============================================================
    '                              Version
    '==============================================================
    '------------------------------------------------------------------

    Private Sub バージョン情報(sender As Object, e As EventArgs) Handles バージョン情報AToolStripMenuItem.Click
        ' Opens the version window modally here; VersioninfoToolStripMenuItem below opens the same
        ' form without blocking.
        MlEditor1.VersionInfo.ShowDialog()
    End Sub

    Private Sub Splashform(sender As Object, e As EventArgs) Handles SplashformToolStripMenuItem.Click
        SplashScreen.Show()
    End Sub
    Private Sub VersioninfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VersioninfoToolStripMenuItem.Click
        VersionInfo.Show()
    End Sub

    Private Sub StatstringToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatstringToolStripMenuItem.Click
        ' Shows the text of the second status panel, the one that ChangeStatubarString writes for
        ' STATLABEL_EDITCUR.
        MessageBox.Show(ToolStripStatusLabel2.Text)
    End Sub

    Private Sub OptioneditorSetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptioneditorSetToolStripMenuItem.Click
        Dim dia = New MlIDE.SetDialog()
        dia.Show()
    End Sub
    Private Sub オプション(sender As Object, e As EventArgs) Handles オプションOToolStripMenuItem.Click
        OptionDialog.ShowDialog()
    End Sub
    Private Sub ネットワークの設定(sender As Object, e As EventArgs) Handles ネットワークの設定OToolStripMenuItem.Click
        OptionDialog.ShowDialogOnParam(2)
    End Sub

    Private Sub サーバーのファイルを開く(sender As Object, e As EventArgs) Handles サーバーのファイルを開くOToolStripMenuItem.Click

        Try

            Dim FTP As New ftper.FTP()

            Dim dlgo As New ftper.DialogOpenNet()

            'ダイアログを開く-オブジェクトを作る
            Dim netdata = New ftper.NetOpenDialogArgs()

            'ダイアログを開く
            netdata = dlgo.ShowDialogNet()

            ' GetFileName keeps only what follows the last slash of the URL, so a URL ending in
            ' /dir/page.txt is downloaded to page.txt in the temp folder.
            Dim toPath As String = System.IO.Path.GetTempPath() &
                       System.IO.Path.GetFileName(netdata.URL)

            'FileDownLoadバージョン
            If netdata.Result = Windows.Forms.DialogResult.OK _
                AndAlso FTP.FTPDownload(netdata.URL, toPath, netdata.UserName, netdata.Password, 6000) Then


                Dim editor3 = New Dock_02()

                editor3.Open(toPath)
                ' Marks the editor as backed by a server file, after Open has loaded the local
                ' temp copy.
                editor3.IsNetWorkMode = True
                editor3.Show(DockPanel1, DockState.Document)
                editor3.Focus()
                editor3.EditorFooty1.Focus()

                CurEditor = editor3

                LogAdd("#Network[OPEN] :" & netdata.URL & " TOLOCAL[" & toPath & "]")

            End If
        Catch ex As Exception
            MessageBox.Show("コマンドに失敗しました。入力内容を確認して、もう一度試してみてください", "エラー",
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)

            LogAdd("! Application Exception " & Chr(34) & ex.Message & Chr(34))
            Exit Sub
        End Try
    End Sub

    Private Sub サーバーに保存SToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles サーバーに保存SToolStripMenuItem.Click
        Try
            Dim FTP As New ftper.FTP()
            Dim dlgo As New ftper.DialogSaveNet()
            Dim NetData As New ftper.NetSaveDialogArgs()

            NetData = dlgo.ShowDialogNet()

            Dim toPath As String = System.IO.Path.GetTempPath() &
                       System.IO.Path.GetFileName(NetData.URL)

            If NetData.Result = Windows.Forms.DialogResult.OK Then
                ' The current text is written to a temp file named after the URL's last segment,
                ' and that file is what FTPUpload sends.
                CurEditor._sSave(toPath)
                If FTP.FTPUpload(NetData.URL, toPath, NetData.UserName, NetData.Password) Then
                    ChangeStatubarString("""" & NetData.URL & """にファイルを保存しました。")

                    LogAdd("#Network[SAVE] :" & NetData.URL)
                ELSE
                    ' A failed upload is turned into an exception so it takes the same warning and
                    ' logging path as every other error in this method.
                    THROW  New ApplicationException("")
                end if
            End If
        Catch ex As Exception
            MessageBox.Show("コマンドに失敗しました。入力内容を確認して、もう一度試してみてください", "エラー",
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
                 
            LogAdd("! Application Exception """ & ex.Message & """")
            Exit Sub
        End Try
    End Sub

    Private Sub 検索(sender As Object, e As EventArgs) Handles 検索FToolStripMenuItem.Click
        ' Setting the owner keeps the dialog above the main window and ties its minimising and
        ' closing to this form.
        DialogFind.Owner = Me
        DialogFind.Show()
    End Sub
    Private Sub 置換(sender As Object, e As EventArgs) Handles 置換RToolStripMenuItem.Click
        DialogReplace.Owner = Me
        DialogReplace.Show()
        ' Logs the find and replace box contents as they are when the dialog opens, with no
        ' separator between them.
        LogAdd("#Edit[Replace] " & DialogReplace.TextBox_find.Text & DialogReplace.TextBox_replace.Text)
    End Sub

    Private Sub ReadmetxtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReadmetxtToolStripMenuItem.Click
        ' Nothing happens when readme.txt is missing from the startup folder.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "/readme.txt") Then
            ' Mono runs a file only as a program: there the desktop's viewer is asked to open it.
            If Type.GetType("Mono.Runtime") Is Nothing Then
                System.Diagnostics.Process.Start(Application.StartupPath & "/readme.txt")
            Else
                ' The path is wrapped in double quotes so that xdg-open receives it as one
                ' argument even when it contains spaces.
                System.Diagnostics.Process.Start("xdg-open", """" & Application.StartupPath & "/readme.txt""")
            End If
        End If

    End Sub
End Class
