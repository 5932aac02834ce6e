''' <summary>
''' Runs find and replace on FormMain's current editor: OK calls Find with the typed text, while the
''' replace button hands Replace only the replacement text, never the search text.
''' </summary>
Public Class DialogReplace
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            ' Always passes True, as the find dialog does when its down option is chosen.
            FormMain.CurEditor.Find(TextBox_find.Text, True)
        Catch
        End Try

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub Button_replace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_replace.Click
        Try
            ' As with Find, any exception is discarded and the dialog stays open.
            FormMain.CurEditor.Replace(TextBox_replace.Text)
        Catch
        End Try
    End Sub

    Private Sub DialogReplace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Focus is set at load so typing goes straight into the search box.
        Me.TextBox_find.Focus()
    End Sub
End Class
