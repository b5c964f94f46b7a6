' Stand-in for the shape types of Microsoft.VisualBasic.PowerPacks (Visual Basic Power Packs,
' assembly Microsoft.VisualBasic.PowerPacks.Vs): Shape, SimpleShape, RectangleShape, OvalShape and
' the BackStyle / FillStyle enums, with only the members CYRELIN and its updater use. A shape is
' a component, not a control: its ShapeContainer (ShapeContainer.vb) paints it and raises its
' mouse events.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent = 0
        Opaque = 1
    End Enum

    ' Values outside the enum (the designers write CType(-1, FillStyle)) paint as Transparent.
    Public Enum FillStyle
        Transparent = 0
        Solid = 1
    End Enum

    ''' <summary>Base of every shape: name, visibility, border and the mouse events.</summary>
    Public MustInherit Class Shape
        Inherits Component

        Private _parent As ShapeContainer
        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Private _cursor As Cursor = Cursors.Default
        Private _borderColor As Color = SystemColors.WindowText
        Private _borderStyle As DashStyle = DashStyle.Solid
        Private _borderWidth As Integer = 1

        Public Event Click As EventHandler
        Public Event MouseHover As EventHandler
        Public Event MouseLeave As EventHandler

        Public Property Name As String = ""

        ''' <summary>The container that holds and paints the shape; setting it moves the shape.</summary>
        Public Property Parent As ShapeContainer
            Get
                Return _parent
            End Get
            Set(value As ShapeContainer)
                If value Is _parent Then Return
                If _parent IsNot Nothing Then _parent.Shapes.Remove(Me)
                If value IsNot Nothing Then value.Shapes.Add(Me)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value <> _visible Then _visible = value : Invalidate()
            End Set
        End Property

        ''' <summary>A disabled shape is still painted but raises no events.</summary>
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
            End Set
        End Property

        ''' <summary>Pointer shown while the mouse is over the shape.</summary>
        Public Property Cursor As Cursor
            Get
                Return _cursor
            End Get
            Set(value As Cursor)
                _cursor = If(value, Cursors.Default)
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                If value <> _borderColor Then _borderColor = value : Invalidate()
            End Set
        End Property

        ''' <summary>Dash pattern of the border; DashStyle.Custom draws no border.</summary>
        Public Property BorderStyle As DashStyle
            Get
                Return _borderStyle
            End Get
            Set(value As DashStyle)
                If value <> _borderStyle Then _borderStyle = value : Invalidate()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return _borderWidth
            End Get
            Set(value As Integer)
                If value <> _borderWidth Then _borderWidth = Math.Max(0, value) : Invalidate()
            End Set
        End Property

        ''' <summary>Repaints the shape (and recomputes the container's visible area).</summary>
        Public Sub Invalidate()
            If _parent IsNot Nothing Then _parent.ShapeChanged()
        End Sub

        Friend Sub SetParent(value As ShapeContainer)
            _parent = value
        End Sub

        ''' <summary>Draws the shape in container coordinates.</summary>
        Friend MustOverride Sub Paint(g As Graphics)

        ''' <summary>The pixels the shape covers and answers the mouse on (border and, if filled, inside).</summary>
        Friend MustOverride Function Area() As Region

        Friend Function Contains(pt As Point) As Boolean
            Using a = Area()
                Return a.IsVisible(pt)
            End Using
        End Function

        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseMouseHover()
            RaiseEvent MouseHover(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseMouseLeave()
            RaiseEvent MouseLeave(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _parent IsNot Nothing Then _parent.Shapes.Remove(Me)
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A shape with bounds, anchoring, background and fill.</summary>
    Public MustInherit Class SimpleShape
        Inherits Shape

        Private _bounds As New Rectangle(0, 0, 75, 23)
        Private _anchor As AnchorStyles = AnchorStyles.Top Or AnchorStyles.Left
        Private _backColor As Color = SystemColors.Control
        Private _backStyle As BackStyle = BackStyle.Transparent
        Private _fillColor As Color = Color.Black
        Private _fillStyle As FillStyle = FillStyle.Transparent

        Public Property Location As Point
            Get
                Return _bounds.Location
            End Get
            Set(value As Point)
                SetBounds(New Rectangle(value, _bounds.Size))
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _bounds.Size
            End Get
            Set(value As Size)
                SetBounds(New Rectangle(_bounds.Location, value))
            End Set
        End Property

        Public Property Left As Integer
            Get
                Return _bounds.X
            End Get
            Set(value As Integer)
                SetBounds(New Rectangle(value, _bounds.Y, _bounds.Width, _bounds.Height))
            End Set
        End Property

        Public Property Top As Integer
            Get
                Return _bounds.Y
            End Get
            Set(value As Integer)
                SetBounds(New Rectangle(_bounds.X, value, _bounds.Width, _bounds.Height))
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _bounds.Width
            End Get
            Set(value As Integer)
                SetBounds(New Rectangle(_bounds.X, _bounds.Y, value, _bounds.Height))
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return _bounds.Height
            End Get
            Set(value As Integer)
                SetBounds(New Rectangle(_bounds.X, _bounds.Y, _bounds.Width, value))
            End Set
        End Property

        ''' <summary>Edges of the container the shape keeps its distance to when the container resizes.</summary>
        Public Property Anchor As AnchorStyles
            Get
                Return _anchor
            End Get
            Set(value As AnchorStyles)
                _anchor = value
            End Set
        End Property

        ''' <summary>Inside colour, shown when BackStyle is Opaque and FillStyle is not Solid.</summary>
        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                If value <> _backColor Then _backColor = value : Invalidate()
            End Set
        End Property

        Public Property BackStyle As BackStyle
            Get
                Return _backStyle
            End Get
            Set(value As BackStyle)
                If value <> _backStyle Then _backStyle = value : Invalidate()
            End Set
        End Property

        ''' <summary>Inside colour when FillStyle is Solid (then it wins over BackColor).</summary>
        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                If value <> _fillColor Then _fillColor = value : Invalidate()
            End Set
        End Property

        Public Property FillStyle As FillStyle
            Get
                Return _fillStyle
            End Get
            Set(value As FillStyle)
                If value <> _fillStyle Then _fillStyle = value : Invalidate()
            End Set
        End Property

        Private Sub SetBounds(r As Rectangle)
            If r <> _bounds Then _bounds = r : Invalidate()
        End Sub

        ''' <summary>Moves or stretches the shape after its container grew by dx, dy.</summary>
        Friend Sub FollowAnchor(dx As Integer, dy As Integer)
            Dim r = _bounds
            If (_anchor And AnchorStyles.Left) = 0 Then
                r.X += If((_anchor And AnchorStyles.Right) <> 0, dx, dx \ 2)
            ElseIf (_anchor And AnchorStyles.Right) <> 0 Then
                r.Width = Math.Max(0, r.Width + dx)
            End If
            If (_anchor And AnchorStyles.Top) = 0 Then
                r.Y += If((_anchor And AnchorStyles.Bottom) <> 0, dy, dy \ 2)
            ElseIf (_anchor And AnchorStyles.Bottom) <> 0 Then
                r.Height = Math.Max(0, r.Height + dy)
            End If
            _bounds = r
        End Sub

        Friend Sub ScaleBy(fx As Single, fy As Single)
            _bounds = New Rectangle(CInt(Math.Round(_bounds.X * fx)), CInt(Math.Round(_bounds.Y * fy)),
                                    CInt(Math.Round(_bounds.Width * fx)), CInt(Math.Round(_bounds.Height * fy)))
        End Sub

        ''' <summary>Outline of the shape fitted in r.</summary>
        Protected Friend MustOverride Function Outline(r As Rectangle) As GraphicsPath

        Private ReadOnly Property Filled As Boolean
            Get
                Return _fillStyle = FillStyle.Solid OrElse _backStyle = BackStyle.Opaque
            End Get
        End Property

        Private ReadOnly Property HasBorder As Boolean
            Get
                Return BorderStyle <> DashStyle.Custom AndAlso BorderWidth > 0 AndAlso BorderColor.A > 0
            End Get
        End Property

        Friend Overrides Sub Paint(g As Graphics)
            If _bounds.Width <= 0 OrElse _bounds.Height <= 0 Then Return
            Using path = Outline(_bounds)
                If Filled Then
                    Dim inside = If(_fillStyle = FillStyle.Solid, _fillColor, _backColor)
                    If inside.A > 0 Then
                        Using b As New SolidBrush(inside)
                            g.FillPath(b, path)
                        End Using
                    End If
                End If
                If HasBorder Then
                    Using p As New Pen(BorderColor, BorderWidth)
                        p.DashStyle = BorderStyle
                        g.DrawPath(p, path)
                    End Using
                End If
            End Using
        End Sub

        ' A filled shape covers its whole outline; a hollow one only the ring its border is drawn on,
        ' so clicks inside it fall to whatever lies beneath.
        Friend Overrides Function Area() As Region
            Dim result As New Region(Rectangle.Empty)
            If _bounds.Width <= 0 OrElse _bounds.Height <= 0 Then Return result
            Dim pad = BorderWidth \ 2 + 1
            Dim outer = _bounds
            outer.Inflate(pad, pad)
            Using path = Outline(outer)
                result.Union(path)
            End Using
            If Not Filled Then
                Dim inner = _bounds
                inner.Inflate(-pad, -pad)
                If inner.Width > 0 AndAlso inner.Height > 0 Then
                    Using path = Outline(inner)
                        result.Exclude(path)
                    End Using
                End If
            End If
            Return result
        End Function
    End Class

    ''' <summary>A rectangle, with rounded corners when CornerRadius is above 0.</summary>
    Public Class RectangleShape
        Inherits SimpleShape

        Private _cornerRadius As Integer

        Public Property CornerRadius As Integer
            Get
                Return _cornerRadius
            End Get
            Set(value As Integer)
                If value <> _cornerRadius Then _cornerRadius = Math.Max(0, value) : Invalidate()
            End Set
        End Property

        Protected Friend Overrides Function Outline(r As Rectangle) As GraphicsPath
            Dim path As New GraphicsPath()
            Dim d = Math.Min(2 * _cornerRadius, Math.Min(r.Width, r.Height))
            If d <= 1 Then
                path.AddRectangle(r)
            Else
                path.AddArc(r.X, r.Y, d, d, 180, 90)
                path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
                path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
                path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
                path.CloseFigure()
            End If
            Return path
        End Function
    End Class

    ''' <summary>An ellipse fitted in the shape's bounds.</summary>
    Public Class OvalShape
        Inherits SimpleShape

        Protected Friend Overrides Function Outline(r As Rectangle) As GraphicsPath
            Dim path As New GraphicsPath()
            path.AddEllipse(r)
            Return path
        End Function
    End Class

End Namespace
