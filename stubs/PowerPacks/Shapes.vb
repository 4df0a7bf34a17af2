' Stand-in for the Microsoft.VisualBasic.PowerPacks shapes, which no package registry here serves.
' Only the members Block Runner calls: the container paints its shapes on its form's own surface,
' under the form's controls, and does not itself cover them.
Imports System.Drawing.Drawing2D

''' <summary>
''' PowerPacks' FillStyle also has hatch patterns such as Horizontal, Vertical and Cross; this stub
''' has only Transparent and Solid, so Paint knows only a solid fill.
''' </summary>
Public Enum FillStyle
    Transparent
    Solid
End Enum

Public Enum BackStyle
    Transparent
    Opaque
End Enum

Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New ShapeCollection(Me)

    Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
        MyBase.OnParentChanged(e)
        If Parent IsNot Nothing Then AddHandler Parent.Paint, AddressOf PaintShapes
        Visible = False
    End Sub

    ' The first shape in the collection is the front one, so it is painted last.
    Private Sub PaintShapes(ByVal sender As Object, ByVal e As PaintEventArgs)
        For index As Integer = Shapes.Count - 1 To 0 Step -1
            Shapes(index).Paint(e.Graphics)
        Next
    End Sub
End Class

Public Class ShapeCollection
    Inherits System.Collections.ObjectModel.Collection(Of Shape)

    Private ReadOnly Owner As ShapeContainer

    Friend Sub New(ByVal owner As ShapeContainer)
        Me.Owner = owner
    End Sub

    Public Sub AddRange(ByVal shapes As Shape())
        For Each item As Shape In shapes
            Add(item)
        Next
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
        item.Parent = Owner
        MyBase.InsertItem(index, item)
        item.Redraw()
    End Sub
End Class

Public MustInherit Class Shape
    Friend Parent As ShapeContainer
    Private _bounds As Rectangle
    Private _visible As Boolean = True
    Private _backColor As Color
    Private _backStyle As BackStyle
    Private _fillColor As Color
    Private _fillStyle As FillStyle
    Private _borderColor As Color = Color.Black
    Private _borderWidth As Integer = 1

    ''' <summary>
    ''' These properties are only stored here. Painting and input never read them, whereas in
    ''' PowerPacks Enabled governs a shape's mouse events and FillGradientColor feeds its gradient
    ''' fill.
    ''' </summary>
    Public Property Name As String
    Public Property Enabled As Boolean = True
    Public Property AccessibleDescription As String
    Public Property BackgroundImageLayout As ImageLayout
    Public Property FillGradientColor As Color
    Public Property SelectionColor As Color

    Public Property Location As Point
        Get
            Return _bounds.Location
        End Get
        Set(ByVal value As Point)
            Change(_bounds, New Rectangle(value, _bounds.Size))
        End Set
    End Property

    Public Property Size As Size
        Get
            Return _bounds.Size
        End Get
        Set(ByVal value As Size)
            Change(_bounds, New Rectangle(_bounds.Location, value))
        End Set
    End Property

    Public Property Left As Integer
        Get
            Return _bounds.X
        End Get
        Set(ByVal value As Integer)
            Location = New Point(value, _bounds.Y)
        End Set
    End Property

    Public Property Top As Integer
        Get
            Return _bounds.Y
        End Get
        Set(ByVal value As Integer)
            Location = New Point(_bounds.X, value)
        End Set
    End Property

    Public Property Width As Integer
        Get
            Return _bounds.Width
        End Get
        Set(ByVal value As Integer)
            Size = New Size(value, _bounds.Height)
        End Set
    End Property

    Public Property Height As Integer
        Get
            Return _bounds.Height
        End Get
        Set(ByVal value As Integer)
            Size = New Size(_bounds.Width, value)
        End Set
    End Property

    Public Property Visible As Boolean
        Get
            Return _visible
        End Get
        Set(ByVal value As Boolean)
            Change(_visible, value)
        End Set
    End Property

    Public Property BackColor As Color
        Get
            Return _backColor
        End Get
        Set(ByVal value As Color)
            Change(_backColor, value)
        End Set
    End Property

    Public Property BackStyle As BackStyle
        Get
            Return _backStyle
        End Get
        Set(ByVal value As BackStyle)
            Change(_backStyle, value)
        End Set
    End Property

    Public Property FillColor As Color
        Get
            Return _fillColor
        End Get
        Set(ByVal value As Color)
            Change(_fillColor, value)
        End Set
    End Property

    Public Property FillStyle As FillStyle
        Get
            Return _fillStyle
        End Get
        Set(ByVal value As FillStyle)
            Change(_fillStyle, value)
        End Set
    End Property

    Public Property BorderColor As Color
        Get
            Return _borderColor
        End Get
        Set(ByVal value As Color)
            Change(_borderColor, value)
        End Set
    End Property

    Public Property BorderWidth As Integer
        Get
            Return _borderWidth
        End Get
        Set(ByVal value As Integer)
            Change(_borderWidth, value)
        End Set
    End Property

    Public Sub BringToFront()
        Parent.Shapes.Remove(Me)
        Parent.Shapes.Insert(0, Me)
    End Sub

    ' Redraws the area the shape covered before the change and the one it covers after it.
    Private Sub Change(Of T)(ByRef field As T, ByVal value As T)
        Redraw()
        field = value
        Redraw()
    End Sub

    Friend Sub Redraw()
        If Parent IsNot Nothing AndAlso Parent.Parent IsNot Nothing Then
            Parent.Parent.Invalidate(Rectangle.Inflate(_bounds, _borderWidth, _borderWidth), True)
        End If
    End Sub

    Friend Sub Paint(ByVal g As Graphics)
        If Not _visible Then Return
        Using figure As New GraphicsPath()
            AddFigure(figure, _bounds)
            If _backStyle = BackStyle.Opaque Then
                Using brush As New SolidBrush(_backColor)
                    g.FillPath(brush, figure)
                End Using
            End If
            If _fillStyle = FillStyle.Solid Then
                Using brush As New SolidBrush(_fillColor)
                    g.FillPath(brush, figure)
                End Using
            End If
            Using pen As New Pen(_borderColor, _borderWidth)
                g.DrawPath(pen, figure)
            End Using
        End Using
    End Sub

    Friend MustOverride Sub AddFigure(ByVal figure As GraphicsPath, ByVal bounds As Rectangle)
End Class

Public Class RectangleShape
    Inherits Shape

    Friend Overrides Sub AddFigure(ByVal figure As GraphicsPath, ByVal bounds As Rectangle)
        figure.AddRectangle(bounds)
    End Sub
End Class

Public Class OvalShape
    Inherits Shape

    Friend Overrides Sub AddFigure(ByVal figure As GraphicsPath, ByVal bounds As Rectangle)
        figure.AddEllipse(bounds)
    End Sub
End Class
