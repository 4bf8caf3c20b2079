''' <summary>
''' Implements a four-function calculator that evaluates left to right as each operator is pressed.
''' Digit and decimal buttons append their captions to AnswerText. Each operator button first calls
''' Calc to apply the pending operation and then stores its own code in Operation. Calc parses the
''' display, folds it into Total and clears the display. The First flag makes the next Calc start a
''' new Total instead of applying Operation: for example, 5 + 3 = stores 5, then computes 8.
''' </summary>
Public Class CalcForm

    ''' <summary>
    ''' Number holds the last parsed entry and Total the running result, both in single precision.
    ''' </summary>
    Dim Number, Total As Single
    Dim First As Boolean
    ''' <summary>
    ''' Operation codes are 1 add, 2 subtract, 3 multiply and 4 divide. The value is 0 until an
    ''' operator is pressed, and it is kept after Equals.
    ''' </summary>
    Dim Operation As Integer

    Private Sub CalcForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        First = True
    End Sub

    Private Sub OneButton_Click(sender As Object, e As EventArgs) Handles OneButton.Click
        ' Val later reads only the leading numeric part of the appended text.
        AnswerText.Text = AnswerText.Text + OneButton.Text
    End Sub

    Private Sub TwoButton_Click(sender As Object, e As EventArgs) Handles TwoButton.Click
        AnswerText.Text = AnswerText.Text + TwoButton.Text
    End Sub

    Private Sub ThreeButton_Click(sender As Object, e As EventArgs) Handles ThreeButton.Click
        AnswerText.Text = AnswerText.Text + ThreeButton.Text
    End Sub

    Private Sub FourButton_Click(sender As Object, e As EventArgs) Handles FourButton.Click
        AnswerText.Text = AnswerText.Text + FourButton.Text
    End Sub

    Private Sub FiveButton_Click(sender As Object, e As EventArgs) Handles FiveButton.Click
        AnswerText.Text = AnswerText.Text + FiveButton.Text
    End Sub

    Private Sub SixButton_Click(sender As Object, e As EventArgs) Handles SixButton.Click
        AnswerText.Text = AnswerText.Text + SixButton.Text
    End Sub

    Private Sub SevenButton_Click(sender As Object, e As EventArgs) Handles SevenButton.Click
        AnswerText.Text = AnswerText.Text + SevenButton.Text
    End Sub

    Private Sub EightButton_Click(sender As Object, e As EventArgs) Handles EightButton.Click
        AnswerText.Text = AnswerText.Text + EightButton.Text
    End Sub

    Private Sub NineButton_Click(sender As Object, e As EventArgs) Handles NineButton.Click
        AnswerText.Text = AnswerText.Text + NineButton.Text
    End Sub

    Private Sub ZeroButton_Click(sender As Object, e As EventArgs) Handles ZeroButton.Click
        AnswerText.Text = AnswerText.Text + ZeroButton.Text
    End Sub

    Private Sub DecimalButton_Click(sender As Object, e As EventArgs) Handles DecimalButton.Click
        AnswerText.Text = AnswerText.Text + DecimalButton.Text
    End Sub

    Private Sub PlusButton_Click(sender As Object, e As EventArgs) Handles PlusButton.Click
        ' Chaining 2 + 3 * gives 5 here, before the multiply is recorded.
        Calc(Operation)
        Operation = 1
    End Sub

    Private Sub MinusButton_Click(sender As Object, e As EventArgs) Handles MinusButton.Click
        Calc(Operation)
        Operation = 2
    End Sub

    Private Sub TimesButton_Click(sender As Object, e As EventArgs) Handles TimesButton.Click
        Calc(Operation)
        Operation = 3
    End Sub

    Private Sub DivideButton_Click(sender As Object, e As EventArgs) Handles DivideButton.Click
        Calc(Operation)
        Operation = 4
    End Sub

    Private Sub Calc(Op As Object)
        ' Val returns 0 for empty text, so a second operator press in a row applies 0.
        Number = Val(AnswerText.Text)
        If First Then
            Total = Number
            First = False
        Else
            Select Case Op
                Case 1
                    Total = Total + Number
                Case 2
                    Total = Total - Number
                Case 3
                    Total = Total * Number
                Case 4
                    ' Single division by zero gives infinity or NaN rather than an exception.
                    Total = Total / Number
            End Select
        End If
        AnswerText.Text = ""
    End Sub

    Private Sub EqualsButton_Click(sender As Object, e As EventArgs) Handles EqualsButton.Click
        Calc(Operation)
        AnswerText.Text = Total
        ' When an operator follows, the displayed Total is reparsed as a new starting value, so
        ' the chain continues.
        First = True
    End Sub

    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        AnswerText.Text = ""
        Total = 0
        ' Operation is left as it was, and First being True makes the next Calc ignore it.
        First = True
    End Sub

    Private Sub OffButton_Click(sender As Object, e As EventArgs) Handles OffButton.Click
        End
    End Sub
End Class
