Imports System.Drawing.Drawing2D

Public Class ClsRoundObjetos
    ''' <summary>
    ''' NomeObjeto is late-bound. It needs Width, Height and Region, or the call fails at run time.
    ''' </summary>
    Public Shared Sub ArredondaObjetos(NomeObjeto)
        Dim GraphPath As New GraphicsPath
        GraphPath.StartFigure()
        ' The arc boxes differ per corner: 2, 3, 7 and 3 pixels clockwise from top-left, so the
        ' corners are uneven.
        GraphPath.AddArc(New Rectangle(0, 0, 2, 2), 180, 90)
        GraphPath.AddLine(2, 0, NomeObjeto.Width - 2, 0)
        GraphPath.AddArc(New Rectangle(NomeObjeto.Width - 3, 0, 3, 3), -90, 90)
        GraphPath.AddLine(NomeObjeto.Width, 7, NomeObjeto.Width, NomeObjeto.Height - 7)
        GraphPath.AddArc(New Rectangle(NomeObjeto.Width - 7, NomeObjeto.Height - 7, 7, 7), 0, 90)
        GraphPath.AddLine(NomeObjeto.Width - 3, NomeObjeto.Height, 3, NomeObjeto.Height)
        GraphPath.AddArc(New Rectangle(0, NomeObjeto.Height - 3, 3, 3), 90, 90)
        GraphPath.CloseFigure()
        NomeObjeto.Region = New Region(GraphPath)
    End Sub
End Class
