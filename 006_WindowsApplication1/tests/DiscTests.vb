Imports Xunit

Public Class DiscTests
    <Fact>
    Public Sub WriteThenReadListsTenLinesAndAppendAddsEndOfFile()
        ' The folder is made first so that Write has somewhere to put its file.
        IO.Directory.CreateDirectory("C:/VB/Project 19")
        Dim Main As New DataForm
        Main.Show()
        Main.WriteButton.PerformClick()
        Main.ReadButton.PerformClick()
        Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) "Test File " & i), Main.DataList.Items.Cast(Of String)())

        Main.AppendButton.PerformClick()
        ' Clearing the list first makes the count of 11 come from the file alone: ten written
        ' lines plus the appended one.
        Main.DataList.Items.Clear()
        Main.ReadButton.PerformClick()
        Assert.Equal(11, Main.DataList.Items.Count)
        Assert.Equal("End of File", Main.DataList.Items(10))
    End Sub
End Class
