' Stand-in for the Visual Basic Power Packs shapes (Microsoft.VisualBasic.PowerPacks), which can't be
' had here. It holds only the members that the program's designer files set or call: a ShapeContainer
' covers its parent's client area, lets the form show through and draws its shapes, and a shape that
' changes is drawn again.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            BackColor = Color.Transparent
            Dock = DockStyle.Fill
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            For Each item As Shape In Shapes
                item.Draw(e.Graphics)
            Next
            MyBase.OnPaint(e)
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits List(Of Shape)

        Private ReadOnly owner As ShapeContainer

        Friend Sub New(ByVal owner As ShapeContainer)
            Me.owner = owner
        End Sub

        Public Overloads Sub AddRange(ByVal items As Shape())
            For Each item As Shape In items
                item.Parent = owner
                Add(item)
            Next
            owner.Invalidate()
        End Sub
    End Class

    Public MustInherit Class Shape
        Friend Parent As ShapeContainer
        Private _borderColor As Color = Color.Black

        Public Property Name As String
        ''' <summary>
        ''' Anchor is stored but never applied, so shapes keep their coordinates when the container
        ''' resizes. Power Packs shapes move and stretch with their Anchor.
        ''' </summary>
        Public Property Anchor As AnchorStyles

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(ByVal value As Color)
                Change(_borderColor, value)
            End Set
        End Property

        ''' <summary>
        ''' Stores a new value and has the container draw the shapes again when it differs.
        ''' </summary>
        Protected Sub Change(Of T)(ByRef field As T, ByVal value As T)
            If Equals(field, value) Then Return
            field = value
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Sub

        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Private _x1, _y1, _x2, _y2 As Integer

        Public Property X1 As Integer
            Get
                Return _x1
            End Get
            Set(ByVal value As Integer)
                Change(_x1, value)
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return _y1
            End Get
            Set(ByVal value As Integer)
                Change(_y1, value)
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return _x2
            End Get
            Set(ByVal value As Integer)
                Change(_x2, value)
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return _y2
            End Get
            Set(ByVal value As Integer)
                Change(_y2, value)
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using pen As New Pen(BorderColor)
                g.DrawLine(pen, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' A shape drawn inside its bounds: the outline in the border colour, filled where the fill
    ''' colour is not transparent.
    ''' </summary>
    Public MustInherit Class SimpleShape
        Inherits Shape

        Private _bounds As Rectangle
        Private _fillColor As Color = Color.Transparent

        ''' <summary>
        ''' BackColor is stored but never drawn, while in Power Packs a shape whose BackStyle is
        ''' Opaque is painted with it.
        ''' </summary>
        Public Property BackColor As Color
        Public Property SelectionColor As Color

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(ByVal value As Color)
                Change(_fillColor, value)
            End Set
        End Property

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

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using path As New Drawing2D.GraphicsPath(), pen As New Pen(BorderColor), brush As New SolidBrush(FillColor)
                AddOutline(path, _bounds)
                ' Filling here depends only on FillColor's alpha. In Power Packs the fill is drawn
                ' only when FillStyle is set to something other than Transparent, its default.
                If FillColor.A > 0 Then g.FillPath(brush, path)
                g.DrawPath(pen, path)
            End Using
        End Sub

        Protected MustOverride Sub AddOutline(ByVal path As Drawing2D.GraphicsPath, ByVal bounds As Rectangle)
    End Class

    Public Class OvalShape
        Inherits SimpleShape

        Protected Overrides Sub AddOutline(ByVal path As Drawing2D.GraphicsPath, ByVal bounds As Rectangle)
            path.AddEllipse(bounds)
        End Sub
    End Class

    Public Class RectangleShape
        Inherits SimpleShape

        Protected Overrides Sub AddOutline(ByVal path As Drawing2D.GraphicsPath, ByVal bounds As Rectangle)
            path.AddRectangle(bounds)
        End Sub
    End Class

End Namespace
