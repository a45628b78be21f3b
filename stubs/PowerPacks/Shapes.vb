' Stand-in for Visual Basic Power Packs (not served by any package registry): a ShapeContainer
' that paints its line and rectangle shapes, with only the members that the project's forms use.

Public MustInherit Class Shape
    Friend Parent As ShapeContainer
    Private m_Visible As Boolean = True

    Public Property Name As String
    Public Property BorderColor As Color = Color.Black
    Public Property BorderWidth As Integer = 1

    Public Property Visible As Boolean
        Get
            Return m_Visible
        End Get
        Set(value As Boolean)
            m_Visible = value
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Set
    End Property

    Friend MustOverride Sub Draw(g As Graphics, p As Pen)
End Class

Public Class LineShape
    Inherits Shape

    Public Property X1 As Integer
    Public Property Y1 As Integer
    Public Property X2 As Integer
    Public Property Y2 As Integer

    Friend Overrides Sub Draw(g As Graphics, p As Pen)
        g.DrawLine(p, X1, Y1, X2, Y2)
    End Sub
End Class

Public Class RectangleShape
    Inherits Shape

    Public Property Location As Point
    Public Property Size As Size

    Friend Overrides Sub Draw(g As Graphics, p As Pen)
        g.DrawRectangle(p, New Rectangle(Location, Size))
    End Sub
End Class

Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New ShapeCollection(Me)

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each s As Shape In Shapes
            If s.Visible Then
                Using p As New Pen(s.BorderColor, s.BorderWidth)
                    s.Draw(e.Graphics, p)
                End Using
            End If
        Next
    End Sub
End Class

Public Class ShapeCollection
    Inherits List(Of Shape)

    Private ReadOnly m_Owner As ShapeContainer

    Friend Sub New(owner As ShapeContainer)
        m_Owner = owner
    End Sub

    ''' <summary>
    ''' Only this AddRange sets Parent, so a shape added through the inherited Add gets no container
    ''' and changing its Visible repaints nothing, whereas in Power Packs, Add attaches the shape.
    ''' </summary>
    Public Overloads Sub AddRange(items As Shape())
        For Each s As Shape In items
            s.Parent = m_Owner
        Next
        MyBase.AddRange(items)
        m_Owner.Invalidate()
    End Sub
End Class
