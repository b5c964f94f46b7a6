Imports System.Data.SqlClient
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmOrganigramaV3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared fields hold one value for the whole application, not one per window, so a second or
    ''' reopened instance sees whatever the last one left.
    ''' </summary>
    Public Shared RowDep As String = ""
    Public Shared NDaLoja As String = ""
    Public Shared NDoDep As String = ""
    Public Shared IDDep As String = ""
    ''' <summary>
    ''' Idioma has no default and stays Nothing until something sets it.
    ''' </summary>
    Public Idioma As String
    Public Count As Integer = 0
    ''' <summary>
    ''' These Shared flags start as False and, like the strings above, are not reset when the form
    ''' closes.
    ''' </summary>
    Public Shared InicialDep As Boolean
    Public Shared InicialLojas As Boolean
    Public Shared EditDep As Boolean
    Public TipoBal As String = ""
    Public TipoPOS As String = ""

    ''' <summary>
    ''' InitializeComponent creates every control declared below; until it returns they are all
    ''' Nothing, so constructor code must not touch them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the container throws, so the
        ' window handle is still released.
        Try
            ' disposing is False when reached from the finalizer, where other managed objects must
            ' not be touched; components stays Nothing when the designer added no container-owned
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LblIP As System.Windows.Forms.Label
    Friend WithEvents LblNomeServer As System.Windows.Forms.Label
    Friend WithEvents LblTipoServidor As System.Windows.Forms.Label
    Friend WithEvents PBServers As System.Windows.Forms.PictureBox
    Friend WithEvents LblServers As System.Windows.Forms.Label
    Friend WithEvents DGVServersDep As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewImageColumn5 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents PBDepImage As System.Windows.Forms.PictureBox
    Friend WithEvents LblTerminaisN As System.Windows.Forms.Label
    Friend WithEvents LblSemServidores As System.Windows.Forms.Label
    Friend WithEvents LblSemDepartamentos As System.Windows.Forms.Label
    Friend WithEvents PBDepartamentos As System.Windows.Forms.PictureBox
    Friend WithEvents PBSeccoes As System.Windows.Forms.PictureBox
    Friend WithEvents PBServidoresAdd As System.Windows.Forms.PictureBox
    Friend WithEvents Column4 As DataGridViewImageColumn
    Friend WithEvents Cash_Desc As DataGridViewTextBoxColumn
    Friend WithEvents Cash_IP As DataGridViewTextBoxColumn
    Friend WithEvents Cash_ID As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewImageColumn
    Friend WithEvents Vazio1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewImageColumn
    Friend WithEvents Vazio2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewImageColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents CodEmpresa As DataGridViewTextBoxColumn
    Friend WithEvents Servidor As DataGridViewTextBoxColumn
    Friend WithEvents ID As DataGridViewTextBoxColumn
    Friend WithEvents TipoServidor As DataGridViewImageColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents TipoServidor2 As DataGridViewTextBoxColumn
    Friend WithEvents Nome As DataGridViewTextBoxColumn
    Friend WithEvents IP As DataGridViewTextBoxColumn
    Friend WithEvents Porta As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Terminais As DataGridViewTextBoxColumn
    Friend WithEvents Vazio As DataGridViewTextBoxColumn

End Class
