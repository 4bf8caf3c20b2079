Imports Xunit

Public Class SortTests
    <Fact>
    Public Sub SortShowsTheTenNumbersLargestFirst()
        Dim Main As New Form1
        Main.Show()
        ' Prompts answers, in order, the ten InputBoxes that the Input click opens.
        Using New Prompts("5", "12", "-3", "7", "0", "99", "7", "41", "8", "2")
            Main.InputButton.PerformClick()
        End Using
        Main.SortButton.PerformClick()
        ' Every number is followed by a space, the last included, and duplicates such as the two
        ' 7s are kept.
        Assert.Equal("99 41 12 8 7 7 5 2 0 -3 ", Main.DisplayText.Text)
    End Sub

    <Fact>
    Public Sub ABlankEntryCountsAsZero()
        Dim Main As New Form1
        Main.Show()
        ' The blank answer is expected to sort as 0, between the 1s and −1.
        Using New Prompts("4", "", "-1", "1", "1", "1", "1", "1", "1", "1")
            Main.InputButton.PerformClick()
        End Using
        Main.SortButton.PerformClick()
        Assert.Equal("4 1 1 1 1 1 1 1 0 -1 ", Main.DisplayText.Text)
    End Sub
End Class
