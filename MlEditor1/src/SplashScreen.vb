Public Class SplashScreen
    ''' <summary>
    ''' Shown only while the SplashForm_Visible setting is on. It is painted at once, since Program.Main then
    ''' sleeps with no message loop, and it closes when MainForm is shown.
    ''' </summary>
    Public Sub ShowSplash(ByVal MainForm As Form)
        If My.Settings.SplashForm_Visible = False Then Exit Sub
        Me.Show()
        Application.DoEvents()
        Me.Refresh()
        AddHandler MainForm.Shown, Sub() Me.Close()
    End Sub

    Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label_Product.Text = My.Application.Info.ProductName
        Label_Version.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub SplashScreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click, Label_Product.Click, Label_Version.Click
        Me.Close()
    End Sub
End Class
