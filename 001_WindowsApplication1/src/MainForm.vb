''' <summary>
''' Start opens VerifyForm and hides both buttons; BankingForm re-shows ExitButton, whose End stops
''' the whole application.
''' </summary>
Public Class MainForm

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        VerifyForm.Show()
        StartButton.Hide()
        ExitButton.Hide()
    End Sub

    Private Sub ExitButton_Click(sender As System.Object, e As System.EventArgs) Handles ExitButton.Click
        End
    End Sub
End Class
