''' <summary>
''' Counts down from the hours, minutes and seconds set in the three boxes. Button1 loads TimeLeft
''' and enables Timer1 only when the total is above zero. Each Timer1 tick takes one second off and
''' shows the rest, and at exactly zero it turns Timer1 off and shows "Time's Up!". Button2 only
''' disables Timer1, so TimeLeft keeps its value.
''' </summary>
Public Class Timer

    Private TimeLeft As TimeSpan

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The boxes give hours, minutes and seconds. With all three at zero nothing starts.
        TimeLeft = New TimeSpan(NumericUpDown1.Value, NumericUpDown2.Value, NumericUpDown3.Value)
        If TimeLeft > TimeSpan.Zero Then
            Label1.Text = TimeLeft.ToString()
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TimeLeft = TimeLeft - TimeSpan.FromSeconds(1)
        Label1.Text = TimeLeft.ToString()
        If TimeLeft = TimeSpan.Zero Then
            Timer1.Enabled = False
            Label1.Text = "Time's Up!"
        End If
    End Sub

End Class
