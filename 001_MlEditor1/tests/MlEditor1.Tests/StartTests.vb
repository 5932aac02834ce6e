Public Class StartTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseMain()
    End Sub

    <Fact>
    Public Sub StartsWithADocumentTheLogAndThePropertyPane()
        Dim Main = StartMain()
        Assert.StartsWith("Untitled - ", Main.Text)
        Assert.Equal(1, Main.DockPanel1.DocumentsCount)
        Assert.True(Main.Dock04.Visible)
        Assert.True(Main.Dock07.Visible)
        Assert.False(Main.Dock03.Visible)
        Assert.EndsWith("#CreateNewFile", Main.Dock04.TextBox1.Text)
    End Sub
End Class
