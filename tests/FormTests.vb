' Windows Forms needs the X display, one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What the tests share: the program's own forms (My.Forms, as the program builds them), the events
' that Windows Forms raises on them, and closing every form after each test.
Public MustInherit Class FormTests
    Implements IDisposable

    Friend ReadOnly Forms As Clock_4_Combined.My.MyProject.MyForms = Clock_4_Combined.My.MyProject.Forms

    ' Shows the main form, which runs Form1_Load.
    Protected Function ShowForm1() As Form1
        Forms.Form1.Show()
        Application.DoEvents()
        Return Forms.Form1
    End Function

    ' Calls a protected method such as OnClick or OnTick, as Windows Forms does for the event.
    Protected Shared Sub Raise(ByVal target As Object, ByVal name As String, ByVal ParamArray args As Object())
        Dim types = args.Select(Function(arg) arg.GetType()).ToArray()
        target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, types, Nothing).Invoke(target, args)
    End Sub

    Protected Shared Sub Wait(ByVal milliseconds As Integer)
        Dim clock = Stopwatch.StartNew()
        While clock.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub
End Class
