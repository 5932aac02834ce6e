''' <summary>
''' Sends the typed text and RadioButton_back's state to FormMain's current editor through Find, and
''' keeps the two direction buttons paired by setting each from the other through ChangeBoolean on
''' every click.
''' </summary>
Public Class DialogFind
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            ' The empty Catch discards any exception from Find, so the dialog stays open and shows
            ' no message.
            FormMain.CurEditor.Find(TextBox_find.Text, RadioButton_back.Checked)
        Catch
        End Try
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub RadioButton_front_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_front.Click
        ' Runs on click, so the pair is updated only by user action and not by code setting
        ' Checked.
        RadioButton_back.Checked = ChangeBoolean(RadioButton_front.Checked)
    End Sub

    Private Sub RadioButton_back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_back.Click
        RadioButton_front.Checked = ChangeBoolean(RadioButton_back.Checked)
    End Sub

    Private Sub DialogFind_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TextBox_find.Focus()
    End Sub
End Class
