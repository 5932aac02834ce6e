''' <summary>
''' Every setting of My.Settings in a property grid; edits apply at once, as the options' bound controls do.
''' </summary>
Public Class OptionSetDetailsDialog
    Private Sub OptionSetDetailsDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PropertyGrid1.SelectedObject = My.Settings
    End Sub

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Me.Close()
    End Sub
End Class
