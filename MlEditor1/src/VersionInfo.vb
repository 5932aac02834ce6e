Public Class VersionInfo
    Private Sub VersionInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With My.Application.Info
            Me.Text = .ProductName & " のバージョン情報"
            Label_Product.Text = .ProductName
            Label_Version.Text = "Version " & .Version.ToString()
            Label_Copyright.Text = .Copyright
            Label_Description.Text = .Description
        End With
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub
End Class
