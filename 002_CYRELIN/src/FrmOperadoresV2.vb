Imports System.ComponentModel
Imports System.Data.SqlClient
Imports CYRELIN.ModVariaveis
Imports CYRELIN.FrmPrincipal
Imports CYRELIN.FrmMenu
Imports Image = System.Drawing.Image
Imports System.Drawing.Imaging
Imports System.IO.Compression

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmOperadoresV2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any part of this partial class attach handlers through Handles clauses;
    ''' assigning a different control to one of these fields detaches those handlers from the old
    ''' instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents PnlSuperior As Panel
    Friend WithEvents LblNome As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents PnlSuperiorBlack As Panel
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents LblReceber As Label
    Friend WithEvents LblEnviar As Label
    Friend WithEvents PBReceber As PictureBox
    Friend WithEvents PBEnviar As PictureBox
    Friend WithEvents LblCancelar As Label
    Friend WithEvents PBCancelar As PictureBox
    ''' <summary>
    ''' A PowerPacks shape is drawn only by the ShapeContainer that holds it, so each rectangle
    ''' shape has to stay in a container's Shapes collection to appear on the form.
    ''' </summary>
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSEnviarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSReceberVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCancelarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlEsqPrincipal As Panel
    Friend WithEvents PnlEsquerdo As Panel
    Friend WithEvents DGVOperadores As DataGridView
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents LblContador As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents LblNovo As Label
    Friend WithEvents PBGravarBranco As PictureBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LBLCDescricao As Label
    Friend WithEvents LblCCodigo As Label
    Friend WithEvents PBDelete As PictureBox
    Friend WithEvents PBApagarPesquisa As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents TxtProcurarOperadores As TextBox
    Friend WithEvents LblIndicacao As Label
    Friend WithEvents LblTexto As Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBGravarVermelho As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PnlSuperiorFamilia As System.Windows.Forms.Panel
    Friend WithEvents PBCancela As System.Windows.Forms.PictureBox
    Friend WithEvents LblCancela As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents LblGravar As System.Windows.Forms.Label
    Friend WithEvents PBGrava As System.Windows.Forms.PictureBox
    Friend WithEvents LblOperadoresEsq As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSCancelar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSGravar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBAllEmpresas As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents TxtCodigo As TextBox
    Friend WithEvents TxtDescricao As TextBox
    Friend WithEvents LblDescricao As Label
    Friend WithEvents LblCodigo As Label
    Friend WithEvents LblIndicaCampos As Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSDescricao As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCodigo As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSDescricao2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCodigo2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlMsg As Panel
    Friend WithEvents lblMsg As Label
    Friend WithEvents lblSuperior As Label
    Friend WithEvents PBClose As PictureBox
    Friend WithEvents BtnSim As Button
    Friend WithEvents BtnCancelar As Button
    Friend WithEvents PBNao As PictureBox
    Friend WithEvents PBEliminar As PictureBox
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSBorderForm As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents TxtPassword As TextBox
    Friend WithEvents LblPassword As Label
    Friend WithEvents RSPassword As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSPassword2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBFecharConta As PictureBox

    Friend WithEvents PBAlterarPrecoseArt As PictureBox
    Friend WithEvents PBAdministrador As PictureBox
    Friend WithEvents PBRegistarArtSemPreco As PictureBox
    Friend WithEvents PBMoverArtigos As PictureBox
    ''' <summary>
    ''' Each check box holds one right of the operator being edited; Checked is False until code or
    ''' the user sets it.
    ''' </summary>
    Friend WithEvents ChkFecharConta As CheckBox
    Friend WithEvents ChkAlterarPrecoseArtigos As CheckBox
    Friend WithEvents ChkMoverArtigos As CheckBox
    Friend WithEvents ChkRegistarArtigosSemPreco As CheckBox
    Friend WithEvents ChkAdministrador As CheckBox
    Friend WithEvents tretret As DataGridViewTextBoxColumn
    Friend WithEvents CodEmpresa As DataGridViewTextBoxColumn
    Friend WithEvents Numero As DataGridViewTextBoxColumn
    Friend WithEvents Nome As DataGridViewTextBoxColumn
    Friend WithEvents CasasDecimais As DataGridViewTextBoxColumn
    Friend WithEvents Enviar As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewImageColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents LblRemoverArtigos As Label
    Friend WithEvents PBMostrarRArtigos As PictureBox
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents CmbRArtigos As ComboBox

    ''' <summary>
    ''' Public fields can be set by any caller, for example before the form is shown; until then
    ''' Idioma is Nothing and Count is 0.
    ''' </summary>
    Public Idioma As String
    Public Count As Integer
    ''' <summary>
    ''' Dim at class level makes these fields Private to this class and its partial parts; the
    ''' Booleans start as False and the strings as Nothing until something assigns them.
    ''' </summary>
    Dim BCancelar As Boolean
    Dim CValue As Boolean
    Dim VSelecao As String
    Dim VSelecao2 As String

End Class
