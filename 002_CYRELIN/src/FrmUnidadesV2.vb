Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.PowerPacks
Imports System.ComponentModel
Imports System.Resources
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmUnidadesV2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RSGravar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents chkEnviar As System.Windows.Forms.CheckBox
    Friend WithEvents PnlMsg As System.Windows.Forms.Panel
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents lblSuperior As System.Windows.Forms.Label
    Friend WithEvents PBClose As System.Windows.Forms.PictureBox
    Friend WithEvents BtnSim As System.Windows.Forms.Button
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents PBNao As System.Windows.Forms.PictureBox
    Friend WithEvents PBEliminar As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSBorderForm As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCodigo As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCDecimais As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSDescricao As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LBLCDescricao As System.Windows.Forms.Label
    Friend WithEvents LblCCodigo As System.Windows.Forms.Label
    Friend WithEvents PBGravarVermelho As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSCancelarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSReceberVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSEnviarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents DGVUnidades As System.Windows.Forms.DataGridView
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents RSCancelar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBCancela As System.Windows.Forms.PictureBox
    Friend WithEvents LblCancela As System.Windows.Forms.Label
    Friend WithEvents tretret As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodEmpresa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Numero As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descricao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CasasDecimais As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enviar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn

    Public Idioma As String
    ''' <summary>
    ''' Public, so code outside the form can read or overwrite it. It starts at zero for each new
    ''' instance.
    ''' </summary>
    Public Count As Integer = 0
    ''' <summary>
    ''' Starts as False for every new instance of the form.
    ''' </summary>
    Private BCancelar As Boolean
    ''' <summary>
    ''' This starts as Nothing, not an empty string, until something assigns it. Comparisons with
    ''' the = operator treat both the same, but calling a string method on it would throw.
    ''' </summary>
    Private VSelecao As String

    ''' <summary>
    ''' InitializeComponent creates and lays out every control declared above. Any code that reads
    ''' or changes those controls has to run after this call, or it will find them still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' must not be touched then. AndAlso also skips the call when no designer component was
            ' ever added to the list.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs in Finally so the base form still releases its window handle and child
            ' controls even if disposing the component list throws.
            MyBase.Dispose(disposing)
            If disposing AndAlso NFont IsNot Nothing Then NFont.Dispose()
        End Try
    End Sub

End Class
