''' <summary>
''' Shows a passed object's properties in a property grid with its FileName in the combo box, and
''' hides rather than closes, so the window keeps its state and the main form's menu check follows
''' it.
''' </summary>
Public Class Dock_07
    Public ReadOnly Property EditorSW() As Boolean
        Get
            Return False
        End Get
    End Property

    Private Sub Dock_07_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Dock_07_Closing(ByVal sender As Object, _
                       ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        '既定の処理をキャンセル
        e.Cancel = True
        '単に隠す
        Me.Hide()
        ' Unchecks the main form's menu item so its check mark matches the hidden window.
        FormMain.プロパティウィンドウToolStripMenuItem.Checked = False
    End Sub

    Private Sub Dock_07_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Refresh()
    End Sub

    Public Sub SetSelectionObject(ByVal Targetobj As Object)
        If Targetobj IsNot Nothing Then
            Me.PropertyGrid1.SelectedObject = Targetobj
            ' The call is late bound, so the object must expose FileName.
            Me.ComboBox_ItemName.Text = Targetobj.FileName
        Else
            Me.PropertyGrid1.SelectedObject = Nothing
            Me.ComboBox_ItemName.Text = ""
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Rereads the values from the selected object.
        Me.PropertyGrid1.Refresh()
    End Sub
End Class
