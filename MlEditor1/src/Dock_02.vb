' Hosts one document in a docked editor pane, passing open, save, edit, search and font commands
' to the EditorFooty1 control. After each open or successful save it rereads FileProp from the
' file on disk for the property pane. The pane keeps FormMain in step: it sets or clears
' FormMain.CurEditor as it gains focus, loses it or closes, and turns the editor's file and caret
' events into titles and status bar text. PreView writes the current text to a side file and
' returns that path.
Imports MlIDE
Public Class Dock_02
    Private NetWorkMode As Boolean = False
    ''' <summary>
    ''' ReadFileProp overwrites the fields of this object rather than replacing it; it is what the
    ''' property pane gets through SetSelectionObject and FileProperty.
    ''' </summary>
    Public FileProp As New FilePropertyArgs


    ''' <summary>
    ''' The new pane takes the current-editor slot at once, and FileProp keeps its empty starting
    ''' values because nothing has been read from disk.
    ''' </summary>
    Public Sub DocumentNew()
        Me.EditorFooty1.New()
        My.Forms.FormMain.CurEditor = Me
    End Sub
    Public Sub Open(ByVal Path As String)
        'テキスト読み込み
        ReadFileProp(Path)
        Me.EditorFooty1.Open(Path)
        Me.Text = System.IO.Path.GetFileName(Path)
        Me.EditorFooty1.SetFocus()
    End Sub
    Public Function Save(Optional ByVal Path As String = Nothing)
        Dim SaveResult As Boolean
        ' VB compares a string to Nothing as to an empty string, so both Nothing and "" save to
        ' the current file, while any other path saves under that name.
        If Path = Nothing Then
            SaveResult = Me.EditorFooty1.Save()
        Else
            'パスが指定されている場合、名前を付けて保存
            SaveResult = Me.EditorFooty1.SaveName(Path)
        End If
        ' Only a successful save changes the title and rereads the file details; on failure the
        ' pane keeps its old title and properties.
        If SaveResult Then
            Me.Text = System.IO.Path.GetFileName(Me.EditorFooty1.Editfile)
            ReadFileProp(Me.EditorFooty1.Editfile)
        End If
        Return SaveResult
    End Function
    ''' <summary>
    ''' Fills the details that the property pane shows from the file on disk.
    ''' </summary>
    Private Sub ReadFileProp(ByVal Path As String)
        Dim Info As New System.IO.FileInfo(Path)
        With FileProp
            .Path = Path
            .FileName = Info.Name
            ._Extension = Info.Extension
            ._FileCreationTime = Info.CreationTime
            ._LastWriteTime = Info.LastWriteTime
            ._LastAccessTime = Info.LastAccessTime
            ._FileReadOnly = Info.IsReadOnly
            ._HiddenFile = Info.Attributes.HasFlag(IO.FileAttributes.Hidden)
            ._SystemFile = Info.Attributes.HasFlag(IO.FileAttributes.System)
            ._Archived = Info.Attributes.HasFlag(IO.FileAttributes.Archive)
            ._Device = Info.Attributes.HasFlag(IO.FileAttributes.Device)
            ._Temporary = Info.Attributes.HasFlag(IO.FileAttributes.Temporary)
            ._Compressed = Info.Attributes.HasFlag(IO.FileAttributes.Compressed)
            ._Encrypted = Info.Attributes.HasFlag(IO.FileAttributes.Encrypted)
        End With
    End Sub
    '一時保存 (未保存でも保存される)
    Public Sub _sSave(ByVal path As String)
        Me.EditorFooty1.sSave(path)
    End Sub

    Public ReadOnly Property EditFile() As String
        Get
            Return Me.EditorFooty1.Editfile
        End Get
    End Property

    Public ReadOnly Property FileProperty() As Object
        Get
            Return FileProp
        End Get
    End Property

    Public Function PreView() As String
        Dim tmp As String
        '名前を付けて保存済みのファイルならそのPath下に一時ファイルを作成
        If System.IO.File.Exists(Me.EditFile) Then
            ' For a saved file the copy lies in the same folder, with ~PREV before the extension:
            ' C:\docs\page.html gives C:\docs/page~PREV.html.
            tmp = System.IO.Path.GetDirectoryName(Me.EditFile) & "/" & System.IO.Path.GetFileNameWithoutExtension(Me.EditFile) & "~PREV" & System.IO.Path.GetExtension(Me.EditFile)
        Else
            '未保存のファイルならTEMPに一時ファイル作成
            Dim _rnd As New Random()
            ' Random.Next excludes its upper bound, so the number is 1000 to 9998, and the
            ' extension is .html whatever the document's type.
            tmp = System.IO.Path.GetTempPath() & "/UNTITLEDTEMPFILE" & _rnd.Next(1000, 9999) & ".html"
        End If
        ' sSave writes the text to tmp whether or not the document has been saved; this pane does
        ' not delete that file afterwards.
        Me.EditorFooty1.sSave(tmp)

        Return tmp
    End Function

    Public Function Undo()
        Me.EditorFooty1.Undo()
    End Function
    Public Function Redo()
        Me.EditorFooty1.Redo()
    End Function
    Public Function Cut()
        Me.EditorFooty1.Cut()
    End Function
    Public Function Copy()
        Me.EditorFooty1.Copy()
    End Function
    Public Function Paste()
        Me.EditorFooty1.Paste()
    End Function
    Public Function SelectAll()
        Me.EditorFooty1.SelectAll()
    End Function
    Public Function Find(ByVal Text As String, ByVal back As Boolean) As Boolean
        Me.EditorFooty1.SerchText(Text, back)
        Return False
    End Function
    Public Function Replace(ByVal ReplaceText As String) As Boolean
        Me.EditorFooty1.ReplaceText(ReplaceText)
        Return False
    End Function
    Public Sub SetFont(ByVal font As Font)
        Me.EditorFooty1.SetFont(font)
    End Sub
    Public Function GetFont()
        Return Me.EditorFooty1.GetFont
    End Function
    Private Sub EditorFooty1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditorFooty1.Load
    End Sub
    ''' <summary>
    ''' Makes this pane current and shows its file in the title and property grid. Mono raises no Enter for a docked
    ''' form: there a document brought to the front is seen by VisibleChanged.
    ''' </summary>
    Private Sub Dock_02_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter, MyBase.VisibleChanged
        ' VisibleChanged also fires when the pane is hidden, and only a pane that is turning
        ' visible may take the current-editor slot and the title.
        If Not Me.Visible Then Exit Sub
        My.Forms.FormMain.CurEditor = Me
        My.Forms.FormMain.ChangeFileTitle(System.IO.Path.GetFileName(Me.EditFile))
        My.Forms.FormMain.Dock07.SetSelectionObject(Me.FileProp)
    End Sub
    Private Sub Dock_02_Closing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Me.EditorFooty1.Modified = True Then
            ' No has no case and falls through to the cleanup, closing without saving; Cancel and
            ' a failed save stop the close before it.
            Select Case MessageBox.Show("ファイルへの変更を保存しますか？", My.Application.Info.ProductName, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Case Windows.Forms.DialogResult.Yes
                    ' A save that fails or is cancelled keeps the pane open with its changes.
                    If Not Me.Save() Then
                        e.Cancel = True
                        Exit Sub
                    End If
                    ' Saved: the close under way goes on below.
                Case Windows.Forms.DialogResult.Cancel
                    e.Cancel = True
                    Exit Sub
            End Select
        End If

        ' Reached only when the close goes ahead: FormMain drops its reference to this pane and
        ' the property pane is emptied before ColosedEditor runs.
        My.Forms.FormMain.CurEditor = Nothing
        My.Forms.FormMain.Dock07.SetSelectionObject(Nothing)
        My.Forms.FormMain.ColosedEditor()

    End Sub
    Private Sub Dock_02_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        ' Focus leaving the pane clears the slot, and Enter or VisibleChanged set it again when
        ' this pane comes back.
        My.Forms.FormMain.CurEditor = Nothing
    End Sub
    Public Property IsNetWorkMode() As Boolean
        Get
            Return NetWorkMode
        End Get
        Set(ByVal value As Boolean)
            NetWorkMode = value
        End Set
    End Property


    Private Sub EditorFooty1_FileIn(ByVal sender As Object, ByVal e As EventArgsEx) Handles EditorFooty1.FileIn
        ' e.Message carries a path.
        My.Forms.FormMain.ChangeStatubarString("ファイル""" & System.IO.Path.GetFileName(e.Message) & """を開きました。", FormMain.STATUSBAR.STATLABEL_STATE, Nothing)
        My.Forms.FormMain.ChangeFileTitle(System.IO.Path.GetFileName(e.Message))

    End Sub
    Private Sub EditorFooty1_FileOut(ByVal sender As Object, ByVal e As EventArgsEx) Handles EditorFooty1.FileOut
        ' In network mode the saved file is a local temporary copy, so the message says the server
        ' copy still needs the network save command.
        If IsNetWorkMode Then
            My.Forms.FormMain.ChangeStatubarString("インターネット一時ファイル""" & System.IO.Path.GetFileName(e.Message) & """に保存しました。変更をサーバー上に変更するには[ネットワーク]->[サーバーに保存]コマンドを実行する必要があります。", FormMain.STATUSBAR.STATLABEL_STATE, Nothing)
        Else
            My.Forms.FormMain.ChangeStatubarString("ファイル""" & System.IO.Path.GetFileName(e.Message) & """に保存しました。", FormMain.STATUSBAR.STATLABEL_STATE, Nothing)
        End If
        My.Forms.FormMain.ChangeFileTitle(System.IO.Path.GetFileName(e.Message))
    End Sub

    Private Sub EditorFooty1_EditCurChanged(ByVal sender As Object, ByVal e As MlIDE.EventArgsEditState) Handles EditorFooty1.EditCurChanged
        My.Forms.FormMain.ChangeStatubarString(e.Line & "行 , " & e.Column & "列", FormMain.STATUSBAR.STATLABEL_EDITCUR, Nothing)
    End Sub

End Class
