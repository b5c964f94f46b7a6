' Stand-in for Microsoft.VisualBasic.PowerPacks.ShapeContainer and ShapeCollection (Visual Basic
' Power Packs): the control that holds shapes, paints them and turns the mouse over them into
' the shapes' own events. Its Region is the union of the visible shapes, so the areas without a
' shape show and reach the controls beneath it.
Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>
    ''' This stub derives straight from Control, while the Power Packs ShapeContainer derives from
    ''' UserControl, so it lacks the scrolling and container members that class inherits.
    ''' </summary>
    Public Class ShapeContainer
        Inherits Control

        Private ReadOnly _shapes As ShapeCollection
        Private _hot As Shape          ' shape under the pointer
        Private _pressed As Shape      ' shape the button went down on
        Private _hoverRaised As Boolean
        Private _hoverTimer As Timer
        Private _lastSize As Size

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.SupportsTransparentBackColor Or
                     ControlStyles.ResizeRedraw, True)
            SetStyle(ControlStyles.Selectable, False)
            BackColor = Color.Transparent
            Dock = DockStyle.Fill
            _shapes = New ShapeCollection(Me)
        End Sub

        ''' <summary>The shapes, front-most first.</summary>
        Public ReadOnly Property Shapes As ShapeCollection
            Get
                Return _shapes
            End Get
        End Property

        Friend Sub ShapeChanged()
            UpdateRegion()
            Invalidate()
        End Sub

        Friend Sub ShapeRemoved(s As Shape)
            If s Is _hot Then _hot = Nothing : Cursor = Cursors.Default
            If s Is _pressed Then _pressed = Nothing
            ShapeChanged()
        End Sub

        Private Sub UpdateRegion()
            If Not IsHandleCreated Then Return
            Dim area As New Region(Rectangle.Empty)
            For Each s In _shapes
                If s.Visible Then
                    Using a = s.Area()
                        area.Union(a)
                    End Using
                End If
            Next
            Region = area
            X11Shape.Apply(Me, area)
        End Sub

        Private Function ShapeAt(pt As Point) As Shape
            For Each s In _shapes
                If s.Visible AndAlso s.Contains(pt) Then Return s
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            UpdateRegion()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            For i = _shapes.Count - 1 To 0 Step -1
                If _shapes(i).Visible Then _shapes(i).Paint(e.Graphics)
            Next
            MyBase.OnPaint(e)
        End Sub

        ' Anchored shapes follow the container once it has had a first size.
        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            Dim dx = Width - _lastSize.Width
            Dim dy = Height - _lastSize.Height
            If Not _lastSize.IsEmpty AndAlso (dx <> 0 OrElse dy <> 0) Then
                For Each s In _shapes
                    Dim simple = TryCast(s, SimpleShape)
                    If simple IsNot Nothing Then simple.FollowAnchor(dx, dy)
                Next
                ShapeChanged()
            End If
            _lastSize = Size
        End Sub

        ' Form auto-scaling scales the controls; the shapes go with them (and the size the anchors
        ' count from, so the resize that follows does not move them again).
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            If factor.Width = 1.0F AndAlso factor.Height = 1.0F Then Return
            For Each s In _shapes
                Dim simple = TryCast(s, SimpleShape)
                If simple IsNot Nothing Then simple.ScaleBy(factor.Width, factor.Height)
            Next
            _lastSize = New Size(CInt(Math.Round(_lastSize.Width * factor.Width)), CInt(Math.Round(_lastSize.Height * factor.Height)))
            ShapeChanged()
        End Sub

        Private Sub SetHot(s As Shape)
            If s Is _hot Then Return
            Dim old = _hot
            _hot = s
            _hoverRaised = False
            Cursor = If(s IsNot Nothing AndAlso s.Enabled, s.Cursor, Cursors.Default)
            If old IsNot Nothing AndAlso old.Enabled Then old.RaiseMouseLeave()
            If _hot IsNot Nothing Then
                If _hoverTimer Is Nothing Then
                    _hoverTimer = New Timer With {.Interval = Math.Max(100, SystemInformation.MouseHoverTime)}
                    AddHandler _hoverTimer.Tick, AddressOf HoverTick
                End If
                _hoverTimer.Stop()
                _hoverTimer.Start()
            End If
        End Sub

        ' MouseHover: once per entry, after the pointer has stayed on the shape for the hover time.
        Private Sub HoverTick(sender As Object, e As EventArgs)
            _hoverTimer.Stop()
            If _hot Is Nothing OrElse _hoverRaised OrElse Not _hot.Enabled Then Return
            If Not _hot.Contains(PointToClient(MousePosition)) Then Return
            _hoverRaised = True
            _hot.RaiseMouseHover()
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            SetHot(ShapeAt(e.Location))
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            SetHot(Nothing)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Dim s = ShapeAt(e.Location)
            SetHot(s)
            _pressed = s
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dim s = ShapeAt(e.Location)
            Dim pressed = _pressed
            _pressed = Nothing
            If s IsNot Nothing AndAlso s Is pressed AndAlso s.Enabled Then s.RaiseClick()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _hoverTimer IsNot Nothing Then _hoverTimer.Dispose() : _hoverTimer = Nothing
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>The shapes of one container; adding a shape takes it from its former container.</summary>
    Public Class ShapeCollection
        Inherits Collection(Of Shape)

        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            If item Is Nothing Then Throw New ArgumentNullException(NameOf(item))
            If item.Parent IsNot Nothing Then
                If item.Parent Is _owner AndAlso IndexOf(item) < index Then index -= 1
                item.Parent.Shapes.Remove(item)
            End If
            MyBase.InsertItem(Math.Min(index, Count), item)
            item.SetParent(_owner)
            _owner.ShapeChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Shape)
            RemoveAt(index)
            Insert(index, item)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim item = Me(index)
            MyBase.RemoveItem(index)
            item.SetParent(Nothing)
            _owner.ShapeRemoved(item)
        End Sub

        Protected Overrides Sub ClearItems()
            Dim old = New List(Of Shape)(Me)
            MyBase.ClearItems()
            For Each s In old
                s.SetParent(Nothing)
                _owner.ShapeRemoved(s)
            Next
        End Sub
    End Class

End Namespace
