Imports System.Reflection
Imports Xunit

Public Class BlobTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own new form.
    ''' </summary>
    Private ReadOnly Main As New BlobForm

    Public Sub New()
        Main.Show()
    End Sub

    ''' <summary>
    ''' Lets the form's timer tick once, and gives the picture's new left edge.
    ''' </summary>
    Private Function NextTick() As Integer
        ' Start, together with the handler that stops the timer on its tick, makes Enabled fall to
        ' False after exactly one tick; DoEvents pumps messages so that the tick can run.
        Main.Timer1.Start()
        Do
            Application.DoEvents()
        Loop While Main.Timer1.Enabled
        Return Main.BlobImage.Left
    End Function

    <Fact>
    Public Sub TheTimerMovesThePictureRightAndWrapsItPastTheFormsWidth()
        ' Each tick stops the timer, so that no second tick comes before the picture is read.
        AddHandler Main.Timer1.Tick, Sub() Main.Timer1.Stop()
        Dim Before As Integer = Main.BlobImage.Left
        Assert.Equal(Before + 10, NextTick())
        ' With the picture placed one pixel past the form's width, one tick is expected to bring
        ' it back to left edge 1.
        Main.BlobImage.Left = Main.Width + 1
        Assert.Equal(1, NextTick())
    End Sub

    <Fact>
    Public Sub StopStartStopsAndStartsTheTimer()
        ' The first click is expected to turn the timer off, so the form starts with the timer
        ' running.
        Main.StopStartButton.PerformClick()
        Assert.False(Main.Timer1.Enabled)
        Main.StopStartButton.PerformClick()
        Assert.True(Main.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub ArrowButtonsMoveThePictureByTen()
        ' Stopping the timer here means only the arrow buttons move the picture.
        Main.StopStartButton.PerformClick()
        Dim Start As Point = Main.BlobImage.Location
        Main.UpButton.PerformClick()
        Assert.Equal(New Point(Start.X, Start.Y - 10), Main.BlobImage.Location)
        Main.RightButton.PerformClick()
        Assert.Equal(New Point(Start.X + 10, Start.Y - 10), Main.BlobImage.Location)
        Main.DownButton.PerformClick()
        ' Two downs from Start.Y − 10 give Start.Y + 10.
        Main.DownButton.PerformClick()
        Assert.Equal(New Point(Start.X + 10, Start.Y + 10), Main.BlobImage.Location)
        Main.LeftButton.PerformClick()
        Assert.Equal(New Point(Start.X, Start.Y + 10), Main.BlobImage.Location)
    End Sub

    <Fact>
    Public Sub AClickOnThePictureMakesItFiftyLarger()
        Dim Before As Size = Main.BlobImage.Size
        ' PictureBox has no PerformClick, so Click is raised through Control's protected OnClick
        ' by reflection.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main.BlobImage, {EventArgs.Empty})
        Assert.Equal(New Size(Before.Width + 50, Before.Height + 50), Main.BlobImage.Size)
    End Sub

    <Fact>
    Public Sub WanderMovesAtMostFiftyOneWay()
        ' The timer is stopped so that only Wander moves the picture between the two readings.
        Main.StopStartButton.PerformClick()
        For i As Integer = 1 To 20
            Dim Before As Point = Main.BlobImage.Location
            Main.WanderButton.PerformClick()
            ' Subtracting one Point from another gives a Size holding the x and y moves.
            Dim Moved As Size = Main.BlobImage.Location - Before
            Assert.True(Moved.Width = 0 OrElse Moved.Height = 0)
            ' Because one move is zero, the absolute value of the sum is the distance; for
            ' example, moving 30 up gives −30, which reads as 30.
            Assert.InRange(Math.Abs(Moved.Width + Moved.Height), 0, 50)
        Next
    End Sub
End Class
