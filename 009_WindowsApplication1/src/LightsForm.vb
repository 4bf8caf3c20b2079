Option Strict On
Option Explicit On

''' <summary>
''' The designer makes only the red oval opaque, so the lights start at Stop.
''' </summary>
Public Class LightsForm


    ''' <summary>
    ''' End stops the program at once, so FormClosing, FormClosed and Dispose never run.
    ''' </summary>
    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        ' Exit program.
        End
    End Sub

    Private Sub StopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopButton.Click
        ' Show red and turn off other lights.
        RedOval.BackStyle = PowerPacks.BackStyle.Opaque
        ' Transparent hides the fill colour and leaves only the outline, which reads as an unlit
        ' lamp.
        AmberOval.BackStyle = PowerPacks.BackStyle.Transparent
        GreenOval.BackStyle = PowerPacks.BackStyle.Transparent
    End Sub

    Private Sub WaitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WaitButton.Click
        ' Show amber and turn off other lights.
        RedOval.BackStyle = PowerPacks.BackStyle.Transparent
        AmberOval.BackStyle = PowerPacks.BackStyle.Opaque
        GreenOval.BackStyle = PowerPacks.BackStyle.Transparent

    End Sub

    Private Sub GoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoButton.Click
        ' Show green and turn off other lights.
        RedOval.BackStyle = PowerPacks.BackStyle.Transparent
        AmberOval.BackStyle = PowerPacks.BackStyle.Transparent
        GreenOval.BackStyle = PowerPacks.BackStyle.Opaque
    End Sub


End Class
