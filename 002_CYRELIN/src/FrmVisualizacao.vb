Imports System.Threading
Imports System.Data.SqlClient
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmVisualizacao
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets Handles clauses in other parts of this partial class bind
    ''' to them, so renaming a field breaks those handlers, and assigning a new instance moves the
    ''' handlers to it.
    ''' </summary>
    Friend WithEvents PnlSuperior As Panel
    Friend WithEvents LblNome As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents PnlSuperiorBlack As Panel
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents LblCancelar As Label
    Friend WithEvents PBCancelar As PictureBox
    ''' <summary>
    ''' PowerPacks shapes are drawn only inside a ShapeContainer, so each RectangleShape needs its
    ''' container to stay on the form.
    ''' </summary>
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSReceberVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCancelarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlEsqPrincipal As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents LblNLoja As Label
    Friend WithEvents PBMostrarCat As PictureBox
    Friend WithEvents CmbLojas As ComboBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LblLojas3 As Label
    Friend WithEvents LblLojas As Label
    Friend WithEvents LblLojasSelect As Label
    Friend WithEvents LblSeccoes As Label
    Friend WithEvents PBApagarPesquisa As PictureBox
    Friend WithEvents Panel7 As Panel
    Friend WithEvents LblDescSeccoes As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents TxtProcurarSeccoes As TextBox
    Friend WithEvents LblSelectSec As Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LblBorder As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel15 As Panel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents LblNomeDes As Label
    Friend WithEvents LblTipo As Label
    Friend WithEvents LblIndicacao As Label
    Friend WithEvents LblTexto As Label
    Friend WithEvents Panel11 As Panel
    Friend WithEvents PnlDireito As Panel
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel13 As Panel
    Friend WithEvents PnlSuperiorDepart As Panel
    Friend WithEvents Panel14 As Panel
    Friend WithEvents LblVisualizarEsq As Label
    Friend WithEvents LblServerBal As Label
    Friend WithEvents DGVSeccoes As DataGridView
    ''' <summary>
    ''' These column fields do not set display order, which comes from the order the columns are
    ''' added or from DisplayIndex.
    ''' </summary>
    Friend WithEvents NomePosto As DataGridViewTextBoxColumn
    Friend WithEvents Servidor As DataGridViewTextBoxColumn
    Friend WithEvents TipoServer As DataGridViewTextBoxColumn
    Friend WithEvents ID As DataGridViewTextBoxColumn
    Friend WithEvents PBBal As PictureBox
    Friend WithEvents Panel16 As Panel
    Friend WithEvents PBPos As PictureBox
    Friend WithEvents LblServer As Label
    Friend WithEvents DGVTerminais1 As DataGridView
    Friend WithEvents LblSemTerminais2 As Label
    Friend WithEvents LblSemTerminais1 As Label
    Friend WithEvents DGVTerminais2 As DataGridView
    Friend WithEvents LblNome2 As Label
    Friend WithEvents LblTipo2 As Label
    Friend WithEvents Button1 As Button
    ''' <summary>
    ''' Fully qualified because System.Threading is imported and also has a Timer type. This Timer
    ''' raises Tick on the UI thread, so its handler can update controls without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DGVFamiliasPosto As DataGridView
    Friend WithEvents Panel17 As Panel
    Friend WithEvents LblIndicaCampos As Label
    Friend WithEvents PBChkVerF As PictureBox
    Friend WithEvents ChkTodas As CheckBox
    Friend WithEvents LBLCDescricao As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' An image cell whose value is Nothing shows the grid's default missing-image icon unless the
    ''' column's NullValue is changed.
    ''' </summary>
    Friend WithEvents TipoServidorP As DataGridViewImageColumn
    Friend WithEvents TipoServidor22 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Cash_Desc As DataGridViewTextBoxColumn
    Friend WithEvents Cash_ID As DataGridViewTextBoxColumn
    Friend WithEvents Estado As DataGridViewImageColumn
    Friend WithEvents Server As DataGridViewTextBoxColumn
    Friend WithEvents Posto As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents TipoServidorPP As DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn2 As DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents Posto2 As DataGridViewTextBoxColumn
    Friend WithEvents LblTodas As Label
    Friend WithEvents PBApagarPesquisaFamilias As PictureBox
    Friend WithEvents PBLupa As PictureBox
    Friend WithEvents TxtProcurarFamilias As TextBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LblSeparador As Label
    Friend WithEvents CodFamilia As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A checkbox cell's change does not raise CellValueChanged until the edit is committed, so
    ''' read the value only after a commit or after leaving the cell.
    ''' </summary>
    Friend WithEvents Enviar As DataGridViewCheckBoxColumn
    Friend WithEvents NomeFamilia As DataGridViewTextBoxColumn
    Friend WithEvents CodEmpresa As DataGridViewTextBoxColumn
    Friend WithEvents ImagemFamilia As DataGridViewTextBoxColumn
    Friend WithEvents Tipoiva As DataGridViewTextBoxColumn
    Friend WithEvents FamiliaSelect As DataGridViewTextBoxColumn
    Friend WithEvents No_button As DataGridViewTextBoxColumn
    Friend WithEvents Grupo As DataGridViewTextBoxColumn
    Friend WithEvents Btn_fnt As DataGridViewTextBoxColumn
    Friend WithEvents Btn_plt As DataGridViewTextBoxColumn
    Friend WithEvents Btn_rgb As DataGridViewTextBoxColumn
    Friend WithEvents Blacklist As DataGridViewTextBoxColumn
    Friend WithEvents Enviar_Teclas As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewImageColumn
    Friend WithEvents Descricao2 As DataGridViewTextBoxColumn
    Friend WithEvents Tipo_produto As DataGridViewTextBoxColumn
    Friend WithEvents Categoria As DataGridViewTextBoxColumn
    Friend WithEvents Seccao As DataGridViewTextBoxColumn
    Friend WithEvents Seccao2 As DataGridViewTextBoxColumn
    Friend WithEvents Departamento As DataGridViewTextBoxColumn
    Friend WithEvents CodPosto As DataGridViewTextBoxColumn

    ''' <summary>
    ''' These fields are not WithEvents and hold Nothing until assigned, so code reading them must
    ''' handle Nothing.
    ''' </summary>
    Public Idioma As String

End Class
