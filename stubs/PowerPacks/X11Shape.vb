' Part of the stand-in for Microsoft.VisualBasic.PowerPacks (Visual Basic Power Packs). On
' Windows a control's Region cuts its window, which is how the real ShapeContainer lets the
' areas without a shape show and reach the controls beneath. Mono's X11 driver only clips
' painting to the Region, so under X this also cuts the window itself with the X SHAPE
' extension (libXext). Elsewhere, or if the libraries are missing, it does nothing.
Imports System.Runtime.InteropServices

Namespace Microsoft.VisualBasic.PowerPacks

    Friend NotInheritable Class X11Shape

        <StructLayout(LayoutKind.Sequential)>
        Private Structure XRectangle
            Public X As Short
            Public Y As Short
            Public Width As UShort
            Public Height As UShort
        End Structure

        <DllImport("libX11.so.6")>
        Private Shared Function XOpenDisplay(name As IntPtr) As IntPtr
        End Function

        <DllImport("libX11.so.6")>
        Private Shared Function XQueryTree(display As IntPtr, w As IntPtr, ByRef root As IntPtr, ByRef parent As IntPtr,
                                           ByRef children As IntPtr, ByRef count As Integer) As Integer
        End Function

        <DllImport("libX11.so.6")>
        Private Shared Function XFree(data As IntPtr) As Integer
        End Function

        <DllImport("libX11.so.6")>
        Private Shared Function XFlush(display As IntPtr) As Integer
        End Function

        <DllImport("libXext.so.6")>
        Private Shared Sub XShapeCombineRectangles(display As IntPtr, w As IntPtr, kind As Integer, x As Integer, y As Integer,
                                                   rects As XRectangle(), count As Integer, op As Integer, ordering As Integer)
        End Sub

        Private Const ShapeBounding As Integer = 0
        Private Const ShapeSet As Integer = 0
        Private Const Unsorted As Integer = 0

        Private Shared _display As IntPtr
        Private Shared _broken As Boolean = Type.GetType("Mono.Runtime") Is Nothing OrElse
                                            Environment.OSVersion.Platform <> PlatformID.Unix

        ''' <summary>Cuts the X window of c to area (client coordinates).</summary>
        Public Shared Sub Apply(c As Control, area As Region)
            If _broken OrElse Not c.IsHandleCreated Then Return
            Try
                If _display = IntPtr.Zero Then _display = XOpenDisplay(IntPtr.Zero)
                If _display = IntPtr.Zero Then _broken = True : Return
                ' Mono's Handle is the client window; the frame ("whole") window around it is its X parent.
                Dim root, parent, children As IntPtr, count As Integer
                If XQueryTree(_display, c.Handle, root, parent, children, count) = 0 Then Return
                If children <> IntPtr.Zero Then XFree(children)
                Dim rects As New List(Of XRectangle)
                Using m As New Matrix()
                    For Each r In area.GetRegionScans(m)
                        Dim x = CInt(Math.Floor(r.X)), y = CInt(Math.Floor(r.Y))
                        Dim w = CInt(Math.Ceiling(r.Right)) - x, h = CInt(Math.Ceiling(r.Bottom)) - y
                        If w > 0 AndAlso h > 0 Then rects.Add(New XRectangle With {.X = CShort(x), .Y = CShort(y), .Width = CUShort(w), .Height = CUShort(h)})
                    Next
                End Using
                XShapeCombineRectangles(_display, parent, ShapeBounding, 0, 0, rects.ToArray(), rects.Count, ShapeSet, Unsorted)
                XFlush(_display)
            Catch ex As Exception When TypeOf ex Is DllNotFoundException OrElse TypeOf ex Is EntryPointNotFoundException
                _broken = True
            End Try
        End Sub
    End Class

End Namespace
