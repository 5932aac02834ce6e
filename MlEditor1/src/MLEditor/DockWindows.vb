' Integer codes from zero to seven that tag each kind of dock window in the editor, with zero
' marking an empty slot as its comment says.
Namespace MLEditor
    Module DockWindows

        Public DWND_NULL As Integer = 0 '空
        Public DWND_DOCPREV As Integer = 1 '編集プレビュー
        Public DWND_DOCEDIT As Integer = 2 '編集ウィンドウ
        Public DWND_ERRLIST As Integer = 3 'エラーリストウィンドウ
        Public DWND_LOGMES As Integer = 4 'ログウィンドウ
        Public DWND_START As Integer = 5 'スタートページ)
        Public DWND_FMAN As Integer = 6
        Public DWND_PROP As Integer = 7
    End Module
End Namespace
