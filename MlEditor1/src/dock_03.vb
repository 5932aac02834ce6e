''' <summary>
''' Closing this window only hides it, cancelling the close and unchecking FormMain's
''' エラー一覧IToolStripMenuItem.
''' </summary>
Public Class Dock_03
    Private Sub Dock_Closing(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.FormClosingEventArgs) _
            Handles Me.FormClosing
        e.Cancel = True
        Me.Hide()
        FormMain.エラー一覧IToolStripMenuItem.Checked = False
    End Sub
End Class
