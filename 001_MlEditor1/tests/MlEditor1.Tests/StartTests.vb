Public Class StartTests
    <Fact>
    Public Sub StartsWithADocumentTheLogAndThePropertyPane()
        WithMain(Sub(Main)
                     Assert.StartsWith("Untitled - ", Main.Text)
                     Assert.Equal(1, Main.DockPanel1.DocumentsCount)
                     Assert.True(Main.Dock04.Visible)
                     Assert.True(Main.Dock07.Visible)
                     Assert.False(Main.Dock03.Visible)
                     Assert.EndsWith("#CreateNewFile", Main.Dock04.TextBox1.Text)
                 End Sub)
    End Sub
End Class
