''' <summary>
''' Moves a picture box around the form: a timer slides it right 10 pixels per tick and wraps it
''' back near the left edge, buttons nudge it or jump it a random distance, clicking it grows it,
''' and other buttons pause the timer or quit.
''' </summary>
Public Class BlobForm

    Private Sub BlobImage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BlobImage.Click
        BlobImage.Height += 50
        BlobImage.Width += 50
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Wraps only once the left edge passes the form's width, so the image slides fully out of
        ' view first.
        If BlobImage.Left > Me.Width Then
            BlobImage.Left = 1
        Else
            BlobImage.Left += 10
        End If

    End Sub

    Private Sub StopStartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopStartButton.Click
        Timer1.Enabled = Not Timer1.Enabled
    End Sub

    Private Sub UpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpButton.Click
        BlobImage.Top -= 10
    End Sub

    Private Sub DownButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownButton.Click
        BlobImage.Top += 10
    End Sub

    Private Sub LeftButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftButton.Click
        BlobImage.Left -= 10
    End Sub

    Private Sub RightButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightButton.Click
        BlobImage.Left += 10
    End Sub

    Private Sub WanderButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WanderButton.Click
        Dim Distance As Integer
        Dim Direction As Integer
        Randomize()

        ' Rnd gives 0 up to just under 1, and assigning to Integer rounds, so 0.73 * 50 = 36.5
        ' becomes 36 and Distance spans 0 to 50.
        Distance = Rnd() * 50

        ' Int floors 0 to 3.99 down to 0 to 3, so Direction is 1 to 4.
        Direction = Int(Rnd() * 4) + 1
        Select Case Direction
            Case 1
                BlobImage.Left += Distance 'right
            Case 2
                BlobImage.Left -= Distance 'left
            Case 3
                BlobImage.Top += Distance 'down
            Case 4
                BlobImage.Top -= Distance 'up
        End Select
    End Sub

    ''' <summary>
    ''' End stops the program at once, skipping the form's normal closing events.
    ''' </summary>
    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        End
    End Sub

End Class
