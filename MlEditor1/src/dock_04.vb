''' <summary>
''' Holds a scrolling text log that LogAdd appends to, with buttons to clear it, toggle wrapping, or
''' export it through SaveFileDialog1 to File.TextSave. Closing hides the form instead of disposing
''' it and unchecks ログLToolStripMenuItem on FormMain.
''' </summary>
Public Class Dock_04
    Private Sub Dock_Closing(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.FormClosingEventArgs) _
       Handles Me.FormClosing
        e.Cancel = True
        Me.Hide()
        FormMain.ログLToolStripMenuItem.Checked = False
    End Sub

    Public ReadOnly Property EditorSW() As Boolean
        Get
            Return False
        End Get
    End Property

    Public Sub LogAdd(ByVal str As String)
        With TextBox1
            ' Each entry is preceded by vbCrLf, so an empty log gains a blank first line.
            .Text = TextBox1.Text & vbCrLf & str
            ' Putting the caret at the end lets ScrollToCaret show the newest entry.
            .SelectionStart = .TextLength
            .ScrollToCaret()
        End With
    End Sub

    Private Sub cls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cls.Click
        TextBox1.Text = String.Empty
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Call File.TextSave(SaveFileDialog1.FileName, TextBox1.Text)
    End Sub

    Private Sub エクスポート_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles エクスポート.Click
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub wordwrap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wordwrap.Click
        TextBox1.WordWrap = wordwrap.Checked
    End Sub
End Class
