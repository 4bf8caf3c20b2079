Imports Xunit

Public Class MessageTests
    <Fact>
    Public Sub ShowPutsHelloWorldAndHideLeavesASpace()
        Dim Main As New Form1
        Main.Show()
        Main.ShowButton.PerformClick()
        Assert.Equal("Hello world", Main.MessageText.Text)
        Main.HideButton.PerformClick()
        ' Hide is expected to leave a single space, not an empty string.
        Assert.Equal(" ", Main.MessageText.Text)
    End Sub
End Class
