Imports Xunit

Public Class CalcTests
    ''' <summary>
    ''' Each test gets a new instance and so a new calculator.
    ''' </summary>
    Private ReadOnly Main As New CalcForm

    Public Sub New()
        Main.Show()
    End Sub

    ''' <summary>
    ''' Clicks the keys in order and returns the display after the last click.
    ''' </summary>
    Private Function Press(ParamArray Keys As Button()) As String
        For Each Key As Button In Keys
            Key.PerformClick()
        Next
        Return Main.AnswerText.Text
    End Function

    <Fact>
    Public Sub ChainedSumAppliesEachOperatorToTheNumberAfterIt()
        With Main
            ' 4 + 5 − 2 = 7, with each operator applied to the number after it.
            Assert.Equal("7", Press(.FourButton, .PlusButton, .FiveButton, .MinusButton, .TwoButton, .EqualsButton))
        End With
    End Sub

    <Fact>
    Public Sub ClearStartsTheSumAfresh()
        With Main
            ' Clear drops "6 ×"; without it the result would be 36, not 2 × 3 = 6.
            Assert.Equal("6", Press(.SixButton, .TimesButton, .ClearButton, .TwoButton, .TimesButton, .ThreeButton, .EqualsButton))
        End With
    End Sub
End Class
