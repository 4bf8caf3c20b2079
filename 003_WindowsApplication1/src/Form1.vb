''' <summary>
''' Reads ten integers through input dialogs, bubble-sorts them into descending order and lists them
''' in a text box; the input button hides itself and reveals the sort button.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Only indexes 1 to 10 are used, so slot 0 is never read.
    ''' </summary>
    Private Number(10) As Integer
    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        End
    End Sub
    Private Sub InputButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputButton.Click
        For i As Integer = 1 To 10
            ' Val gives 0 for Cancel, blank or non-numeric input.
            Number(i) = Val(InputBox("Enter number " & i, "Data Entry"))
        Next
        InputButton.Visible = False
        SortButton.Visible = True
    End Sub
    Private Sub SortButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SortButton.Click
        Dim Swapped As Boolean = True
        ' Passes repeat until one makes no swap.
        Do While (Swapped = True)
            Swapped = False
            For i As Integer = 1 To 9
                ' Swapping when the left value is smaller gives descending order, so 2, 5 becomes
                ' 5, 2.
                If Number(i) < Number(i + 1) Then
                    Dim Temp As Integer = Number(i)
                    Number(i) = Number(i + 1)
                    Number(i + 1) = Temp
                    Swapped = True
                End If
            Next
        Loop
        DisplayText.Visible = True
        For i As Integer = 1 To 10
            ' Appends to any existing text, leaving a trailing space.
            DisplayText.Text = DisplayText.Text & Number(i) & " "
        Next
        ' Hiding the button stops a second click from appending the list again.
        SortButton.Visible = False

    End Sub
End Class
