Public Class StopClock

    Private Stopwatch As New Stopwatch()

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Timer1 runs all the time at 100 ms, so the label follows the stopwatch, stopped or not.
        Label1.Text = Stopwatch.Elapsed.ToString("hh\:mm\:ss\.f")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Stopwatch.Start()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Stopwatch.Stop()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Stopwatch.Reset()
    End Sub

End Class
