Public Class Dock_01

    Public ReadOnly Property EditorSW() As Boolean
        Get
            Return False
        End Get
    End Property

    Private Sub リロードToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.WebBrowser1.Refresh(WebBrowserRefreshOption.Completely)
    End Sub
    Private _temppath As String
    Public Sub PreView(ByVal TempName As String, ByVal TempPath As String)
        ' New Uri needs an absolute path; a relative one throws UriFormatException.
        Me.WebBrowser1.Navigate(New Uri(TempPath))
        Me.Text = "プレビュー - " & TempName

        ' Kept for deletion on close; each call replaces the path kept before.
        _temppath = TempPath

    End Sub
    '閉じるとき
    Private Sub MeClose() Handles MyBase.FormClosed
        '一時ファイルを削除
        If My.Computer.FileSystem.FileExists(_temppath) Then
            ' Skipped when no preview was shown, since FileExists is False for a Nothing path.
            ' The plain overload deletes permanently with only error dialogs; Mono's VB runtime fails the overload
            ' that names those options.
            My.Computer.FileSystem.DeleteFile(_temppath)
        End If
    End Sub

    '戻る
    Private Sub 戻るボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戻るボタン.Click
        Me.WebBrowser1.GoBack()
    End Sub
    '進む
    Private Sub 進むボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 進むボタン.Click
        Me.WebBrowser1.GoForward()
    End Sub

End Class
