Public Class Form1

    Private Sub ShowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowButton.Click

        ' Display the message by setting the Text property.

        MessageText.Text = "Hello world"

    End Sub

    ''' <summary>
    ''' Leaves one space, so Text is never empty afterwards.
    ''' </summary>
    Private Sub HideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideButton.Click

        ' Hide the message by clearing the Text property.

        MessageText.Text = " "

    End Sub

    ''' <summary>
    ''' End stops the process at once, so FormClosing handlers and the My.Settings save on Shutdown
    ''' never run.
    ''' </summary>
    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click

        ' End the application by terminating the process.

        End

    End Sub

End Class
