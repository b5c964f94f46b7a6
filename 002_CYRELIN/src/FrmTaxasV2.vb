<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmTaxasV2
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RSGravar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents RSCodigo2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSDescricao2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSValor2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents PBGravarVermelho As PictureBox
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSCancelarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LblContador As Label
    Friend WithEvents DGVTaxas As DataGridView
    Friend WithEvents Panel9 As Panel
    Friend WithEvents RSEnviarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSReceberVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlMsg As Panel
    Friend WithEvents BtnCancelar As Button
    Friend WithEvents lblMsg As Label
    Friend WithEvents lblSuperior As Label
    Friend WithEvents PBClose As PictureBox
    Friend WithEvents BtnSim As Button
    Friend WithEvents PBNao As PictureBox
    Friend WithEvents PBEliminar As PictureBox
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSBorderForm As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCancelar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBCancela As PictureBox
    Friend WithEvents LblCancela As Label
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents CodEmpresa As DataGridViewTextBoxColumn
    Friend WithEvents Numero As DataGridViewTextBoxColumn
    Friend WithEvents Descricao As DataGridViewTextBoxColumn
    Friend WithEvents Taxa As DataGridViewTextBoxColumn
    Friend WithEvents Enviar As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewImageColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Public and not set here, so it stays Nothing until a caller assigns it.
    ''' </summary>
    Public Idioma As String
    ''' <summary>
    ''' Public and writable from outside the form. It starts at 0 for each new instance.
    ''' </summary>
    Public Count As Integer = 0
    Dim BCancelar As Boolean

    ''' <summary>
    ''' InitializeComponent must run first. Until it does, every WithEvents field is Nothing and no
    ''' Handles clause is wired.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the component container throws,
        ' so the window handle and child controls are still released.
        Try
            ' When disposing is False the call comes from the finalizer, and managed objects such
            ' as the container must not be touched then. The container is also Nothing when no
            ' component needed it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call releases the handle and disposes child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
