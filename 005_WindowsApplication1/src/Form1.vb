''' <summary>
''' Asks for twelve monthly takings when Start is clicked, then shows their sum as currency; Exit
''' ends the program.
''' </summary>
Public Class Form1

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        End
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Dim m As Integer
        Dim store As String
        Dim total As Single

        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False

        total = 0
        For m = 1 To 12
            store = InputBox("Enter takings for month " & m, "Takings", "0")
            ' Val keeps only a leading number, so blank, cancelled or non-numeric entries add 0,
            ' and "12abc" adds 12.
            total = total + Val(store)
        Next m

        HeadingLabel.Visible = True
        ' A total of 1234.5 shows as $1,234.50.
        DisplayLabel.Text = Format(total, "$#,##0.00")
    End Sub
End Class
