''' <summary>
''' Opens StopClock through Form1's menu and uses real waits, since its label follows the running
''' Stopwatch on Timer1's ticks. After Stop, two reads 300 ms apart must match. After a restart the
''' text only has to compare greater as a string, which holds because the fixed hh:mm:ss.f format
''' sorts like the time.
''' </summary>
Public Class StopClockTests
    Inherits FormTests

    <Fact>
    Public Sub StopClockButtonOpensAStopwatchWithStartStopAndReset()
        Dim form = ShowForm1()
        Raise(form.Label4, "OnClick", EventArgs.Empty)
        form.Button2.PerformClick()
        Dim stopClock = Forms.StopClock
        Assert.True(stopClock.Visible)
        Assert.Equal("00:00:00.0", stopClock.Label1.Text)

        stopClock.Button1.PerformClick()
        Wait(300)
        Assert.NotEqual("00:00:00.0", stopClock.Label1.Text)

        stopClock.Button2.PerformClick()
        Wait(200)
        Dim held = stopClock.Label1.Text
        Wait(300)
        Assert.Equal(held, stopClock.Label1.Text)

        stopClock.Button1.PerformClick()
        Wait(300)
        Assert.True(stopClock.Label1.Text > held)

        stopClock.Button3.PerformClick()
        Wait(200)
        Assert.Equal("00:00:00.0", stopClock.Label1.Text)
    End Sub
End Class
