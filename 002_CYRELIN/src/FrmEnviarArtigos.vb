<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmEnviarArtigos
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents TxtProcurarFamilias As TextBox
    Friend WithEvents LblSelectF As Label
    Friend WithEvents LblFamilias As Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LblContadorFam As Label
    Friend WithEvents PnlFamilias As Panel
    Friend WithEvents DGVFamilias As DataGridView
    Friend WithEvents TxtControloFNome2 As TextBox
    Friend WithEvents TxtControloF2 As TextBox
    Friend WithEvents TxtControloFNome As TextBox
    Friend WithEvents TxtControloF As TextBox
    Friend WithEvents PnlArtigos As Panel
    Friend WithEvents DGVArtigos As DataGridView
    Friend WithEvents PBApagarPesqArt As PictureBox
    Friend WithEvents TxtProcurarArtigos As TextBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Codigo As DataGridViewTextBoxColumn
    Friend WithEvents Designacao As DataGridViewTextBoxColumn
    Friend WithEvents Enviar As DataGridViewImageColumn
    Friend WithEvents SelectedDet As DataGridViewImageColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Flg_Preco As DataGridViewImageColumn
    Friend WithEvents SelectedPr As DataGridViewImageColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents NomeFamilia As DataGridViewTextBoxColumn
    Friend WithEvents CodFamilia As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents ChkTodas As CheckBox
    Friend WithEvents PBChkVerF As PictureBox
    Friend WithEvents Button1 As Button

    ''' <summary>
    ''' Idioma is Nothing until a caller assigns it, so code reading it must allow for that.
    ''' </summary>
    Public Idioma As String
    ''' <summary>
    ''' Both counters start at zero for each new instance of the form.
    ''' </summary>
    Public Count As Integer = 0
    Public Countf As Integer = 0
    ''' <summary>
    ''' ClickMouse starts as False.
    ''' </summary>
    Public ClickMouse As Boolean

    ''' <summary>
    ''' InitializeComponent must run first: every WithEvents field is Nothing until it creates the
    ''' controls, and Handles-clause handlers attach only once a field is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The debugger steps over this method instead of stopping inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure MyBase.Dispose runs even if disposing the components throws, so
        ' the form's own window handle is still released.
        Try
            ' Managed components are only disposed when disposing is True, not from the finalizer
            ' path; components stays Nothing when the designer created nothing that needs it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
