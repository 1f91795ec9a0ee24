''' <summary>
''' Shows the current time, date and weekday, plus a hover panel that reveals two buttons which open
''' other forms. At load the clock labels are hidden and Label6 is shown. Timer2's first tick swaps
''' them and then turns itself off, while Timer1 rewrites the clock text on every tick.
''' RectangleShape1, Label4 and Label5 share one toggle of Button1 and Button2. Label4 is the hint
''' shown while the buttons are hidden and Label5 the hint shown while they are visible, and leaving
''' the shape hides both hints.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Each DayOfWeek value is checked in turn and mapped to its English name, and all seven values
    ''' are covered, so Label3 is set on every tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label1.Text = TimeOfDay()
        Label2.Text = My.Computer.Clock.LocalTime.Date
        If My.Computer.Clock.LocalTime.DayOfWeek = DayOfWeek.Sunday Then
            Label3.Text = "Sunday"
        ElseIf My.Computer.Clock.LocalTime.DayOfWeek = DayOfWeek.Monday Then
            Label3.Text = "Monday"
        ElseIf My.Computer.Clock.LocalTime.DayOfWeek = DayOfWeek.Tuesday Then
            Label3.Text = "Tuesday"
        ElseIf My.Computer.Clock.LocalTime.DayOfWeek = DayOfWeek.Wednesday Then
            Label3.Text = "Wednesday"
        ElseIf My.Computer.Clock.LocalTime.DayOfWeek = DayOfWeek.Thursday Then
            Label3.Text = "Thursday"
        ElseIf My.Computer.Clock.LocalTime.DayOfWeek = DayOfWeek.Friday Then
            Label3.Text = "Friday"
        ElseIf My.Computer.Clock.LocalTime.DayOfWeek = DayOfWeek.Saturday Then
            Label3.Text = "Saturday"
        End If
    End Sub

    ''' <summary>
    ''' The transparent back color set here is the state that MouseEnter checks before it highlights
    ''' the shape.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Label6.Visible = True
        Timer2.Enabled = True
        Label4.Visible = False
        Label5.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        RectangleShape1.BackColor = Color.Transparent
    End Sub

    Private Sub RectangleShape1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape1.MouseEnter
        ' Both branches require a transparent background, so a second MouseEnter while the shape
        ' is already maroon changes nothing. The buttons' visibility decides which hint appears:
        ' Label4 when hidden, Label5 when shown.
        If RectangleShape1.BackColor = Color.Transparent And Button1.Visible = False And Button2.Visible = False Then
            RectangleShape1.BackColor = Color.Maroon
            Label4.Visible = True
            Label4.ForeColor = Color.White
            Label5.Visible = False
            Cursor = Cursors.Hand
        ElseIf RectangleShape1.BackColor = Color.Transparent And Button1.Visible = True And Button2.Visible = True Then
            Label4.Visible = False
            Label5.Visible = True
            Cursor = Cursors.Hand
            RectangleShape1.BackColor = Color.Maroon
        End If
    End Sub

    Private Sub RectangleShape1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape1.Click
        ' The toggle tests Button1 alone, which works because every handler here sets both buttons
        ' together.
        If Button1.Visible = False Then
            Button1.Visible = True
            Button2.Visible = True
            Label4.Visible = False
            Label5.Visible = True
        Else
            Button1.Visible = False
            Button2.Visible = False
            Label4.Visible = True
            Label5.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Repeats the shape's toggle, so clicking this hint has the same effect as clicking the shape.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        If Button1.Visible = False Then
            Button1.Visible = True
            Button2.Visible = True
            Label4.Visible = False
            Label5.Visible = True
        Else
            Button1.Visible = False
            Button2.Visible = False
            Label4.Visible = True
            Label5.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Going back to transparent re-arms MouseEnter's condition, while the buttons keep whatever
    ''' visibility the last click left them with.
    ''' </summary>
    Private Sub RectangleShape1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape1.MouseLeave
        RectangleShape1.BackColor = Color.Transparent
        Label4.Visible = False
        Label5.Visible = False
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The same toggle again, so the hint that is currently shown can also open or close the
    ''' buttons.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        If Button1.Visible = False Then
            Button1.Visible = True
            Button2.Visible = True
            Label4.Visible = False
            Label5.Visible = True
        Else
            Button1.Visible = False
            Button2.Visible = False
            Label4.Visible = True
            Label5.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Disabling the timer inside its own tick makes it fire only once, so the splash lasts one
    ''' Interval.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Label1.Visible = True
        Label2.Visible = True
        Label3.Visible = True
        Label6.Visible = False
        Timer2.Enabled = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Opens the default instance of the Timer form without blocking this one.
        Timer.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        StopClock.Show()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        ' Closes all open forms and ends the application's message loop.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' The hand cursor marks Label7 as clickable, and MouseLeave restores the default cursor.
    ''' </summary>
    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Cursor = Cursors.Hand
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Cursor = Cursors.Default
    End Sub

End Class
