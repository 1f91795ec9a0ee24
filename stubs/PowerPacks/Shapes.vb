' A stand-in for Visual Basic Power Packs, which no registry serves, written from Form1's calls alone:
' a ShapeContainer control that paints its shapes and raises their mouse events, and a RectangleShape.

Public Enum BackStyle
    Transparent = 0
    Opaque = 1
End Enum

Public MustInherit Class Shape
    Private _backColor As Color
    Friend Parent As ShapeContainer
    Friend PointerOn As Boolean

    Public Property BackStyle As BackStyle
    Public Property Location As Point
    Public Property Name As String
    Public Property Size As Size

    Public Event Click As EventHandler
    Public Event MouseEnter As EventHandler
    Public Event MouseLeave As EventHandler

    Public Property BackColor As Color
        Get
            Return _backColor
        End Get
        Set(ByVal value As Color)
            _backColor = value
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Set
    End Property

    Friend Function Contains(ByVal point As Point) As Boolean
        Return New Rectangle(Location, Size).Contains(point)
    End Function

    Friend MustOverride Sub Paint(ByVal graphics As Graphics)

    Friend Sub OnClick(ByVal e As EventArgs)
        RaiseEvent Click(Me, e)
    End Sub

    Friend Sub OnMouseEnter(ByVal e As EventArgs)
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Friend Sub OnMouseLeave(ByVal e As EventArgs)
        RaiseEvent MouseLeave(Me, e)
    End Sub
End Class

Public Class RectangleShape
    Inherits Shape

    ''' <summary>
    ''' Only the fill is drawn, and only when BackStyle is Opaque. The Power Packs RectangleShape
    ''' also draws its border, which this stub never does.
    ''' </summary>
    Friend Overrides Sub Paint(ByVal graphics As Graphics)
        If BackStyle = BackStyle.Opaque Then
            Using brush As New SolidBrush(BackColor)
                graphics.FillRectangle(brush, New Rectangle(Location, Size))
            End Using
        End If
    End Sub
End Class

Public Class ShapeCollection
    Inherits Collection(Of Shape)
    Private ReadOnly owner As ShapeContainer

    Friend Sub New(ByVal owner As ShapeContainer)
        Me.owner = owner
    End Sub

    Public Sub AddRange(ByVal shapes As Shape())
        For Each shape In shapes
            Add(shape)
        Next
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
        MyBase.InsertItem(index, item)
        item.Parent = owner
        owner.Invalidate()
    End Sub
End Class

Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New ShapeCollection(Me)

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each shape In Shapes
            shape.Paint(e.Graphics)
        Next
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        Track(e.Location, e)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        MyBase.OnMouseLeave(e)
        ' A control laid over a shape takes the pointer from the container, not off the shape.
        Track(PointToClient(MousePosition), e)
    End Sub

    ' Raises MouseEnter on each shape that the pointer has come onto, MouseLeave on each it has left.
    Private Sub Track(ByVal point As Point, ByVal e As EventArgs)
        For Each shape In Shapes
            Dim pointerOn = ClientRectangle.Contains(point) AndAlso shape.Contains(point)
            If pointerOn <> shape.PointerOn Then
                shape.PointerOn = pointerOn
                If pointerOn Then shape.OnMouseEnter(e) Else shape.OnMouseLeave(e)
            End If
        Next
    End Sub

    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        For Each shape In Shapes
            If shape.Contains(e.Location) Then shape.OnClick(e)
        Next
    End Sub
End Class
