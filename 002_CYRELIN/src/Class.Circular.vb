Imports System.Drawing.Drawing2D
Public Class Circular

    Private _Myrr As Integer

    ''' <summary>
    ''' Percent value, not clamped. The setter does not repaint, so call Invalidate to show a
    ''' change.
    ''' </summary>
    Public Property RR() As Integer
        Get
            Return _Myrr
        End Get
        Set(ByVal value As Integer)
            _Myrr = value
        End Set
    End Property

    Private Sub DrawProgress(ByVal g As Graphics, ByVal rect As Rectangle, ByVal percentage As Single)
        ' 3.6 degrees per percent, so 25 gives a 90° green arc and a 270° grey remainder.
        Dim sweep As Single = 3.6 * percentage
        Dim remaining As Single = 360.0F - sweep
        Using penProgress As New Pen(Color.FromArgb(95, 177, 0), 4.0F), penRemaining As New Pen(Color.Gainsboro, 2.0F)
            g.SmoothingMode = SmoothingMode.AntiAlias

            ' An angle of -90 starts at twelve o'clock, and the grey arc begins where the green
            ' one ends.
            g.DrawArc(penProgress, rect, -90, sweep)
            g.DrawArc(penRemaining, rect, sweep - 90, remaining)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        End Using
        Using fontPercentage As New Font(Font.FontFamily, 12)
            Dim percentageText As String = percentage.ToString() & "%"
            Dim textSize As SizeF = g.MeasureString(percentageText, fontPercentage)
            Dim textPoint As New Point(CInt(rect.Left + (rect.Width / 2) - (textSize.Width / 2)), CInt(rect.Top + (rect.Height / 2) - (textSize.Height / 2)))
            g.DrawString(percentageText, fontPercentage, Brushes.Black, textPoint)
        End Using
        SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
    End Sub

    Private Sub UserControl1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Fixed 70x70 square at offset 5, so the ring does not scale with the control.
        DrawProgress(e.Graphics, New Rectangle(5, 5, 70, 70), _Myrr)

    End Sub

End Class
