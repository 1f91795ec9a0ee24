''' <summary>
''' Checks Form1 by calling its protected event methods directly through FormTests.Raise.
''' MovePointer raises OnMouseMove on ShapeContainer1 at a point. ClickPointer moves there first, so
''' the shape's entered state is set before OnMouseClick. OnStrip and OffStrip are the positions the
''' tests treat as on and off the strip. The strip tests build on each other's state: a strip click
''' opens the menu, and that decides whether the next hover shows Label4 or Label5. The clock test
''' lets the shown time trail Now by up to two seconds.
''' </summary>
Public Class Form1Tests
    Inherits FormTests

    Private ReadOnly OnStrip As New Point(5, 10)
    Private ReadOnly OffStrip As New Point(200, 90)

    Private Sub MovePointer(ByVal form As Form1, ByVal point As Point)
        Raise(form.ShapeContainer1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, point.X, point.Y, 0))
    End Sub

    Private Sub ClickPointer(ByVal form As Form1, ByVal point As Point)
        MovePointer(form, point)
        Raise(form.ShapeContainer1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, point.X, point.Y, 0))
    End Sub

    <Fact>
    Public Sub StartMakesForm1TheMainForm()
        Dim app = Clock_4_Combined.My.MyProject.Application
        Raise(app, "OnCreateMainForm")
        Dim mainForm = app.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app)
        Assert.Same(Forms.Form1, mainForm)
    End Sub

    <Fact>
    Public Sub LoadingShowsFetchingInformationUntilTimer2FiresOnce()
        Dim form = ShowForm1()
        Assert.True(form.Label6.Visible)
        Assert.False(form.Label1.Visible Or form.Label2.Visible Or form.Label3.Visible)
        Assert.True(form.Timer2.Enabled)

        Raise(form.Timer2, "OnTick", EventArgs.Empty)
        Assert.True(form.Label1.Visible And form.Label2.Visible And form.Label3.Visible)
        Assert.False(form.Label6.Visible)
        Assert.False(form.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub Timer1ShowsTheTimeDateAndEnglishDayName()
        Dim form = ShowForm1()
        Raise(form.Timer1, "OnTick", EventArgs.Empty)
        Assert.InRange((Now.TimeOfDay - CDate(form.Label1.Text).TimeOfDay).TotalSeconds, 0, 2)
        Assert.Equal(Today, CDate(form.Label2.Text))
        Assert.Equal(Today.DayOfWeek.ToString(), form.Label3.Text)
    End Sub

    <Fact>
    Public Sub RedXShowsTheHandAndEndsTheProgram()
        Dim form = ShowForm1()
        Raise(form.Label7, "OnMouseEnter", EventArgs.Empty)
        Assert.Equal(Cursors.Hand, form.Cursor)
        Raise(form.Label7, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(Cursors.Default, form.Cursor)

        Raise(form.Label7, "OnClick", EventArgs.Empty)
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub PointerOnTheStripHighlightsItWithTheArrowOfTheMenuState()
        Dim form = ShowForm1()
        MovePointer(form, OnStrip)
        Assert.Equal(Color.Maroon, form.RectangleShape1.BackColor)
        Assert.True(form.Label4.Visible)
        Assert.False(form.Label5.Visible)
        Assert.Equal(Cursors.Hand, form.Cursor)

        MovePointer(form, OffStrip)
        Assert.Equal(Color.Transparent, form.RectangleShape1.BackColor)
        Assert.False(form.Label4.Visible Or form.Label5.Visible)
        Assert.Equal(Cursors.Default, form.Cursor)

        ClickPointer(form, OnStrip)
        MovePointer(form, OffStrip)
        MovePointer(form, OnStrip)
        Assert.Equal(Color.Maroon, form.RectangleShape1.BackColor)
        Assert.False(form.Label4.Visible)
        Assert.True(form.Label5.Visible)
    End Sub

    <Fact>
    Public Sub ClicksOnTheStripOrAnArrowOpenAndCloseTheMenu()
        Dim form = ShowForm1()
        ClickPointer(form, OnStrip)
        Assert.True(form.Button1.Visible And form.Button2.Visible And form.Label5.Visible)
        Assert.False(form.Label4.Visible)
        ClickPointer(form, OnStrip)
        Assert.False(form.Button1.Visible Or form.Button2.Visible Or form.Label5.Visible)
        Assert.True(form.Label4.Visible)

        Raise(form.Label4, "OnClick", EventArgs.Empty)
        Assert.True(form.Button1.Visible And form.Button2.Visible And form.Label5.Visible)
        Raise(form.Label5, "OnClick", EventArgs.Empty)
        Assert.False(form.Button1.Visible Or form.Button2.Visible)
        Assert.True(form.Label4.Visible)
    End Sub
End Class
