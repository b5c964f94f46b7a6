<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmLojasV2
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents RSCancelar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSGravar As Microsoft.VisualBasic.PowerPacks.RectangleShape

    ''' <summary>
    ''' Idioma is Nothing until something assigns it. VB's = operator treats Nothing as an empty
    ''' string, but calling a method on it, such as Idioma.Equals, throws NullReferenceException.
    ''' </summary>
    Public Idioma As String
    ''' <summary>
    ''' Both counters start at 0. Because they are Public fields, any code that holds the form can
    ''' change them, so this class cannot enforce a range on them.
    ''' </summary>
    Public Count, contador As Integer
    ''' <summary>
    ''' Dim at class level makes BCancelar private, and it starts as False.
    ''' </summary>
    Dim BCancelar As Boolean

End Class
