Imports Xunit

Public Class StudentTests
    <Fact>
    Public Sub DisplayShowsEachAverageInTurnAndSaveWritesSevenLinesAStudent()
        IO.Directory.CreateDirectory("C:/VB/Project 19")
        Dim Main As New DataForm
        Main.Show()
        ' Three answers per student (first name, surname, ID) for four students.
        Using New Prompts("Ann", "Lee", "11", "Bob", "Roe", "12", "Cy", "Poe", "13", "Di", "Wu", "14")
            Main.StartButton.PerformClick()
        End Using
        ' Three scores per student, given in the same student order.
        Using New Prompts("70", "80", "90", "60", "60", "63", "100", "95", "90", "0", "1", "2")
            Main.ScoreButton.PerformClick()
        End Using
        Main.CalcButton.PerformClick()

        Dim Shown As New List(Of String)
        For i As Integer = 1 To 5
            Main.DisplayButton.PerformClick()
            Shown.Add(Main.DisplayText.Text)
        Next
        ' Averages are whole numbers, for example (60 + 60 + 63) / 3 = 61 and (0 + 1 + 2) / 3 = 1,
        ' and the fifth click wraps back to the first student.
        Assert.Equal({"Lee 80", "Roe 61", "Poe 95", "Wu 1", "Lee 80"}, Shown)

        Main.SaveButton.PerformClick()
        ' Each student is saved as ID, surname, first name, three scores and average: seven lines
        ' each, 28 in all.
        Assert.Equal({"11", "Lee", "Ann", "70", "80", "90", "80",
                      "12", "Roe", "Bob", "60", "60", "63", "61",
                      "13", "Poe", "Cy", "100", "95", "90", "95",
                      "14", "Wu", "Di", "0", "1", "2", "1"}, IO.File.ReadAllLines("C:/VB/Project 19/student.dat"))
    End Sub

    <Fact>
    Public Sub ABlankIDOrScoreCountsAsZeroAndSaveMakesAMissingFolder()
        ' Deleting the folder makes the test check that Save creates it.
        If IO.Directory.Exists("C:/VB/Project 19") Then IO.Directory.Delete("C:/VB/Project 19", True)
        Dim Main As New DataForm
        Main.Show()
        Using New Prompts("Ann", "Lee", "", "Bob", "Roe", "12", "Cy", "Poe", "13", "Di", "Wu", "14")
            Main.StartButton.PerformClick()
        End Using
        Using New Prompts("abc", "90", "60", "60", "60", "63", "100", "95", "90", "0", "1", "2")
            Main.ScoreButton.PerformClick()
        End Using
        Main.CalcButton.PerformClick()
        Main.SaveButton.PerformClick()
        ' The blank ID and the "abc" score both count as 0, so the average is (0 + 90 + 60) / 3 =
        ' 50.
        Assert.Equal({"0", "Lee", "Ann", "0", "90", "60", "50"}, IO.File.ReadAllLines("C:/VB/Project 19/student.dat").Take(7))
    End Sub
End Class
