Imports Xunit

Public Class CalcTests
    Private Shared Function Press(Main As CalcForm, ParamArray Keys As Button()) As String
        For Each Key As Button In Keys
            Key.PerformClick()
        Next
        Return Main.AnswerText.Text
    End Function

    <Fact>
    Public Sub ChainedSumAppliesEachOperatorToTheNumberAfterIt()
        Dim Main As New CalcForm
        Main.Show()
        With Main
            Assert.Equal("7", Press(Main, .FourButton, .PlusButton, .FiveButton, .MinusButton, .TwoButton, .EqualsButton))
        End With
    End Sub

    <Fact>
    Public Sub ClearStartsTheSumAfresh()
        Dim Main As New CalcForm
        Main.Show()
        With Main
            Assert.Equal("6", Press(Main, .SixButton, .TimesButton, .ClearButton, .TwoButton, .TimesButton, .ThreeButton, .EqualsButton))
        End With
    End Sub
End Class
