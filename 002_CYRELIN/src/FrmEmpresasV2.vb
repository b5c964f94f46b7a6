<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmEmpresasV2
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These controls are declared WithEvents so handlers can attach to them with Handles clauses.
    ''' Assigning a different control to one of these fields moves those handlers to the new
    ''' control. The class is marked DesignerGenerated, so the Windows Forms Designer rewrites this
    ''' list when the form is edited, and changes made here by hand can be lost.
    ''' </summary>
    Friend WithEvents PnlSuperior As Panel
    Friend WithEvents LblNome As Label
    Friend WithEvents PnlSuperiorBlack As Panel
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents LblReceber As Label
    Friend WithEvents LblEnviar As Label
    Friend WithEvents PBReceber As PictureBox
    Friend WithEvents PBEnviar As PictureBox
    Friend WithEvents LblCancelar As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PBCancelar As PictureBox
    Friend WithEvents PnlEsqPrincipal As Panel
    Friend WithEvents PnlEsquerdo As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents LblNovo As Label
    Friend WithEvents PBGravarBranco As PictureBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PBDelete As PictureBox
    Friend WithEvents LBLCDescricao As Label
    Friend WithEvents LblCCodigo As Label
    Friend WithEvents PBApagarPesquisa As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents TxtProcurar As TextBox
    Friend WithEvents LblIndicacao As Label
    Friend WithEvents LblTexto As Label
    ''' <summary>
    ''' A PowerPacks RectangleShape is drawn only inside a ShapeContainer. Moving a shape out of its
    ''' container stops it from being drawn on that panel.
    ''' </summary>
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Panel4 As Panel
    Friend WithEvents PnlDireito As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents TxtCodigo As TextBox
    Friend WithEvents LblTFamilias As Label
    Friend WithEvents LblTArtigos As Label
    Friend WithEvents TxtCDecimais As TextBox
    Friend WithEvents TxtDescricao As TextBox
    Friend WithEvents LblCDecimais As Label
    Friend WithEvents LblDescricao As Label
    Friend WithEvents LblCodigo As Label
    Friend WithEvents LblIndicaCampos As Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents PnlSuperiorFamilia As Panel
    Friend WithEvents LblGravar As Label
    Friend WithEvents PBGrava As PictureBox
    Friend WithEvents LblEmpresasEsq As Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LblTamanhoCodigos As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents PBLista As PictureBox
    Friend WithEvents PBGrelha As PictureBox
    ''' <summary>
    ''' The grid and the tile panel are two views of the same company list. PBGrelha, PBLista and
    ''' their Red counterparts are the controls that go with those two views.
    ''' </summary>
    Friend WithEvents DGVEmpresas As DataGridView
    Friend WithEvents PBMostrarArtigos As PictureBox
    Friend WithEvents CmbArtigos As ComboBox
    Friend WithEvents PBMostrarFamilias As PictureBox
    Friend WithEvents CmbFamilias As ComboBox
    Friend WithEvents PBGrelhaRed As PictureBox
    Friend WithEvents PBListaRed As PictureBox
    Friend WithEvents PnlEmpresas As Panel
    Friend WithEvents TimerEsquerda As Timer
    Friend WithEvents TimerDireita As Timer
    Friend WithEvents ChkAtual As CheckBox
    Friend WithEvents VScrollBar1 As VScrollBar
    Friend WithEvents PBMostrarFam As PictureBox
    Friend WithEvents PBMostrarArt As PictureBox
    Friend WithEvents pnlPrincipal As Panel
    ''' <summary>
    ''' Exactly 18 company tiles are declared. Each tile is PnlEmp plus its number, holding
    ''' LblCodEmp, LblCodEmpresa, LblNomeEmpresa, PBDelEmp and RSPnl with the same number. The
    ''' ShapeContainer numbers do not follow the tile numbers: tile 18 uses ShapeContainer16 and
    ''' tile 1 uses ShapeContainer4.
    ''' </summary>
    Friend WithEvents PnlEmp18 As Panel
    Friend WithEvents LblCodEmp18 As Label
    Friend WithEvents LblCodEmpresa18 As Label
    Friend WithEvents LblNomeEmpresa18 As Label
    Friend WithEvents PBDelEmp18 As PictureBox
    Friend WithEvents ShapeContainer16 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSPnl18 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlEmp16 As Panel
    Friend WithEvents LblCodEmpresa16 As Label
    Friend WithEvents LblCodEmp16 As Label
    Friend WithEvents LblNomeEmpresa16 As Label
    Friend WithEvents PBDelEmp16 As PictureBox
    Friend WithEvents ShapeContainer17 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSPnl16 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlEmp17 As Panel
    Friend WithEvents LblCodEmpresa17 As Label
    Friend WithEvents LblCodEmp17 As Label
    Friend WithEvents LblNomeEmpresa17 As Label
    Friend WithEvents PBDelEmp17 As PictureBox
    Friend WithEvents ShapeContainer18 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSPnl17 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlEmp15 As Panel
    Friend WithEvents LblCodEmpresa15 As Label
    Friend WithEvents LblCodEmp15 As Label
    Friend WithEvents LblNomeEmpresa15 As Label
    Friend WithEvents PBDelEmp15 As PictureBox
    Friend WithEvents ShapeContainer19 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSPnl15 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlEmp14 As Panel
    Friend WithEvents LblCodEmpresa14 As Label
    Friend WithEvents LblCodEmp14 As Label
    Friend WithEvents LblNomeEmpresa14 As Label
    Friend WithEvents PBDelEmp14 As PictureBox
    Friend WithEvents ShapeContainer20 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSPnl14 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PnlEmp13 As Panel
    Friend WithEvents LblCodEmpresa13 As Label
    Friend WithEvents RSCodigo As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCMBArtigos As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSCMBFamilias As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBBarra As PictureBox
    Friend WithEvents PBGravarVermelho As PictureBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel11 As Panel
    Friend WithEvents PictureBoxDireita As PictureBox
    Friend WithEvents ShapeContainer23 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RSCancelarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSReceberVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RSEnviarVer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Panel5 As Panel
    Friend WithEvents PictureBoxEsquerda As PictureBox
    Friend WithEvents Panel3 As Panel
    ''' <summary>
    ''' The grid has three columns in this order: code, name, and an image column. Column1 is a
    ''' DataGridViewImageColumn, so its cells display Image values rather than text.
    ''' </summary>
    Friend WithEvents CodEmpresa As DataGridViewTextBoxColumn
    Friend WithEvents NomeEmpresa As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewImageColumn
    Friend WithEvents RSCancelar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PBCancela As PictureBox
    Friend WithEvents LblCancela As Label
    Friend WithEvents RSGravar As Microsoft.VisualBasic.PowerPacks.RectangleShape

    ''' <summary>
    ''' Idioma is a public field, so callers set it directly with no check on its value. It is
    ''' Nothing until something assigns it.
    ''' </summary>
    Public Idioma As String

    ''' <summary>
    ''' Dim at class level makes BCancelar Private to this form. It starts as False.
    ''' </summary>
    Dim BCancelar As Boolean

End Class
