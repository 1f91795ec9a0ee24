''' <summary>
''' Drives the countdown form with no waiting. OpenTimer shows Form1, opens its menu through Label4
''' and clicks Button1 to reach My.Forms.Timer, and each Timer1 tick is then raised by hand. Three
''' seconds tick to two, then one, then "Time's Up!" with Timer1 off. One hour ticks once to
''' 00:59:59. With every box at zero, Start leaves Timer1 off and the label still reads 00:00:00.
''' </summary>
Public Class TimerTests
    Inherits FormTests

    ' Opens the menu and clicks Form1's Timer button.
    Private Function OpenTimer() As Clock_4_Combined.Timer
        Dim form = ShowForm1()
        Raise(form.Label4, "OnClick", EventArgs.Empty)
        form.Button1.PerformClick()
        Assert.True(Forms.Timer.Visible)
        Return Forms.Timer
    End Function

    <Fact>
    Public Sub TimerButtonOpensACountdownThatEndsInTimesUp()
        Dim timer = OpenTimer()
        timer.NumericUpDown3.Value = 3
        timer.Button1.PerformClick()
        Assert.Equal("00:00:03", timer.Label1.Text)
        Assert.True(timer.Timer1.Enabled)
        For Each timeLeft In {"00:00:02", "00:00:01", "Time's Up!"}
            Raise(timer.Timer1, "OnTick", EventArgs.Empty)
            Assert.Equal(timeLeft, timer.Label1.Text)
        Next
        Assert.False(timer.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub StartAtZeroStartsNothingAndStopHaltsACountdown()
        Dim timer = OpenTimer()
        timer.Button1.PerformClick()
        Assert.False(timer.Timer1.Enabled)
        Assert.Equal("00:00:00", timer.Label1.Text)

        timer.NumericUpDown1.Value = 1
        timer.Button1.PerformClick()
        Raise(timer.Timer1, "OnTick", EventArgs.Empty)
        Assert.Equal("00:59:59", timer.Label1.Text)
        timer.Button2.PerformClick()
        Assert.False(timer.Timer1.Enabled)
    End Sub
End Class
