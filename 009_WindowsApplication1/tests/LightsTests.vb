Imports Microsoft.VisualBasic.PowerPacks
Imports Xunit

Public Class LightsTests
    <Fact>
    Public Sub EachButtonLightsItsLampAlone()
        Dim Main As New LightsForm
        Main.Show()
        ' Reads the three lamps each time it is called, so every assert sees the current state;
        ' Opaque means filled with BackColor, and Transparent means outline only.
        Dim Lit = Function() {Main.RedOval.BackStyle, Main.AmberOval.BackStyle, Main.GreenOval.BackStyle}

        Main.StopButton.PerformClick()
        ' Each button is expected to light its own lamp and turn the other two off.
        Assert.Equal({BackStyle.Opaque, BackStyle.Transparent, BackStyle.Transparent}, Lit())
        Main.WaitButton.PerformClick()
        Assert.Equal({BackStyle.Transparent, BackStyle.Opaque, BackStyle.Transparent}, Lit())
        Main.GoButton.PerformClick()
        Assert.Equal({BackStyle.Transparent, BackStyle.Transparent, BackStyle.Opaque}, Lit())
    End Sub
End Class
