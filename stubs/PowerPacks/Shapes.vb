' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not to be had here: the line and
' rectangle shapes of the forms, drawn by the ShapeContainer control that holds them.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Private mVisible As Boolean = True

        Public Property Name As String

        Friend Property Parent As ShapeContainer

        ''' <summary>
        ''' Showing or hiding a shape repaints the container that holds it.
        ''' </summary>
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(value As Boolean)
                mVisible = value
                If Parent IsNot Nothing Then Parent.Invalidate()
            End Set
        End Property

        Friend MustOverride Sub Draw(g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer
        Public Property BorderWidth As Integer = 1

        Friend Overrides Sub Draw(g As Graphics)
            Using p As New Pen(Color.Black, BorderWidth)
                g.DrawLine(p, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class RectangleShape
        Inherits Shape

        Public Property Location As Point
        Public Property Size As Size
        Public Property BorderColor As Color = Color.Black

        Friend Overrides Sub Draw(g As Graphics)
            Using p As New Pen(BorderColor)
                g.DrawRectangle(p, New Rectangle(Location, Size))
            End Using
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Private ReadOnly mOwner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            mOwner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            item.Parent = mOwner
            MyBase.InsertItem(index, item)
            mOwner.Invalidate()
        End Sub
    End Class

    ''' <summary>
    ''' A control behind the form's other controls that draws the visible shapes it holds.
    ''' </summary>
    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                If s.Visible Then s.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
