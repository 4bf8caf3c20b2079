Imports Xunit

Public Class TakingsTests
    <Fact>
    Public Sub StartTotalsTwelveMonthsCountingBlankAndTextAsNothing()
        Dim Main As New Form1
        Main.Show()
        Using New Prompts("100", "200.5", "", "abc", "0", "0", "0", "0", "0", "0", "0", "1000")
            Main.StartButton.PerformClick()
        End Using
        Assert.True(Main.HeadingLabel.Visible)
        ' The blank and "abc" answers add nothing, so 100 + 200.5 + 1000 = 1300.5, shown as
        ' currency: $1,300.50.
        Assert.Equal("$1,300.50", Main.DisplayLabel.Text)
    End Sub
End Class
