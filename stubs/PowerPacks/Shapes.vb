' Stand-in for the Visual Basic PowerPacks shapes (Microsoft.VisualBasic.PowerPacks), which cannot be
' had on these machines: a ShapeContainer control that draws the rectangles it holds, with only the
' members that zalreVan's forms use.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>A shape that a ShapeContainer draws.</summary>
    Public MustInherit Class Shape
        Inherits Component

        Public Property Name As String
        Friend Parent As ShapeContainer

        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    ''' <summary>A rectangle outline at Location with Size, in its container's coordinates.</summary>
    Public Class RectangleShape
        Inherits Shape

        Private _location As Point
        Private _size As Size = New Size(75, 23)

        Public Property Location As Point
            Get
                Return _location
            End Get
            Set(ByVal value As Point)
                _location = value
                If Parent IsNot Nothing Then Parent.Invalidate()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _size
            End Get
            Set(ByVal value As Size)
                _size = value
                If Parent IsNot Nothing Then Parent.Invalidate()
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As Graphics)
            g.DrawRectangle(Pens.Black, New Rectangle(_location, _size))
        End Sub
    End Class

    ''' <summary>The shapes of a ShapeContainer.</summary>
    Public Class ShapeCollection
        Inherits List(Of Shape)

        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(ByVal owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Overloads Sub AddRange(ByVal shapes As Shape())
            For Each s As Shape In shapes
                s.Parent = _owner
                Add(s)
            Next
            _owner.Invalidate()
        End Sub
    End Class

    ''' <summary>A transparent control that fills its parent and draws its shapes.</summary>
    Public Class ShapeContainer
        Inherits UserControl

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            Dock = DockStyle.Fill
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
